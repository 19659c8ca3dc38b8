' Stand-in for the host library DRADEVIO.bt.psa.v4.SdkLibV511s (device access; here a printer stand-in kept in files, no network): ComSequence.CAuthRestoreWriteSequence.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device

Namespace DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

   ''' <summary>
   ''' Writes the authentication settings restored from a backup (the wizard's device data) to
   ''' the printer of DeviceManagementInfo. The authentication-device and reference-permission
   ''' settings are written only when their restore is chosen (else the printer keeps its own),
   ''' and counters not restored start from zero. Device is then the given device with the
   ''' printer's new settings in DeviceDataB01 and DeviceDataB02.
   ''' </summary>
   Public Class CAuthRestoreWriteSequence
      Inherits CSdkSequence

      Protected m_Source As CDevice
      Private m_CanRestoreAuthCounter As Boolean
      Private m_CanRestoreReferLicence As Boolean
      Private m_CanRestoreAuthDevice As Boolean

      Public Sub New(ByVal device As CDevice, ByVal logFolderPath As String, ByVal dataFolderPath As String, ByVal cryptoKey As String,
                     ByVal canRestoreAuthCounter As Boolean, ByVal canRestoreReferLicence As Boolean,
                     ByVal canRestoreAuthDevice As Boolean, ByVal canUseAuthDevice As Boolean)
         MyBase.New(logFolderPath, dataFolderPath, cryptoKey)
         m_Source = device
         m_Device = device
         m_CanRestoreAuthCounter = canRestoreAuthCounter
         m_CanRestoreReferLicence = canRestoreReferLicence
         m_CanRestoreAuthDevice = canRestoreAuthDevice
      End Sub

      Public Overrides Sub Execute()
         Access(Function(printer As CStandInPrinter)
                   printer.Store(Restored(printer.Device.DeviceData))
                   m_Device = m_Source.Copy()
                   m_Device.DeviceDataB01 = printer.Device.DeviceData.Copy()
                   m_Device.DeviceDataB02 = printer.Device.DeviceData.Copy()
                   Return True
                End Function, ESDKLIBERROR.DLGLB_USER_CANCEL)
      End Sub

      ''' <summary>The device data to write over current, the settings in place.</summary>
      Protected Function Restored(ByVal current As CDeviceData) As CDeviceData
         Dim data As CDeviceData = m_Source.DeviceData.Copy()
         With data.DeviceAdminSetting.PermanentSetting
            If Not m_CanRestoreAuthDevice Then
               .AuthDeviceSetting = current.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
            End If
            If Not m_CanRestoreReferLicence Then
               .ReferLicenceSetting = current.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.Copy()
            End If
         End With
         If Not m_CanRestoreAuthCounter Then
            For Each user As UserAuth.CUserInfo In data.Authentication.UserCollection
               Dim authNo As String = user.AuthCounter.AuthNo
               user.AuthCounter = New UserAuth.Parameter.CAuthCounter()
               user.AuthCounter.AuthNo = authNo
            Next
            For Each track As UserAuth.CTrackInfo In data.Authentication.TrackCollection
               Dim trackID As String = track.TrackCounter.TrackID
               track.TrackCounter = New UserAuth.Parameter.CTrackCounter()
               track.TrackCounter.TrackID = trackID
            Next
         End If
         Return data
      End Function

   End Class

End Namespace
