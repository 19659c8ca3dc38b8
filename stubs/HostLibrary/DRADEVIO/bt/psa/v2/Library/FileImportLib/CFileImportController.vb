' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.FileImportLib (the host's file import): CFileImportController.
'
' The host's side of a file import (AbstractDevicePlugin.FileImportExecute): asks for the file and
' reads it. A backup file (the encrypted container of DRADEVIO.bt.psa.v4.BackupV511s, opened with
' the host's crypto key) gives its devices, each under its data format key and, as DataObject, in
' the v2.0 format; of the speed dials of its settings as read (DeviceDataB02) it gives only those
' the file holds (IsEntry), not the empty slots, as a tab text gives only its lines. Any other file
' is left to FileImportLibV40 to read as tab text.
Namespace DRADEVIO.bt.psa.v2.Library.FileImportLib

   Public Class CFileImportController

      ''' <summary>
      ''' Lets the user choose the file to import and reads it. Status Cancel when the user
      ''' cancels.
      ''' </summary>
      Public Function Execute(ByVal request As Data.CRequest, ByVal cryptoKey As String) As Data.CResult
         Using dialog As New System.Windows.Forms.OpenFileDialog
            dialog.Filter = "Text (*.txt)|*.txt|All (*.*)|*.*"
            If dialog.ShowDialog(request.CommonSetting.ParentForm) <> System.Windows.Forms.DialogResult.OK Then
               Return New Data.CResult With {.Status = Constant.Fixed.EStatus.Cancel}
            End If
            Return Read(request, dialog.FileName, cryptoKey)
         End Using
      End Function

      ''' <summary>
      ''' Reads the file for the request, noting its name and kind in the request.
      ''' </summary>
      Public Function Read(ByVal request As Data.CRequest, ByVal fileName As String, ByVal cryptoKey As String) As Data.CResult
         Dim result As New Data.CResult
         request.FileName = fileName
         request.IsBackupFile = False
         Dim container As DRADEVIO.bt.psa.v4.BackupV511s.CCommonBackupContainer = Nothing
         If System.IO.File.Exists(fileName) Then
            container = DRADEVIO.bt.psa.v4.BackupV511s.CBackupDataFactory.LoadFromFileWithCrypto(fileName, cryptoKey)
         End If
         If container IsNot Nothing Then
            request.IsBackupFile = True
            For Each mfpData As DRADEVIO.bt.psa.v4.BackupV511s.MfpData.CMfpData In container.MfpDataList
               Dim device As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice = mfpData.IntegratedMfpData.Device
               If device Is Nothing Then Continue For
               device.DeviceDataB02.Address.AbbrCollection.RemoveAll(Function(abbr) Not abbr.IsEntry)
               result.AddDevice(device.Key(), device)
               result.DataObject = DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V511stoV20.CConvertDevice.DeviceToV20(device)
               result.AddDevice(result.DataObject.Key(), result.DataObject)
            Next
         End If
         result.Status = Constant.Fixed.EStatus.Success
         Return result
      End Function

   End Class

End Namespace
