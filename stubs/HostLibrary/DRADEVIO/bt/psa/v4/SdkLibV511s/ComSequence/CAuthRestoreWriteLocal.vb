' Stand-in for the host library DRADEVIO.bt.psa.v4.SdkLibV511s (device access; here a printer stand-in kept in files, no network): ComSequence.CAuthRestoreWriteLocal.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

   ''' <summary>
   ''' The local-file form of CAuthRestoreWriteSequence: no printer is reached; the restore is
   ''' made over the device's DeviceDataB02 (its settings as last read) and Device is the given
   ''' device with the result in DeviceDataB01 and DeviceDataB02 (the wizard then saves it to the
   ''' local file).
   ''' </summary>
   Public Class CAuthRestoreWriteLocal
      Inherits CAuthRestoreWriteSequence

      Public Sub New(ByVal device As CDevice, ByVal logFolderPath As String, ByVal dataFolderPath As String, ByVal cryptoKey As String,
                     ByVal canRestoreAuthCounter As Boolean, ByVal canRestoreReferLicence As Boolean,
                     ByVal canRestoreAuthDevice As Boolean, ByVal canUseAuthDevice As Boolean)
         MyBase.New(device, logFolderPath, dataFolderPath, cryptoKey, canRestoreAuthCounter, canRestoreReferLicence, canRestoreAuthDevice, canUseAuthDevice)
      End Sub

      Public Overrides Sub Execute()
         Local(Function()
                  m_Device = m_Source.Copy()
                  m_Device.DeviceDataB01 = CStandInPrinter.Settled(Restored(m_Source.DeviceDataB02))
                  m_Device.DeviceDataB02 = m_Device.DeviceDataB01.Copy()
                  Return True
               End Function)
      End Sub

   End Class

End Namespace
