' Imports tracks or abbreviations from an old-format device file into the current device object,
' and flattens the current device's abbreviations, tracks and users into Hashtable rows for the
' FileImportLibV40 data classes. Both load methods follow the same order: fill a CRequest (common
' settings through setCommonSetting, a row limit, the file picked in the controller's dialog,
' item-specific options), attach request and result to the controller, call Execute, then map the
' result status to a message ID where an empty string means success. They rely on the class's
' myParentForm and myParameterInfo members for the owner window and device capability checks. The
' Make*Hash functions each read DeviceDataB02 rather than DeviceData. Two shared helpers build a
' timestamp and ask for a save file name.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Main.Controls

Partial Public Class CFileAccess

#Region "メンバー変数"
    '親フォーム
#End Region

#Region "プロパティ"
#End Region

#Region "return current year , month , date , time"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' return current year , month , date , time
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history></history>
    ''' -----------------------------------------------------------------------------
    Private Shared Function GetTimeStamp() As String
        ' Date.Now is read once so every component comes from the same instant; reading it per
        ' field could mix values across a minute or day rollover.
        Dim t As Date = Date.Now
        Dim min As Integer = t.Minute
        Dim ss As Integer = t.Second
        Dim hh As Integer = t.Hour
        Dim d As Integer = t.Day
        Dim m As Integer = t.Month
        Dim y As Integer = t.Year
        ' An upper bound of 5 gives six slots, indices 0 to 5, one per date and time field.
        Dim Stamp() As String = New String(5) {}
        Stamp(0) = y.ToString()
        ' Padding makes each field two digits, so month 3 becomes "03"; with a four-digit year the
        ' result always has 14 characters and sorts in time order as plain text.
        Stamp(1) = m.ToString().PadLeft(2, "0"c)
        Stamp(2) = d.ToString().PadLeft(2, "0"c)
        Stamp(3) = hh.ToString().PadLeft(2, "0"c)
        Stamp(4) = min.ToString().PadLeft(2, "0"c)
        Stamp(5) = ss.ToString().PadLeft(2, "0"c)
        ' Concat joins the parts with no separator, giving year, month, day, hour, minute, second
        ' in that order.
        Return String.Concat(Stamp)
    End Function
#End Region

#Region "OpenSaveFileDialog"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' ファイル名の入力
    ''' </summary>
    ''' <param name="strFileName"></param>
    ''' <param name="strFilter"></param>
    ''' <param name="objMessageBox"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Shared Function OpenSaveFileDialog(ByVal strFileName As String, ByVal strFilter As String, ByVal objMessageBox As CMessageBox) As String
        ' Stays empty when the dialog is cancelled or the user declines to overwrite, so callers
        ' treat an empty return as no file chosen.
        Dim ResultFileName As String = ""

        With New SaveFileDialog
            .FileName = strFileName
            .Filter = strFilter
            ' The built-in overwrite prompt is off because the existing-file check below asks
            ' through objMessageBox with the Message_FileExists text instead.
            .OverwritePrompt = False
            If .ShowDialog() = DialogResult.OK Then
                ' A non-empty result from Dir means a file with that name was found, so the name
                ' is returned only after the user answers Yes.
                If Dir(.FileName, vbNormal) <> "" Then
                    If (objMessageBox.ShowYesNoMsg("Message_FileExists") = DialogResult.Yes) Then
                        ResultFileName = .FileName
                    End If
                Else
                    ResultFileName = .FileName
                End If
            End If
            ' With New does not dispose the dialog on its own, so Dispose is called here before
            ' the name is returned.
            .Dispose()
        End With

        Return ResultFileName
    End Function

#End Region

#Region "LoadTrackFromOldDeviceFile"
    ''' <summary>
    ''' Returns a message ID: empty on success, Message_CancelDataLoad when the user cancels or the
    ''' importer does nothing, Message_FailedDataLoad when import fails or merges no tracks.
    ''' objDeviceInfo's track collection is changed in place on success.
    ''' </summary>
    Public Function LoadTrackFromOldDeviceFile(ByRef objDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice) As String
        Dim objImportRequest As New DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Data.CRequest
        Dim objImportResult As New DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Data.CResult
        Dim objImportControler As New DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.COldDeviceFileImportController
        Dim strMsgID As String = ""

        With objImportRequest
            '共通設定
            Call setCommonSetting(.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")

            'インポート件数制限メニュー
            With .ImportLimitSetting
                ' The import is capped by a maximum row count, set to the value
                ' Utility.CTrack.GetEmptyCount gives for the device's authentication data.
                .Limit = DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.ELimit.LimitMaxRowCount
                .LimitMaxRowCount = Utility.CTrack.GetEmptyCount(objDeviceInfo.DeviceData.Authentication)
            End With

            'ファイル選択ダイアログを開く
            If objImportControler.setImportFile(myParentForm, .ImportData) = False Then
                ' Returning here skips Execute entirely, so a cancelled file choice leaves the
                ' device data untouched.
                strMsgID = "Message_CancelDataLoad"
                Return strMsgID
            End If

            .ImportItem = DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.EImportItem.Track

            With .TrackRequestItems
                ' The existing track names handed to the importer come only from tracks whose name
                ' is non-empty and whose edit flag is not Deleted; a deleted track's name is left
                ' out of KeyList.
                .TrackTypePassword = myParameterInfo.IsTrackTypePassword(objDeviceInfo)
                For Each objCurTrack As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfo In objDeviceInfo.DeviceData.Authentication.TrackCollection
                    If objCurTrack.TrackSetting.TrackName <> "" And objCurTrack.EditFlag <> DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Deleted Then
                        .KeyList.Add(objCurTrack.TrackSetting.TrackName)
                    End If
                Next
            End With
        End With

        ' Request and Result must both be attached before Execute, which reads the request and
        ' writes its outcome into the result object.
        objImportControler.Request = objImportRequest
        objImportControler.Result = objImportResult

        Call objImportControler.Execute()
        With objImportControler
            Select Case .Result.Status
                Case DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.EStatus.OK
                    ' The imported tracks arrive in the older data model and are converted into a
                    ' V511s CTrackInfoCollection before being merged.
                    Dim objActualTrackCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfoCollection = V20toV511s.UserAuth.CTrack.CreateCollection(.Result.DataObject.DeviceData.Authentication.TrackCollection)
                    ' AuthTrack merges the converted tracks into the device's own collection and
                    ' returns a count used below to decide success.
                    Dim n As Integer = Utility.CTrack.AuthTrack(objActualTrackCollection, objDeviceInfo.DeviceData.Authentication.TrackCollection, True)
                    ' Validation runs over the whole device track collection after the merge,
                    ' whatever count AuthTrack returned.
                    Call Utility.CTrack.ImportDataValidator(objDeviceInfo.DeviceData.Authentication.AuthSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objDeviceInfo.DeviceData.Authentication.TrackCollection)

                    ' An OK status with a count of zero is still reported as a failed load, so a
                    ' readable file with nothing merged counts as failure.
                    If n > 0 Then
                        strMsgID = ""
                    Else
                        strMsgID = "Message_FailedDataLoad"
                    End If

                ' Any status other than OK, NG or DoNothing matches no case and leaves strMsgID
                ' empty.
                Case DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.EStatus.NG
                    strMsgID = "Message_FailedDataLoad"
                Case DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.EStatus.DoNothing
                    strMsgID = "Message_CancelDataLoad"
            End Select
        End With

        Return strMsgID
    End Function
#End Region

#Region "LoadAbbrFromOldDeviceFile"
    ''' <summary>
    ''' intListStartRowCount and intListSelectRowCount go into the importer's limit settings;
    ''' intSelectRow is used as the merge position only when the importer reports that the selection
    ''' was exceeded.
    ''' </summary>
    Public Function LoadAbbrFromOldDeviceFile(ByVal intListStartRowCount As Integer, ByVal intListSelectRowCount As Integer, _
                                              ByRef objDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, ByVal intSelectRow As Integer) As String
        Dim objImportRequest As New DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Data.CRequest
        Dim objImportResult As New DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Data.CResult
        Dim objImportControler As New DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.COldDeviceFileImportController
        Dim strMsgID As String = ""
        ' Starts at 0, which is also its value if LimitListSelect matches neither case below.
        Dim n As Integer


        With objImportRequest
            '共通設定
            Call setCommonSetting(.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")

            'インポート件数制限メニュー
            With .ImportLimitSetting
                .Limit = DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.ELimit.LimitMaxRowCount
                ' The start row and selection size of the list go to the importer together with
                ' the MaxRowCount limit mode.
                .ListStartRowCount = intListStartRowCount
                .ListSelectRowCount = intListSelectRowCount
            End With

            'ファイル選択ダイアログを開く
            If objImportControler.setImportFile(myParentForm, .ImportData) = False Then
                ' A cancelled file choice returns before any import request is executed, as in the
                ' track loader.
                strMsgID = "Message_CancelDataLoad"
                Return strMsgID
            End If

            .ImportItem = DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.EImportItem.Abbr
            ' Each send mode flag reflects whether the device supports that mode; Fax, FTP and SMB
            ' are queried with an empty second argument.
            With .AbbrRequestItems.SendModeOptions
                .Email = myParameterInfo.IsSupportEmail(objDeviceInfo)
                .IFax = myParameterInfo.IsSupportIfax(objDeviceInfo)
                .Fax = myParameterInfo.IsSupportFax(objDeviceInfo, "")
                .FTP = myParameterInfo.IsSupportFtp(objDeviceInfo, "")
                .SMB = myParameterInfo.IsSupportSmb(objDeviceInfo, "")
            End With
            ' AutoChange is switched off for the abbreviation request.
            .AbbrRequestItems.AutoChange = False
            '使っていないが后のバージョンの為に設定しておく
            .VersionKey = objDeviceInfo.Key()
        End With

        objImportControler.Request = objImportRequest
        objImportControler.Result = objImportResult

        Call objImportControler.Execute()
        With objImportControler
            Select Case .Result.Status
                Case DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.EStatus.OK
                    Select Case .Result.LimitListSelect
                        ' When the selection was not exceeded, n stays 0; when it was, n takes
                        ' intSelectRow. AddressAbbr receives this value.
                        Case DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.ELimitListSelect.NotOverSelectRowCount
                            n = 0

                        Case DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.ELimitListSelect.OverSelectRowCount
                            n = intSelectRow
                    End Select

                    ' AddressAbbr copies the imported abbreviations into the device's collection
                    ' using n and the prefix/suffix support flag, and returns how many were
                    ' loaded.
                    Dim intLoadCount As Integer = Utility.CAbbr.AddressAbbr(.Result.DataObject.DeviceData.Address.AbbrCollection, objDeviceInfo.DeviceData.Address.AbbrCollection, n, myParameterInfo.IsSupportPrefixSuffix(objDeviceInfo))

                    ' As with tracks, an OK import that loads zero entries is reported as
                    ' Message_FailedDataLoad.
                    If intLoadCount > 0 Then
                        strMsgID = ""
                    Else
                        strMsgID = "Message_FailedDataLoad"
                    End If

                Case DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.EStatus.NG
                    strMsgID = "Message_FailedDataLoad"
                Case DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Constant.Fixed.EStatus.DoNothing
                    strMsgID = "Message_CancelDataLoad"
            End Select
        End With

        Return strMsgID
    End Function
#End Region

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 共通設定
    ''' </summary>
    ''' <param name="objCommonSetting"></param>
    ''' <param name="blnZenkaku"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub setCommonSetting(ByVal objCommonSetting As DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Data.Info.Parameter.CCommonSetting, ByVal blnZenkaku As Boolean)
        ' Fills the settings both import methods share: owner form, message box title, help file
        ' path and the Japan flag. objCommonSetting is a reference passed ByVal, so the caller's
        ' object is the one filled in.
        With objCommonSetting
            .ParentForm = myParentForm
            .MessageBoxTitle = myParameterInfo.MessageBoxTitle
            ' The help file name is appended to the configured help folder after a backslash.
            .HelpPath = myParameterInfo.HelpFolderPath & "\AdminToolHelp.chm"

            ' Callers pass True only when the device's MarketArea equals "Japan".
            .IsJapan = blnZenkaku
        End With
    End Sub

    ''' <summary>
    ''' Builds one Hashtable per abbreviation in DeviceDataB02 and collects them in a new CRequest's
    ''' DeviceData, which is the only part returned.
    ''' </summary>
    Private Function MakeAbbrHash(ByVal oTargetDevice As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice) As DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter.CDeviceData
        Dim oResult As New DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.CRequest

        Dim CurAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr
        For Each CurAbbr In oTargetDevice.DeviceDataB02.Address.AbbrCollection

            ' A new table per entry is needed because Hashtable.Add throws on a duplicate key;
            ' each key is added exactly once per row.
            Dim oAbbrHash As New Hashtable

            ' Upper-casing makes the match case-insensitive, so "email" and "Email" both map to
            ' ESendMode.Email; a mode outside the nine listed ones falls to ESendMode.None. The
            ' send mode is stored under the FileFormat key.
            If CurAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "EMAIL" Then
                oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FileFormat, DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Email)
            ElseIf CurAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "FAX" Then
                oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FileFormat, DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Fax)
            ElseIf CurAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "IFAX" Then
                oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FileFormat, DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Ifax)
            ElseIf CurAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "SMB" Then
                oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FileFormat, DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Smb)
            ElseIf CurAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "FTP" Then
                oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FileFormat, DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Ftp)
            ElseIf CurAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "IPADDRESSFAX" Then
                oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FileFormat, DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ESendMode.IPFax)
            ElseIf CurAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "SIPFAX" Then
                oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FileFormat, DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Sip)
            ElseIf CurAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "BOX" Then
                oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FileFormat, DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Box)
            ElseIf CurAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "WEBDAV" Then
                oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FileFormat, DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ESendMode.WebDav)
            Else
                oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FileFormat, DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ESendMode.None)
            End If
            ' Every row receives the fields of every send mode, whatever its own mode, so all rows
            ' share the same key set.
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.RegisteredNumber, CurAbbr.AbbrNo)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.Name, CurAbbr.Name)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.MailAddress, CurAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxNumber, CurAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.IfaxAddress, CurAbbr.SendConfiguration.AddressInfo.IfaxMode.ToInfo)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FolderServerAddress, CurAbbr.SendConfiguration.AddressInfo.SmbMode.Host)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FolderPath, CurAbbr.SendConfiguration.AddressInfo.SmbMode.Folder)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FolderUsername, CurAbbr.SendConfiguration.AddressInfo.SmbMode.User)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FolderPassword, CurAbbr.SendConfiguration.AddressInfo.SmbMode.Password)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FtpServerName, CurAbbr.SendConfiguration.AddressInfo.FtpServerMode.Address)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FtpFilePath, CurAbbr.SendConfiguration.AddressInfo.FtpServerMode.Folder)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FtpLoginUser, CurAbbr.SendConfiguration.AddressInfo.FtpServerMode.User)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FtpPassword, CurAbbr.SendConfiguration.AddressInfo.FtpServerMode.Password)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.IpFaxAddress, CurAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.SipFaxNumber, CurAbbr.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDavUrlAddress, CurAbbr.SendConfiguration.AddressInfo.WebDavMode.Address)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDavFileFolder, CurAbbr.SendConfiguration.AddressInfo.WebDavMode.Folder)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDavUsername, CurAbbr.SendConfiguration.AddressInfo.WebDavMode.User)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDavPassword, CurAbbr.SendConfiguration.AddressInfo.WebDavMode.Password)
            ' The edit flag and search key are carried over so the row keeps the source entry's
            ' edit state and lookup key.
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.EditFlg, CurAbbr.EditFlag)
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.idxSearchKey, CurAbbr.SearchKey)
            ' The CAbbr object itself is stored, so whoever reads the row can reach the source
            ' abbreviation directly.
            oAbbrHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.oDeviceInfo, CurAbbr)

            oResult.ImportData.DeviceData.AbbrCollection.Add(oAbbrHash)
        Next

        ' Only the DeviceData part of the request is returned; the surrounding CRequest is a
        ' container.
        Return oResult.ImportData.DeviceData
    End Function

    ''' <summary>
    ''' Builds one Hashtable per track from DeviceDataB02, then sets the collection's track type
    ''' from the device's TrackMode.
    ''' </summary>
    Private Function MakeTrackHash(ByVal oTargetDevice As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice) As DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter.CDeviceData
        Dim oResult As New DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.CRequest

        Dim CurTrack As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfo
        For Each CurTrack In oTargetDevice.DeviceDataB02.Authentication.TrackCollection
            Dim oTrackHash As New Hashtable

            oTrackHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ETrackKey.TrackName, CurTrack.TrackSetting.TrackName)
            oTrackHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ETrackKey.Pass, CurTrack.TrackSetting.TrackPassword)
            oTrackHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ETrackKey.Comment, CurTrack.TrackSetting.TrackInfo)
            oTrackHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ETrackKey.EditFlg, CurTrack.EditFlag)
            ' The source CTrackInfo itself is kept in the row under the oDeviceInfo key.
            oTrackHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ETrackKey.oDeviceInfo, CurTrack)

            oResult.ImportData.DeviceData.TrackCollection.Add(oTrackHash)
        Next

        ' Only the four listed strings are mapped, and the comparison is exact; any other value
        ' leaves TrackType as the new CRequest set it.
        Select Case oTargetDevice.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType
            Case "None"
                oResult.ImportData.DeviceData.TrackType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ETrackType.None
            Case "OnWithUserAuthentication"
                oResult.ImportData.DeviceData.TrackType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ETrackType.OnWithUserAuthentication
            Case "AccountPassword"
                oResult.ImportData.DeviceData.TrackType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ETrackType.AccountPassword
            Case "Password"
                oResult.ImportData.DeviceData.TrackType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ETrackType.Password
        End Select

        Return oResult.ImportData.DeviceData
    End Function

    ''' <summary>
    ''' Builds one Hashtable per user from DeviceDataB02 and sets the collection's authentication
    ''' type; IsCard decides whether card data is included.
    ''' </summary>
    Private Function MakeUserHash(ByVal oTargetDevice As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, ByVal IsCard As Boolean) As DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter.CDeviceData
        Dim oResult As New DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.CRequest

        Dim CurUser As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo
        For Each CurUser In oTargetDevice.DeviceDataB02.Authentication.UserCollection
            Dim oUserHash As New Hashtable

            oUserHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.UserName, CurUser.AuthUserSetting.UserName)
            oUserHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Pass, CurUser.AuthUserSetting.Password)
            oUserHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Mail, CurUser.AuthUserSetting.Address)
            oUserHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.TrackName, CurUser.AuthUserSetting.TrackName)
            oUserHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.EditFlg, CurUser.EditFlag)
            ' The CUserInfo itself is stored under oDeviceInfo, as with abbreviations and tracks.
            oUserHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.oDeviceInfo, CurUser)
            ' With IsCard the row gets a CardNumber key holding AuthData; without it the row has
            ' no CardNumber key.
            If IsCard Then
                oUserHash.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.CardNumber, CurUser.UserAuthData.AuthData)
            Else
                ' This writes to the source user object, so a call with IsCard False also clears
                ' AuthData on the device's own user, not only in the row.
                CurUser.UserAuthData.AuthData = ""
            End If

            oResult.ImportData.DeviceData.UserCollection.Add(oUserHash)
        Next

        ' "Device" and "Server" map directly; every other value, including an empty string,
        ' becomes EAuthType.None.
        Select Case oTargetDevice.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType
            Case "Device"
                oResult.ImportData.DeviceData.AuthType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAuthType.Device
            Case "Server"
                oResult.ImportData.DeviceData.AuthType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAuthType.Server
            Case Else
                oResult.ImportData.DeviceData.AuthType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAuthType.None
        End Select

        Return oResult.ImportData.DeviceData
    End Function

End Class

End Namespace
