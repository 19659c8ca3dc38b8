' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.DeviceImportLib (import from an old device): CDeviceImportController.
'
' Asks for the old device's address and reads its settings through the printer stand-in of
' DRADEVIO.bt.psa.v4.SdkLibV511s (a printer that has no file there does not answer:
' ErrorUnexpected). Its speed dials (of the send modes the device supports, as many as the list
' has empty rows) or its departments (those the device lacks, at most LimitMaxRowCount) come back
' as a v2.0 device.
Imports DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed

Namespace DRADEVIO.bt.psa.v2.Library.DeviceImportLib

   Public Class CDeviceImportController

      Public Property Request As Data.CRequest = New Data.CRequest
      Public Property Result As Data.CResult = New Data.CResult

      Public Sub Execute()
         Result = New Data.CResult
         Dim address As String
         Using dialog As New GUI.FDeviceAddress(Request.CommonSetting.MessageBoxTitle)
            If dialog.ShowDialog(Request.CommonSetting.ParentForm) <> System.Windows.Forms.DialogResult.OK OrElse dialog.Address = "" Then
               Result.Status = EStatus.NoData
               Return
            End If
            address = dialog.Address
         End Using
         Read(address)
      End Sub

      ''' <summary>
      ''' Reads the entries of the old device at the address.
      ''' </summary>
      Public Sub Read(ByVal address As String)
         If Not System.IO.File.Exists(DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence.CStandInPrinter.FileNameOf(address)) Then
            Result.Status = EStatus.ErrorUnexpected
            Return
         End If
         Dim info As New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
         info.HostAddress = address
         Dim printer = DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence.CStandInPrinter.Open(info)
         Dim deviceData As DRADEVIO.bt.psa.v2.DataObject.Device.CDeviceData = DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V511stoV20.CConvertDevice.DataDataToV20(printer.Device.DeviceData)
         Result.DataObject.DeviceData = deviceData

         With deviceData.Address.AbbrCollection
            .RemoveAll(Function(abbr) Not IsSendModeSupported(abbr.SendMode))
            If .Count > Request.ImportLimitSetting.ListStartRowCount Then
               .RemoveRange(Request.ImportLimitSetting.ListStartRowCount, .Count - Request.ImportLimitSetting.ListStartRowCount)
            End If
            If .Count > 0 AndAlso .Count <= Request.ImportLimitSetting.ListSelectRowCount Then
               Result.LimitListSelect = ELimitListSelect.Selected
            Else
               Result.LimitListSelect = ELimitListSelect.Empty
            End If
         End With
         With deviceData.Authentication.TrackCollection
            .RemoveAll(Function(track) Request.TrackRequestItems.KeyList.Contains(track.TrackSetting.TrackName))
            If .Count > Request.ImportLimitSetting.LimitMaxRowCount Then
               .RemoveRange(Request.ImportLimitSetting.LimitMaxRowCount, .Count - Request.ImportLimitSetting.LimitMaxRowCount)
            End If
         End With
         Result.Status = EStatus.NoError
      End Sub

      Private Function IsSendModeSupported(ByVal sendMode As String) As Boolean
         With Request.AbbrRequestItems.SendModeOptions
            Select Case sendMode.ToUpperInvariant()
               Case "EMAIL"
                  Return .Email
               Case "FAX"
                  Return .Fax
               Case "IFAX"
                  Return .IFax
               Case "SMB"
                  Return .SMB
               Case "FTP"
                  Return .FTP
               Case Else
                  Return False
            End Select
         End With
      End Function

   End Class

End Namespace
