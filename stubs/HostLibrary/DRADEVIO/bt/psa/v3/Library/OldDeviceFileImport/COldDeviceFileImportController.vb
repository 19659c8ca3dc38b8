' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport (import from an old device's file): COldDeviceFileImportController.
'
' File format (tab text, the stand-in's own): the first line names the columns by the property
' names of the v2.0 entries, DRADEVIO.bt.psa.v2.DataObject.Device.Address.CAbbr for speed dials
' (Name, SendMode, SearchKey, AbbrNo, EmailAddress, FaxNumber, IfaxAddress, SmbHost, SmbFolder,
' SmbUser, SmbPassword, FtpAddress, FtpFolder, FtpPort, FtpUser, FtpPassword, ...) and
' Device.UserAuth.CTrackInfo.CTrackSetting for departments (TrackName, TrackPassword, TrackInfo),
' in any order and letter case, e.g.
'     Name<TAB>SendMode<TAB>EmailAddress
'     Sales<TAB>Email<TAB>sales@example.com
' Each further line is one entry. SendMode is Email, Fax, Ifax, Smb or Ftp. A speed dial needs a
' name and a send mode, a department its name (its password where departments go by password).
' Empty lines are skipped. A header naming an unknown column, or a line with more fields than the
' header, an unknown send mode or a missing required field makes the import NG. Speed dials of
' send modes the device lacks, departments the device already has and repeats are left out;
' departments are cut at LimitMaxRowCount.
Imports DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed
Imports V20 = DRADEVIO.bt.psa.v2.DataObject

Namespace DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport

   Public Class COldDeviceFileImportController

      Public Property Request As Data.CRequest = New Data.CRequest
      Public Property Result As Data.CResult = New Data.CResult

      ''' <summary>
      ''' Lets the user choose the old device's file. False when the user cancels.
      ''' </summary>
      Public Function setImportFile(ByVal parentForm As System.Windows.Forms.Form, ByRef importData As String) As Boolean
         Using dialog As New System.Windows.Forms.OpenFileDialog
            dialog.Filter = "Text (*.txt)|*.txt|All (*.*)|*.*"
            If dialog.ShowDialog(parentForm) <> System.Windows.Forms.DialogResult.OK Then
               Return False
            End If
            importData = dialog.FileName
         End Using
         Return True
      End Function

      Public Sub Execute()
         Result.DataObject = New V20.CDevice
         If String.IsNullOrEmpty(Request.ImportData) Then
            Result.Status = EStatus.DoNothing
            Return
         End If
         Dim lines As New List(Of String)
         Try
            lines.AddRange(System.IO.File.ReadAllLines(Request.ImportData, System.Text.Encoding.Default))
         Catch ex As System.Exception
            Result.Status = EStatus.NG
            Return
         End Try
         lines.RemoveAll(Function(line) line.Trim() = "")
         If lines.Count = 0 Then
            Result.Status = EStatus.NG
            Return
         End If

         Dim itemType As Type
         If Request.ImportItem = EImportItem.Abbr Then
            itemType = GetType(V20.Device.Address.CAbbr)
         Else
            itemType = GetType(V20.Device.UserAuth.CTrackInfo.CTrackSetting)
         End If
         Dim columns As New List(Of System.Reflection.PropertyInfo)
         For Each columnName As String In lines(0).Split(ControlChars.Tab)
            Dim column As System.Reflection.PropertyInfo = itemType.GetProperty(columnName.Trim(), System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.IgnoreCase)
            If column Is Nothing OrElse column.PropertyType IsNot GetType(String) Then
               Result.Status = EStatus.NG
               Return
            End If
            columns.Add(column)
         Next

         Dim deviceData As V20.Device.CDeviceData = Result.DataObject.DeviceData
         Dim seen As New List(Of String)
         For lineIndex As Integer = 1 To lines.Count - 1
            Dim fields() As String = lines(lineIndex).Split(ControlChars.Tab)
            If fields.Length > columns.Count Then
               Result.Status = EStatus.NG
               Return
            End If
            Dim item As Object = Activator.CreateInstance(itemType)
            For i As Integer = 0 To fields.Length - 1
               columns(i).SetValue(item, fields(i).Trim(), Nothing)
            Next
            If Request.ImportItem = EImportItem.Abbr Then
               Dim abbr As V20.Device.Address.CAbbr = CType(item, V20.Device.Address.CAbbr)
               Dim sendMode As String = GetSendMode(abbr.SendMode)
               If abbr.Name = "" OrElse sendMode Is Nothing Then
                  Result.Status = EStatus.NG
                  Return
               End If
               abbr.SendMode = sendMode
               abbr.IsEntry = True
               If IsSendModeSupported(sendMode) Then
                  deviceData.Address.AbbrCollection.Add(abbr)
               End If
            Else
               Dim track As New V20.Device.UserAuth.CTrackInfo
               track.IsEntry = True
               track.TrackSetting = CType(item, V20.Device.UserAuth.CTrackInfo.CTrackSetting)
               Dim key As String = If(Request.TrackRequestItems.TrackTypePassword, track.TrackSetting.TrackPassword, track.TrackSetting.TrackName)
               If key = "" Then
                  Result.Status = EStatus.NG
                  Return
               End If
               If Not Request.TrackRequestItems.KeyList.Contains(key) AndAlso Not seen.Contains(key) Then
                  seen.Add(key)
                  deviceData.Authentication.TrackCollection.Add(track)
               End If
            End If
         Next

         With deviceData.Authentication.TrackCollection
            If .Count > Request.ImportLimitSetting.LimitMaxRowCount Then
               .RemoveRange(Request.ImportLimitSetting.LimitMaxRowCount, .Count - Request.ImportLimitSetting.LimitMaxRowCount)
            End If
         End With
         If deviceData.Address.AbbrCollection.Count <= Request.ImportLimitSetting.ListSelectRowCount Then
            Result.LimitListSelect = ELimitListSelect.OverSelectRowCount
         Else
            Result.LimitListSelect = ELimitListSelect.NotOverSelectRowCount
         End If
         Result.Status = EStatus.OK
      End Sub

      ''' <summary>
      ''' The send mode name of the v2.0 format for a name in any letter case, or Nothing.
      ''' </summary>
      Private Shared Function GetSendMode(ByVal name As String) As String
         For Each sendMode As String In New String() {"Email", "Fax", "Ifax", "Smb", "Ftp"}
            If String.Equals(sendMode, name, StringComparison.OrdinalIgnoreCase) Then Return sendMode
         Next
         Return Nothing
      End Function

      Private Function IsSendModeSupported(ByVal sendMode As String) As Boolean
         With Request.AbbrRequestItems.SendModeOptions
            Select Case sendMode
               Case "Email"
                  Return .Email
               Case "Fax"
                  Return .Fax
               Case "Ifax"
                  Return .IFax
               Case "Smb"
                  Return .SMB
               Case Else
                  Return .FTP
            End Select
         End With
      End Function

   End Class

End Namespace
