' Exports the address book's abbreviated-dial entries as a tab-separated text file. A header row
' of 24 localized column titles is built first, then one row per entry marked as an entry, with
' each send mode's fields placed in its own columns and the other columns left empty as padding
' tabs. Only after at least one row exists is the user asked for a file name. The whole buffer is
' then written in one call and a completion message is shown. Any exception along the way is
' reported through the same message box object.
Imports System.Text
Imports System.IO
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Library.FileUtility
Imports System.Runtime.Serialization.Formatters.Binary
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

Namespace GUI.Main.Controls
    Partial Public Class CFileAccess
#Region " Met "
#Region " FaxData Tab "
        ''' -----------------------------------------------
        ''' <summary>
        '''     Save Abbriviation data
        ''' </summary>
        ''' <param name="objAddress">Address data to export</param>
        ''' <param name="objParameterInfo">Parameter information</param>
        ''' <remarks>UC-02-02</remarks>
        ''' <history>
        ''' <para>Modify for Mantis 8815, 8875</para>
        ''' </history>
        ''' -----------------------------------------------
        Public Shared Sub SaveTabTextAbbr(ByVal objAddress As CAddress, ByVal objParameterInfo As CParameterInfo)
            Dim strbData As New StringBuilder
            ' One message box object, titled from the parameter info, is shared by the no-data,
            ' completion and error messages.
            Dim objMsg As New CMessageBox(objParameterInfo.MessageBoxTitle)
            ' Set only when a row is actually written, so a collection holding only non-entry
            ' items still counts as empty.
            Dim bHasData As Boolean = False

            Try
                ' The header order fixes the column positions that the per-mode tab counts below
                ' rely on: 24 titles joined by 23 tabs. Adding or reordering a title means
                ' recounting every padding run in the Select Case.
                With strbData ' Header
                    .Append(CResource.GetResource("ListColumn_DialName", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_SendMode", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_SearchKey", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_FaxNo", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_SopFaxNo", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_IPAddrFaxNo", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_IPAddrFaxPortNo", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_IFaxAddr", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_EMailAddr", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_SmbHostAddr", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_SmbFolder", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_SmbUser", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_SmbPass", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_FtpHostAddr", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_FtpFolder", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_FtpPortNo", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_FtpUser", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_FtpPass", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_WebDAVAddr", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_WebDAVFolder", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_WebDAVPortNo", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_WebDAVUser", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("ListColumn_WebDAVPass", "", "") + ControlChars.Tab)
                    .Append(CResource.GetResource("TextColumn_BoxName", "", ""))
                    ' CrLf ends each row, including the header, so the file uses Windows line
                    ' endings throughout.
                    .Append(ControlChars.CrLf)
                End With

                With objAddress.AbbrCollection
                    ' An empty collection skips the loop and falls through to the no-data check
                    ' below.
                    If .Count > 0 Then
                        For index As Integer = 0 To .Count - 1
                            Dim objAbbv As CAbbr = .Item(index)
                            ' Slots not marked as entries are left out of the export entirely,
                            ' rather than written as blank rows.
                            If objAbbv.IsEntry = True Then
                                strbData.Append(objAbbv.Name + ControlChars.Tab)                            ' Name
                                ' The second column gets a display name from the parameter info,
                                ' while the Select Case below branches on the raw SendMode string,
                                ' so the two can differ in text.
                                strbData.Append(objParameterInfo.GetSendModeNameSpeedDial(objAbbv.SendConfiguration.AddressInfo.SendMode) + ControlChars.Tab)     ' Send_Mode
                                strbData.Append(objAbbv.SearchKey + ControlChars.Tab)                       ' SearchKey

                                With objAbbv.SendConfiguration.AddressInfo
                                    ' Every listed case writes exactly 20 tabs after the three
                                    ' leading fields, so each row holds 23 tabs and 24 fields,
                                    ' matching the header. For example, Smb writes 6 padding tabs,
                                    ' 4 tabs after host, folder, user and the empty password, then
                                    ' 10 more, for a total of 20. A mode string outside these
                                    ' cases adds nothing here, and its row ends after SearchKey.
                                    Select Case .SendMode
                                        Case "Fax"
                                            strbData.Append(.FaxMode.PhoneNumber + ControlChars.Tab)         ' FaxNo
                                            ' FaxNo is the first mode column, so Fax needs no
                                            ' leading padding; 1 + 19 gives the 20 tabs before
                                            ' BoxName.
                                            strbData.Append(New String(ControlChars.Tab, 19))                ' Skip to BoxName
                                        Case "SipFax"
                                            strbData.Append(New String(ControlChars.Tab, 1))                 ' FaxNo
                                            strbData.Append(.SipFaxMode.PhoneNumber + ControlChars.Tab)      ' SipFaxNo
                                            strbData.Append(New String(ControlChars.Tab, 18))                ' Skip to BoxName
                                        Case "IPAddressFax"
                                            strbData.Append(New String(ControlChars.Tab, 2))                 ' Skip FaxNo, SipFaxNo.
                                            strbData.Append(.IPAddressFaxMode.Host + ControlChars.Tab)       ' IPAddrFaxNo
                                            strbData.Append(.IPAddressFaxMode.PortNo + ControlChars.Tab)     ' IPAddrFaxPortNo
                                            ' 2 leading tabs, plus the host and port tabs, plus 16
                                            ' comes to 20, which lands on BoxName.
                                            strbData.Append(New String(ControlChars.Tab, 16))                ' Skip to BoxName
                                        Case "Ifax"
                                            strbData.Append(New String(ControlChars.Tab, 4))                 ' Skip FaxNo, SipFaxNo, IPAddrFaxNo, IPAddrFaxPortNo
                                            strbData.Append(.IfaxMode.ToInfo + ControlChars.Tab)             ' IFaxAddr
                                            strbData.Append(New String(ControlChars.Tab, 15))                ' Skip to BoxName
                                        Case "Email"
                                            strbData.Append(New String(ControlChars.Tab, 5))                 ' Skip FaxNo, SipFaxNo, IPAddrFaxNo, IPAddrFaxPortNo, IFaxAddr
                                            strbData.Append(.EmailMode.ToInfo + ControlChars.Tab)            ' EMailAddr
                                            strbData.Append(New String(ControlChars.Tab, 14))                ' Skip to BoxName
                                        Case "Smb"
                                            strbData.Append(New String(ControlChars.Tab, 6))                 ' Skip FaxNo - EMailAddr
                                            strbData.Append(.SmbMode.Host + ControlChars.Tab)                ' SmbHostAddr
                                            strbData.Append(.SmbMode.Folder + ControlChars.Tab)              ' SmbFolder
                                            strbData.Append(.SmbMode.User + ControlChars.Tab)                ' SmbUser
                                            ' The empty field still needs its tab, or every later
                                            ' column in the row would shift one place left.
                                            strbData.Append(ControlChars.Tab)                               ' SmbPass is not send to export file(for security). Always is null in output file
                                            strbData.Append(New String(ControlChars.Tab, 10))                ' Skip to BoxName
                                        Case "Ftp"
                                            strbData.Append(New String(ControlChars.Tab, 10))                ' SkipFaxNo - SmbPass
                                            strbData.Append(.FtpServerMode.Address + ControlChars.Tab)       ' FtpHostAddr
                                            strbData.Append(.FtpServerMode.Folder + ControlChars.Tab)        ' FtpFolder
                                            strbData.Append(.FtpServerMode.PortNo + ControlChars.Tab)        ' FtpPortNo
                                            strbData.Append(.FtpServerMode.User + ControlChars.Tab)          ' FtpUser
                                            strbData.Append(ControlChars.Tab)                               ' FtpPass is not send to export file(for security). Always is null in output file
                                            strbData.Append(New String(ControlChars.Tab, 5))                 ' Skip to BoxName
                                        Case "WebDav"
                                            ' WebDAV fills the last five columns before BoxName,
                                            ' so it writes no trailing padding: 15 + 5 = 20.
                                            strbData.Append(New String(ControlChars.Tab, 15))                ' SkipFaxNo - FtpPass
                                            strbData.Append(.WebDavMode.Address + ControlChars.Tab)          ' WebDAVAddr
                                            strbData.Append(.WebDavMode.Folder + ControlChars.Tab)           ' WebDAVFolder
                                            strbData.Append(.WebDavMode.PortNo + ControlChars.Tab)           ' WebDAVPortNo
                                            strbData.Append(.WebDavMode.User + ControlChars.Tab)             ' WebDAVUser
                                            strbData.Append(ControlChars.Tab)                               ' WebDAVPass is not send to export file(for security). Always is null in output file
                                        Case "Box"
                                            ' Box is the only mode whose data goes in the final
                                            ' column, which has no tab after it.
                                            strbData.Append(New String(ControlChars.Tab, 20))                ' Skip Fax No, Sip Fax No -> WebDav Pass
                                            ' With BoxID "12" and Name "Sales" the cell reads
                                            ' "12:Sales"; with an empty ID it is just "Sales",
                                            ' with no colon.
                                            If .BoxMode.BoxID <> "" Then strbData.Append(.BoxMode.BoxID).Append(":") ' Box No
                                            strbData.Append(.BoxMode.Name)                                   ' Box Name
                                    End Select
                                End With
                                ' Each written row is terminated here, after the Select Case, so
                                ' its line ending does not depend on which mode matched.
                                strbData.Append(ControlChars.CrLf)
                                bHasData = True
                            End If
                        Next index
                    End If
                End With

                ' The save dialog is never shown when nothing would be written. Exit Sub inside
                ' the Try still runs the Finally block.
                If bHasData = False Then
                    objMsg.ShowMsgWithProduct("Error_NoDataSaving", MessageBoxButtons.OK)
                    Exit Sub
                End If

                ' The suggested name is the localized address file label, an underscore,
                ' GetTimeStamp() and ".txt". The filter pairs the localized type description with
                ' *.txt.
                Dim strFileName As String = OpenSaveFileDialog(CResource.GetResource("FileItem_Address", "", "") + "_" + GetTimeStamp() + ".txt", CResource.GetResource("FileType_AddressData", "", "") + "|*.txt", objMsg)
                ' An empty name ends the export quietly, with no file written and no message
                ' shown.
                If strFileName = "" Then
                    Exit Sub
                End If
                ' The full text was already built in memory, so the file is written in a single
                ' call after all rows are done. Encoding.Default uses the machine's default
                ' encoding rather than a fixed Unicode one.
                CTextUtility.WriteStringBuilderFile(strFileName, strbData, System.Text.Encoding.Default)

                objMsg.ShowMsgWithProduct("Message_CompleteCreateTabTextFile", MessageBoxButtons.OK)
            Catch ex As Exception
                ' Only the exception text is shown. Failures in resource lookup, row building, the
                ' dialog and the write all land here.
                objMsg.ShowSystemErrorMsg(ex.Message)
            Finally
                ' These assignments just drop the local references; they run on the normal path,
                ' on both Exit Sub paths, and after the catch.
                strbData = Nothing
                objMsg = Nothing
            End Try
        End Sub


#End Region
#End Region
    End Class
End Namespace
