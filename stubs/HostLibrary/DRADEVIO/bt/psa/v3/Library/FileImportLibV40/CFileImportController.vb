' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): CFileImportController.
'
' File format (tab text, the stand-in's own): the first line names the columns, by the names of
' Constant.Fixed.EAbbrKey (address files), EUserKey (user files) or ETrackKey (department files),
' in any order and letter case, e.g.
'     NAME<TAB>SENDMODE<TAB>EMAIL<TAB>FAXNUMBER
'     Sales<TAB>EMAIL<TAB>sales@example.com<TAB>
'     Office<TAB>FAX<TAB><TAB>0123456789
' Each further line is one entry, its fields in the order of the header. SENDMODE holds a name of
' Constant.Fixed.ESendMode (EMAIL, FAX, IFAX, SMB, FTP, IPADDRESSFAX, SIPFAX, WEBDAV, BOX) or its
' number. An address needs NAME and SENDMODE, a user Name, a department TrackName (TrackPassword
' where departments go by password). A missing SEARCHKEY is taken from the name's first letter.
' Empty lines are skipped. A header naming an unknown column, or a line with more fields than the
' header, an unknown send mode or a missing required field refuses the file (FORMAT_ERROR). Entries
' of send modes the device lacks, users and departments the device already has and repeats are
' left out; departments are cut at LimitMaxRowCount (ONLY_EMPTY).
' When the host found a backup file (FileRequest.IsBackupFile), the entries the plug-in took from
' its devices (ImportData) are the result as they are (FileClass Bin).
Imports DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed
Imports FileImportLib = DRADEVIO.bt.psa.v2.Library.FileImportLib

Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40

   Public Class CFileImportController

      Public Function Execute(ByVal request As Data.CRequest) As Data.CResult
         Dim result As New Data.CResult
         Dim fileRequest As FileImportLib.Data.CRequest = request.FileRequest
         Dim entries As List(Of Hashtable)

         Select Case fileRequest.ImportItem
            Case FileImportLib.Constant.Fixed.EImportItem.ADDRESS
               entries = result.DeviceData.AbbrCollection
            Case FileImportLib.Constant.Fixed.EImportItem.Track
               entries = result.DeviceData.TrackCollection
            Case Else
               entries = result.DeviceData.UserCollection
         End Select

         If fileRequest.IsBackupFile Then
            result.FileClass = EFileClass.Bin
            result.DeviceData.AuthType = request.ImportData.DeviceData.AuthType
            result.DeviceData.TrackType = request.ImportData.DeviceData.TrackType
            Select Case fileRequest.ImportItem
               Case FileImportLib.Constant.Fixed.EImportItem.ADDRESS
                  entries.AddRange(request.ImportData.DeviceData.AbbrCollection)
               Case FileImportLib.Constant.Fixed.EImportItem.Track
                  entries.AddRange(request.ImportData.DeviceData.TrackCollection)
               Case Else
                  entries.AddRange(request.ImportData.DeviceData.UserCollection)
            End Select
            result.Status = EStatus.SUCCESS
         Else
            result.FileClass = EFileClass.Text
            result.Status = ReadTextFile(request, entries)
         End If

         If CType(result.Status, EStatus) = EStatus.SUCCESS Then
            If fileRequest.ImportLimitSetting.Limit = FileImportLib.Constant.Fixed.ELimit.ONLY_EMPTY _
               AndAlso entries.Count > fileRequest.ImportLimitSetting.LimitMaxRowCount Then
               entries.RemoveRange(fileRequest.ImportLimitSetting.LimitMaxRowCount, entries.Count - fileRequest.ImportLimitSetting.LimitMaxRowCount)
            End If
            If entries.Count = 0 Then
               result.Status = EStatus.DATA_NONE_ERROR
            End If
            If entries.Count <= fileRequest.ImportLimitSetting.ListSelectRowCount Then
               result.LimitListSelect = Data.Info.Parameter.ELimitListSelect.NEED
            Else
               result.LimitListSelect = Data.Info.Parameter.ELimitListSelect.ASK
            End If
         End If
         Return result
      End Function

      ''' <summary>
      ''' Reads the tab text file the user chose into entries, one Hashtable a line.
      ''' </summary>
      Private Function ReadTextFile(ByVal request As Data.CRequest, ByVal entries As List(Of Hashtable)) As EStatus
         Dim fileRequest As FileImportLib.Data.CRequest = request.FileRequest
         Dim lines As New List(Of String)
         If String.IsNullOrEmpty(fileRequest.FileName) OrElse Not System.IO.File.Exists(fileRequest.FileName) Then
            Return EStatus.FILE_ERROR
         End If
         Try
            Using reader As New System.IO.StreamReader(fileRequest.FileName, System.Text.Encoding.Default, True)
               Do While reader.Peek() >= 0
                  lines.Add(reader.ReadLine())
               Loop
            End Using
         Catch ex As System.IO.IOException
            Return EStatus.USING_ERROR
         Catch ex As System.Exception
            Return EStatus.FILE_ERROR
         End Try
         lines.RemoveAll(Function(line) line.Trim() = "")
         If lines.Count = 0 Then
            Return EStatus.NODATA_ERROR
         End If

         Dim keyType As Type
         Select Case fileRequest.ImportItem
            Case FileImportLib.Constant.Fixed.EImportItem.ADDRESS
               keyType = GetType(EAbbrKey)
            Case FileImportLib.Constant.Fixed.EImportItem.Track
               keyType = GetType(ETrackKey)
            Case Else
               keyType = GetType(EUserKey)
         End Select

         ' The header: one key a column.
         Dim columns As New List(Of Object)
         For Each columnName As String In lines(0).Split(ControlChars.Tab)
            Dim key As Object = ParseName(keyType, columnName)
            If key Is Nothing Then
               Return EStatus.FORMAT_ERROR
            End If
            columns.Add(key)
         Next

         Dim seen As New List(Of String)
         For lineIndex As Integer = 1 To lines.Count - 1
            Dim fields() As String = lines(lineIndex).Split(ControlChars.Tab)
            If fields.Length > columns.Count Then
               Return EStatus.FORMAT_ERROR
            End If
            Dim entry As New Hashtable
            For i As Integer = 0 To fields.Length - 1
               entry(columns(i)) = fields(i).Trim()
            Next

            Dim keyValue As String
            Select Case fileRequest.ImportItem
               Case FileImportLib.Constant.Fixed.EImportItem.ADDRESS
                  If Not ReadAbbr(request, entry) Then Return EStatus.FORMAT_ERROR
                  If Not IsSendModeSupported(request, CType(entry(EAbbrKey.SENDMODE), ESendMode)) Then Continue For
                  entries.Add(entry)
                  Continue For
               Case FileImportLib.Constant.Fixed.EImportItem.Track
                  If fileRequest.TrackRequestItems.TrackTypePassword Then
                     keyValue = CStr(entry(ETrackKey.TrackPassword))
                  Else
                     keyValue = CStr(entry(ETrackKey.TrackName))
                  End If
                  If keyValue = "" Then Return EStatus.FORMAT_ERROR
                  If fileRequest.TrackRequestItems.KeyList.Contains(keyValue) Then Continue For
               Case Else
                  keyValue = CStr(entry(EUserKey.Name))
                  If keyValue = "" Then Return EStatus.FORMAT_ERROR
                  If fileRequest.UserRequestItems.KeyList.Contains(keyValue) Then Continue For
                  If Not request.IsImportCardId Then entry.Remove(EUserKey.UserAuthInfo)
            End Select
            If seen.Contains(keyValue) Then Continue For
            seen.Add(keyValue)
            entries.Add(entry)
         Next
         Return EStatus.SUCCESS
      End Function

      ''' <summary>
      ''' Checks an address line: a name and a known send mode (stored as ESendMode); fills in
      ''' the search key from the name when the file has none.
      ''' </summary>
      Private Function ReadAbbr(ByVal request As Data.CRequest, ByVal entry As Hashtable) As Boolean
         If CStr(entry(EAbbrKey.NAME)) = "" Then Return False
         Dim sendMode As Object = ParseName(GetType(ESendMode), CStr(entry(EAbbrKey.SENDMODE)))
         If sendMode Is Nothing Then
            Dim number As Integer
            If Not Integer.TryParse(CStr(entry(EAbbrKey.SENDMODE)), number) OrElse Not [Enum].IsDefined(GetType(ESendMode), number) Then
               Return False
            End If
            sendMode = CType(number, ESendMode)
         End If
         entry(EAbbrKey.SENDMODE) = sendMode
         If CStr(entry(EAbbrKey.SEARCHKEY)) = "" Then
            entry(EAbbrKey.SEARCHKEY) = GetSearchKey(CStr(entry(EAbbrKey.NAME)))
         End If
         Return True
      End Function

      Private Function IsSendModeSupported(ByVal request As Data.CRequest, ByVal sendMode As ESendMode) As Boolean
         Dim options = request.FileRequest.AbbrRequestItems.SendModeOptions
         Select Case sendMode
            Case ESendMode.EMAIL
               Return options.Email
            Case ESendMode.FAX
               Return options.Fax
            Case ESendMode.IFAX
               Return options.IFax
            Case ESendMode.SMB
               Return options.Smb
            Case ESendMode.FTP
               Return options.Ftp
            Case ESendMode.IPADDRESSFAX
               Return request.AbbrRequestItems.SendModeOptions.IPAddressFax
            Case ESendMode.SIPFAX
               Return request.AbbrRequestItems.SendModeOptions.SipFax
            Case ESendMode.WEBDAV
               Return request.AbbrRequestItems.SendModeOptions.WebDav
            Case Else
               Return True
         End Select
      End Function

      ''' <summary>
      ''' The enumeration value of a member name (any letter case), or Nothing.
      ''' </summary>
      Private Shared Function ParseName(ByVal enumType As Type, ByVal name As String) As Object
         For Each memberName As String In [Enum].GetNames(enumType)
            If String.Equals(memberName, name.Trim(), StringComparison.OrdinalIgnoreCase) Then
               Return [Enum].Parse(enumType, memberName)
            End If
         Next
         Return Nothing
      End Function

      ''' <summary>
      ''' The index group of a name by its first letter (Abc ... Wxyz, else Other).
      ''' </summary>
      Friend Shared Function GetSearchKey(ByVal name As String) As String
         If name = "" Then Return "Other"
         Dim first As Char = Char.ToUpperInvariant(name(0))
         For Each group As String In New String() {"Abc", "Def", "Ghi", "Jkl", "Mno", "Pqrs", "Tuv", "Wxyz"}
            If group.ToUpperInvariant().IndexOf(first) >= 0 Then Return group
         Next
         Return "Other"
      End Function

   End Class

End Namespace
