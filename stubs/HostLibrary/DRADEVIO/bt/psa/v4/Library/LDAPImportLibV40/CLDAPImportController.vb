' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40 (import from a directory server): CLDAPImportController.
'
' Asks the user for the directory server (host, port, search base, filter, bind user and
' password; the host's settings under CommonSetting's registry key, values Server, Port,
' SearchBase and BindUser, fill it in), searches the subtree and maps the entries:
'   speed dials  cn -> Name; mail -> EmailMode (SendMode Email, or Ifax where the device has no
'                e-mail); facsimileTelephoneNumber -> FaxNumber (SendMode Fax) for entries
'                without mail; SearchKey from the name's first letter;
'   users        uid (else cn) -> UserName, mail -> Email, departmentNumber -> TrackName;
'   departments  ou (else cn) -> TrackName, description -> InfoField.
' A refused connection or bind, or an invalid filter, ends with Status Failed.
Imports System.DirectoryServices
Imports DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed

Namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40

   Public Class CLDAPImportController

      Public Property Request As Data.CRequest = New Data.CRequest
      Public Property Result As Data.CResult = New Data.CResult

      Public Sub Execute()
         Result = New Data.CResult
         Dim dialog As New GUI.FLdapServer(Request.CommonSetting.MessageBoxTitle)
         Try
            dialog.Port = "389"
            Select Case Request.ImportItem
               Case EImportItem.Abbr
                  dialog.Filter = "(|(mail=*)(facsimileTelephoneNumber=*))"
               Case EImportItem.User
                  dialog.Filter = "(|(uid=*)(objectClass=person))"
               Case Else
                  dialog.Filter = "(objectClass=organizationalUnit)"
            End Select
            ReadHostSetting(dialog)
            If dialog.ShowDialog(Request.CommonSetting.ParentForm) <> System.Windows.Forms.DialogResult.OK Then
               Result.Status = EStatus.Cancel
               Return
            End If
            Result.ServerAddress = dialog.Server
            Search(dialog)
         Finally
            dialog.Dispose()
         End Try
      End Sub

      Private Sub ReadHostSetting(ByVal dialog As GUI.FLdapServer)
         Dim hive As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
         If Request.CommonSetting.RegistryHKEYPlace = ERegistryHKEYPlace.HKEY_CURRENT_USER Then
            hive = Microsoft.Win32.Registry.CurrentUser
         End If
         Try
            Using key As Microsoft.Win32.RegistryKey = hive.OpenSubKey(Request.CommonSetting.RegistryPath)
               If key Is Nothing Then Return
               dialog.Server = CStr(key.GetValue("Server", dialog.Server))
               dialog.Port = CStr(key.GetValue("Port", dialog.Port))
               dialog.SearchBase = CStr(key.GetValue("SearchBase", dialog.SearchBase))
               dialog.BindUser = CStr(key.GetValue("BindUser", dialog.BindUser))
            End Using
         Catch ex As System.Exception
            ' The dialog keeps its defaults.
         End Try
      End Sub

      Private Sub Search(ByVal dialog As GUI.FLdapServer)
         Dim path As String = "LDAP://" & dialog.Server & ":" & dialog.Port
         If dialog.SearchBase <> "" Then path &= "/" & dialog.SearchBase
         Dim user As String = Nothing
         Dim password As String = Nothing
         If dialog.BindUser <> "" Then
            user = dialog.BindUser
            password = dialog.Password
         End If
         Try
            Using root As New DirectoryEntry(path, user, password, AuthenticationTypes.None)
               Using searcher As New DirectorySearcher(root, dialog.Filter)
                  searcher.SearchScope = SearchScope.Subtree
                  For Each found As SearchResult In searcher.FindAll()
                     AddEntry(found)
                  Next
               End Using
            End Using
         Catch ex As System.Exception
            Result.Status = EStatus.Failed
            Return
         End Try

         Dim entries As List(Of Hashtable)
         Select Case Request.ImportItem
            Case EImportItem.Abbr
               entries = Result.DeviceData.AbbrCollection
            Case EImportItem.User
               entries = Result.DeviceData.UserCollection
            Case Else
               entries = Result.DeviceData.TrackCollection
         End Select
         Dim limit As Integer = Request.ImportLimitSetting.LimitMaxRowCount
         If Request.ImportLimitSetting.Limit = ELimit.ListSelect_ListLimit Then
            limit = Request.ImportLimitSetting.ListStartRowCount
         End If
         If entries.Count > limit Then
            entries.RemoveRange(limit, entries.Count - limit)
         End If
         If entries.Count > 0 AndAlso entries.Count <= Request.ImportLimitSetting.ListSelectRowCount Then
            Result.LimitListSelect = ELimitListSelect.Select_
         Else
            Result.LimitListSelect = ELimitListSelect.Top
         End If
         Result.Status = EStatus.Normal
      End Sub

      Private Sub AddEntry(ByVal found As SearchResult)
         Dim entry As New Hashtable
         Select Case Request.ImportItem
            Case EImportItem.Abbr
               Dim name As String = GetValue(found, "cn")
               Dim mail As String = GetValue(found, "mail")
               Dim fax As String = GetValue(found, "facsimileTelephoneNumber")
               entry(EAbbrKey.Name) = name
               entry(EAbbrKey.SearchKey) = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.CFileImportController.GetSearchKey(name)
               With Request.AbbrRequestItems.SendModeOptions
                  If mail <> "" AndAlso .Email Then
                     entry(EAbbrKey.SendMode) = "Email"
                     entry(EAbbrKey.EmailMode) = mail
                  ElseIf mail <> "" AndAlso .IFax Then
                     entry(EAbbrKey.SendMode) = "Ifax"
                     entry(EAbbrKey.IfaxMode) = mail
                  ElseIf fax <> "" AndAlso .Fax Then
                     entry(EAbbrKey.SendMode) = "Fax"
                     entry(EAbbrKey.FaxNumber) = fax
                  Else
                     Return
                  End If
               End With
               Result.DeviceData.AbbrCollection.Add(entry)
            Case EImportItem.User
               Dim name As String = GetValue(found, "uid")
               If name = "" Then name = GetValue(found, "cn")
               If name = "" OrElse Request.UserRequestItems.KeyList.Contains(name) Then Return
               entry(EUserKey.UserName) = name
               entry(EUserKey.Password) = ""
               entry(EUserKey.Email) = GetValue(found, "mail")
               entry(EUserKey.TrackName) = GetValue(found, "departmentNumber")
               Result.DeviceData.UserCollection.Add(entry)
            Case Else
               Dim name As String = GetValue(found, "ou")
               If name = "" Then name = GetValue(found, "cn")
               If name = "" OrElse Request.TrackRequestItems.KeyList.Contains(name) Then Return
               entry(ETrackKey.TrackName) = name
               entry(ETrackKey.Password) = ""
               entry(ETrackKey.InfoField) = GetValue(found, "description")
               Result.DeviceData.TrackCollection.Add(entry)
         End Select
      End Sub

      Private Shared Function GetValue(ByVal found As SearchResult, ByVal attribute As String) As String
         For Each name As String In found.Properties.PropertyNames
            If String.Equals(name, attribute, StringComparison.OrdinalIgnoreCase) AndAlso found.Properties(name).Count > 0 Then
               Return Convert.ToString(found.Properties(name)(0))
            End If
         Next
         Return ""
      End Function

   End Class

End Namespace
