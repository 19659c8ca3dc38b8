' Loads address book entries, authentication users and track entries from an LDAP directory into a
' device's data. Each public load function fills the Request of a new LDAP import controller
' (common settings, an import limit, the item kind and item options), calls Execute, then turns
' the Hashtable rows in Result into device objects. Utility helpers merge those objects into the
' device's collections. The device passed in is changed in place. A message ID is returned: empty
' on success, a failed or cancel ID otherwise; a dialog or message box shown during a load can
' cancel it before any merge.
Imports DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports LdapLib = DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40


Namespace GUI.Main.Controls
    Partial Public Class CFileAccess
        ''' <summary>
        ''' FileパスはBINIフォルダまでのパス
        ''' </summary>
        ''' <param name="enmFileClass"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsLoadedBinFile( _
            ByVal enmFileClass As EFileClass _
        ) As Boolean

            ' Only EFileClass.Bin gives True; every other value, including any added to the enum
            ' later, falls to Case Else and gives False.
            Select Case enmFileClass
                Case EFileClass.Bin
                    Return True
                Case Else
                    Return False
            End Select

        End Function

        ''' <summary>
        ''' LDAPから電話帳読み込み
        ''' </summary>
        ''' <param name="intListStartRowCount"></param>
        ''' <param name="intListSelectRowCount"></param>
        ''' <param name="objDeviceInfo"></param>
        ''' <param name="intSelectRow"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function LoadAbbrFromLDAP( _
            ByVal intListStartRowCount As Integer, _
            ByVal intListSelectRowCount As Integer, _
            ByRef objDeviceInfo As CDevice, _
            ByVal intSelectRow As Integer _
        ) As String

            ' A new controller is made on each call, so no Request or Result state carries over
            ' from an earlier load.
            Dim objLdapClass As LdapLib.CLDAPImportController = New LdapLib.CLDAPImportController
            Dim strMsgID As String = ""
            Dim intInsertStartRowCount As Integer       '挿入開始行数
            Dim intImportCount As Integer               'インポート件数
            ' Set when any converted entry has send mode "Fax"; together with the SIP fax check
            ' below it decides whether the fax option dialog is shown.
            Dim blnFaxFlag As Boolean = False
            Dim objAbbrInfo As CAbbr

            With objLdapClass
                '--------------------------------------------------
                'リクエスト情報作成
                '--------------------------------------------------
                With .Request

                    '処理情報設定
                    setCommonSetting(.CommonSetting, CType(objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan", Boolean))

                    ' ListSelect_ListLimit passes the caller's start row and selected row count to
                    ' the library; the Result later reports whether rows go to the top or to the
                    ' selected row.
                    With .ImportLimitSetting
                        .Limit = LdapLib.Constant.Fixed.ELimit.ListSelect_ListLimit
                        .ListStartRowCount = intListStartRowCount
                        .ListSelectRowCount = intListSelectRowCount
                    End With

                    ' Chooses address book entries as the item kind, which makes the library fill
                    ' Result.DeviceData.AbbrCollection.
                    .ImportItem = LdapLib.Constant.Fixed.EImportItem.Abbr

                    With .AbbrRequestItems.SendModeOptions
                        ' Each flag reports whether the device supports that send mode. The Fax
                        ' check is given an empty string as its second argument.
                        .Email = Me.myParameterInfo.IsSupportEmail(objDeviceInfo)
                        .IFax = Me.myParameterInfo.IsSupportIfax(objDeviceInfo)
                        .Fax = Me.myParameterInfo.IsSupportFax(objDeviceInfo, "")
                    End With

                    ' AutoChange is turned off for address book requests.
                    .AbbrRequestItems.AutoChange = False

                End With

                '実行
                .Execute()

                'レスポンス情報取得
                Select Case .Result.Status
                    Case LdapLib.Constant.Fixed.EStatus.Normal
                        Select Case .Result.LimitListSelect
                            ' Top inserts from row 0 and Select_ inserts at intSelectRow. Any
                            ' other value leaves the Integer at its default of 0, so it behaves
                            ' like Top.
                            Case LdapLib.Constant.Fixed.ELimitListSelect.Top
                                intInsertStartRowCount = 0
                            Case LdapLib.Constant.Fixed.ELimitListSelect.Select_
                                intInsertStartRowCount = intSelectRow
                        End Select

                        ' Collects only the converted entries. If the result has no rows, it stays
                        ' empty but is still passed to AddressAbbr, and the returned count alone
                        ' decides the message.
                        Dim colAbbrCollection As New CAbbrCollection
                        Dim blnIsSearchKeyImport As Boolean = False
                        If .Result.DeviceData.AbbrCollection.Count > 0 Then

                            '電話帳ユーザーに変換
                            For Each objAbbr As Hashtable In .Result.DeviceData.AbbrCollection
                                ' Each row is a Hashtable keyed by EAbbrKey values. A key missing
                                ' from a row reads as Nothing rather than throwing.
                                objAbbrInfo = New CAbbr
                                objAbbrInfo.Name = objAbbr(LdapLib.Constant.Fixed.EAbbrKey.Name)
                                objAbbrInfo.SendConfiguration.AddressInfo.SendMode = objAbbr(LdapLib.Constant.Fixed.EAbbrKey.SendMode)
                                objAbbrInfo.SearchKey = objAbbr(LdapLib.Constant.Fixed.EAbbrKey.SearchKey)
                                ' Only the exact strings "Email", "Fax" and "Ifax" lead to an Add.
                                ' A row with any other send mode is built but dropped.
                                Select Case objAbbrInfo.SendConfiguration.AddressInfo.SendMode
                                    Case "Email"
                                        objAbbrInfo.SendConfiguration.AddressInfo.EmailMode.ToInfo = objAbbr(LdapLib.Constant.Fixed.EAbbrKey.EmailMode)
                                        objAbbrInfo.SendConfiguration.AddressInfo.SmimeSetting.CertData = objAbbr(LdapLib.Constant.Fixed.EAbbrKey.CertData)
                                        ' Without certificate data the S/MIME fields are left as
                                        ' the new CAbbr has them. With data, the size decides
                                        ' whether the certificate is kept.
                                        If Not objAbbrInfo.SendConfiguration.AddressInfo.SmimeSetting.CertData Is Nothing Then
                                            objAbbrInfo.SendConfiguration.AddressInfo.SmimeSetting.CertSize = objAbbr(LdapLib.Constant.Fixed.EAbbrKey.CertSize)
                                            ' AndAlso keeps CType from running on non-numeric
                                            ' text, which would throw. For example, a size of
                                            ' "abc", or a number above SMIME_MAX_SIZE, goes to the
                                            ' NG branch.
                                            If IsNumeric(objAbbrInfo.SendConfiguration.AddressInfo.SmimeSetting.CertSize) AndAlso CType(objAbbrInfo.SendConfiguration.AddressInfo.SmimeSetting.CertSize, Double) <= SMIME_MAX_SIZE Then
                                                'OK
                                                objAbbrInfo.SendConfiguration.AddressInfo.SmimeSetting.AddressType = objAbbr(LdapLib.Constant.Fixed.EAbbrKey.AddressType)
                                                ' Marks the entry as carrying a usable certificate.
                                                ' The address type is copied only in this accepted
                                                ' case.
                                                objAbbrInfo.SendConfiguration.AddressInfo.SmimeData = "Exist"
                                            Else
                                                'NG
                                                objAbbrInfo.SendConfiguration.AddressInfo.SmimeSetting.CertData = Nothing
                                                ' A rejected certificate is cleared and its size
                                                ' reset to "0". This keeps the entry from holding a
                                                ' size that no longer matches any data.
                                                objAbbrInfo.SendConfiguration.AddressInfo.SmimeSetting.CertSize = "0"
                                                objAbbrInfo.SendConfiguration.AddressInfo.SmimeData = "NoExist"
                                            End If
                                        End If
                                        colAbbrCollection.Add(objAbbrInfo)
                                    Case "Fax"
                                        ' The flag is set even if fax entries turn out to matter
                                        ' only for SIP fax devices; the check below combines both
                                        ' conditions.
                                        blnFaxFlag = True
                                        objAbbrInfo.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = objAbbr(LdapLib.Constant.Fixed.EAbbrKey.FaxNumber)
                                        colAbbrCollection.Add(objAbbrInfo)
                                    Case "Ifax"
                                        objAbbrInfo.SendConfiguration.AddressInfo.IfaxMode.ToInfo = objAbbr(LdapLib.Constant.Fixed.EAbbrKey.IfaxMode)
                                        colAbbrCollection.Add(objAbbrInfo)
                                End Select
                            Next

                        End If

                        '番号宛先判定
                        If objDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.IsFaxTypeSipFax Then
                            ' The dialog appears only when the device fax type is SIP fax and at
                            ' least one imported row was a fax entry. Otherwise, entries keep the
                            ' send mode read from LDAP.
                            If blnFaxFlag = True Then
                                Dim frmFaxOptionSetting As FFaxOptionSetting
                                Dim enmDeviceType As CEnumDefine.TargetModelType
                                Dim enmSendModeType As CEnumDefine.SendModeType
                                frmFaxOptionSetting = New FFaxOptionSetting(myParameterInfo)
                                Try
                                ' The dialog is modal to myParentForm. On OK, its chosen send mode
                                ' and device type are read before it is disposed.
                                If frmFaxOptionSetting.ShowDialog(Me.myParentForm) = Windows.Forms.DialogResult.OK Then
                                    enmSendModeType = frmFaxOptionSetting.SendMode
                                    enmDeviceType = frmFaxOptionSetting.DeviceType
                                    '電話帳のインポート設定がスキャン to FAXの場合、対象の電話帳のSend Modeを変更する。
                                    If enmSendModeType = CEnumDefine.SendModeType.SendToScanToFax Then
                                        ' Entries are converted only for SendToScanToFax. Any
                                        ' other OK choice leaves the collection as read.
                                        Utility.CAbbr.ConvertSendMode(colAbbrCollection, enmSendModeType, enmDeviceType)
                                    End If
                                Else
                                    '処理をキャンセルする
                                    Return "Message_CancelDataLoad"
                                End If
                                Finally
                                    ' Finally runs on the cancel Return as well, so the dialog is
                                    ' disposed on every path out of the Try.
                                    frmFaxOptionSetting.Dispose()
                                End Try
                            End If
                        End If

                        '電話帳設定
                        intImportCount = Utility.CAbbr.AddressAbbr( _
                            colAbbrCollection, _
                            objDeviceInfo.DeviceData.Address.AbbrCollection, _
                            intInsertStartRowCount, _
                            Me.myParameterInfo.IsSupportPrefixSuffix(objDeviceInfo) _
                        )

                        ' A Normal status can still report failure. For example, if every row had
                        ' an unsupported send mode, nothing is merged and the count decides the
                        ' message.
                        If intImportCount > 0 Then
                            strMsgID = ""
                        Else
                            strMsgID = "Message_FailedDataLoad"
                        End If

                    ' Failed and Cancel map straight to message IDs. Any other status keeps the
                    ' empty ID set at the start.
                    Case LdapLib.Constant.Fixed.EStatus.Failed
                        strMsgID = "Message_FailedDataLoad"
                    Case LdapLib.Constant.Fixed.EStatus.Cancel
                        strMsgID = "Message_CancelDataLoad"
                End Select
            End With

            ' An empty string means success. Callers turn a non-empty ID into a resource message.
            Return strMsgID

        End Function

        ''' <summary>
        ''' LDAPからユーザー認証読み込み
        ''' </summary>
        ''' <param name="objDeviceInfo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function LoadUserFromLDAP( _
            ByRef objDeviceInfo As CDevice _
        ) As String
            ' A fresh controller per call, as in the address book load.
            Dim objLdapClass As LdapLib.CLDAPImportController = New LdapLib.CLDAPImportController
            Dim strMsgID As String = ""
            Dim intImportCount As Integer               'インポート件数

            With objLdapClass

                '--------------------------------------------------
                'リクエスト情報作成
                '--------------------------------------------------
                With .Request

                    '処理情報設定
                    setCommonSetting(.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")

                    'インポート情報設定
                    With .ImportLimitSetting
                        ' Range mode caps the request at the number of empty user slots that
                        ' GetEmptyCount reports for the device's authentication data.
                        .Limit = LdapLib.Constant.Fixed.ELimit.Range
                        .LimitMaxRowCount = Utility.CUser.GetEmptyCount(objDeviceInfo.DeviceData.Authentication)
                    End With


                    ' Chooses users as the item kind, so results arrive in
                    ' Result.DeviceData.UserCollection.
                    .ImportItem = LdapLib.Constant.Fixed.EImportItem.User

                    With .UserRequestItems
                        ' Server-type authentication also controls, after Execute, whether a
                        ' server is chosen and written into each user.
                        .AuthTypeServer = Me.myParameterInfo.IsAuthTypeServer(objDeviceInfo)
                        .TrackOnWith = Me.myParameterInfo.IsTrackOnWith(objDeviceInfo)
                        ' KeyList receives the name of each existing user that has a non-empty
                        ' name and is not marked deleted. The two tests use And, so both are
                        ' evaluated for every user.
                        For Each objUserInfo As CUserInfo In objDeviceInfo.DeviceData.Authentication.UserCollection
                            If objUserInfo.AuthUserSetting.UserName <> "" And objUserInfo.IsDeleted = False Then
                                .KeyList.Add(objUserInfo.AuthUserSetting.UserName)
                            End If
                        Next
                    End With

                End With

                '実行
                .Execute()

                'レスポンス情報取得
                Select Case .Result.Status
                    Case LdapLib.Constant.Fixed.EStatus.Normal
                        ' Address of the directory server the library used. It is resolved below
                        ' to match a registered authentication server.
                        Dim strServerAddress As String = .Result.ServerAddress
                        Dim strServerName As String = ""
                        Dim blnMatchServer As Boolean = False
                        ' Counts registered servers (IsEntry). After the loop, strServerName holds
                        ' the name of the last registered one. For example, entries 0 and 2
                        ' registered gives flg 2 and entry 2's name.
                        Dim flg As Integer = 0


                        ' With no server-type authentication the selection step is skipped
                        ' entirely, and users get no server name.
                        If Me.myParameterInfo.IsAuthTypeServer(objDeviceInfo) = True Then

                            Dim server As Integer
                            For server = 0 To objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Count - 1
                                If objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList(server).IsEntry Then

                                    strServerName = objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList(server).ServerName
                                    flg += 1
                                End If
                            Next

                            ' More than one registered server calls for a choice by the user.
                            ' Exactly one calls for a match check; zero skips both, and
                            ' blnMatchServer stays False.
                            If flg > 1 Then
                                Dim frmAuthServerSelect As FAuthServerSelect

                                frmAuthServerSelect = New FAuthServerSelect(myParameterInfo)
                                Try
                                    'Ping成功のサーバに設定されている場合
                                    Dim ips As Net.IPAddress() = Net.Dns.GetHostAddresses(strServerAddress)
                                    frmAuthServerSelect.TargerIp = ips(0)
                                    frmAuthServerSelect.AuthServerList = objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList

                                    Dim DefaultServer As String = objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.DefaultServer
                                    ' A DefaultServer that is not an integer makes TryParse write
                                    ' 0 to DefaultIndex.
                                    Integer.TryParse(DefaultServer, frmAuthServerSelect.DefaultIndex)
                                    ' OK replaces the last registered name with the server the
                                    ' user picked and marks it as matched. Any other result
                                    ' returns the cancel ID before users are converted.
                                    If frmAuthServerSelect.ShowDialog = Windows.Forms.DialogResult.OK Then
                                        blnMatchServer = True
                                        strServerName = frmAuthServerSelect.SelectedAuthServerName
                                    Else
                                        '処理をキャンセルする
                                        strMsgID = "Message_CancelDataLoad"
                                        Return strMsgID
                                    End If
                                Catch ex As System.Exception
                                    '処理をキャンセルする
                                    strMsgID = "Message_CancelDataLoad"
                                    Return strMsgID
                                Finally
                                    ' Runs on both early Returns and on the Catch path, so the
                                    ' dialog is always disposed.
                                    frmAuthServerSelect.Dispose()
                                    frmAuthServerSelect = Nothing
                                End Try

                            ElseIf flg = 1 Then

                                ' IsRegistedServer gets the first resolved address, the server
                                ' list and strServerName. A resolve or lookup exception counts as
                                ' no match instead of stopping the load.
                                Try
                                    Dim ips As Net.IPAddress() = Net.Dns.GetHostAddresses(strServerAddress)
                                    blnMatchServer = IsRegistedServer(ips(0), objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList, strServerName)
                                Catch ex As System.Exception
                                    blnMatchServer = False
                                End Try

                                If blnMatchServer = False Then
                                    ' On a mismatch, the user may go on with the single registered
                                    ' server's name by pressing OK; Cancel returns the cancel ID
                                    ' with nothing merged.
                                    If MsgBox(Library.CResource.GetResource("Message_Warning_DifAuthServer", "", ""), MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, Me.myParameterInfo.MessageBoxTitle) = MsgBoxResult.Ok Then
                                        blnMatchServer = True
                                    Else
                                        strMsgID = "Message_CancelDataLoad"
                                        Return strMsgID
                                    End If
                                End If


                            End If


                        End If

                        ' Holds converted users. It stays empty when the directory returned none,
                        ' and the merge then decides the result.
                        Dim colDeviceUser As New CUserInfoCollection

                        '機器内ユーザーに変換
                        If .Result.DeviceData.UserCollection.Count > 0 Then

                            For Each objUser As Hashtable In .Result.DeviceData.UserCollection
                                Dim objDeviceUser As New CUserInfo
                                ' Each row is a Hashtable keyed by EUserKey. A missing key gives
                                ' Nothing for that field.
                                objDeviceUser.AuthUserSetting.UserName = objUser(LdapLib.Constant.Fixed.EUserKey.UserName)
                                objDeviceUser.AuthUserSetting.Password = objUser(LdapLib.Constant.Fixed.EUserKey.Password)
                                objDeviceUser.AuthUserSetting.Address = objUser(LdapLib.Constant.Fixed.EUserKey.Email)
                                objDeviceUser.AuthUserSetting.TrackName = objUser(LdapLib.Constant.Fixed.EUserKey.TrackName)
                                If Me.myParameterInfo.IsAuthTypeServer(objDeviceInfo) = True Then

                                    ' The server name is written only when a server was matched,
                                    ' picked or confirmed. With zero registered servers,
                                    ' blnMatchServer is False and users keep their default.
                                    If blnMatchServer Then
                                        objDeviceUser.AuthUserSetting.ServerName = strServerName
                                    End If

                                End If
                                colDeviceUser.Add(objDeviceUser)
                            Next

                        End If

                        ' The converted list goes through CTemplateAccess.SelectUser with the
                        ' device and parameters before it is merged.
                        CTemplateAccess.SelectUser(colDeviceUser, objDeviceInfo, myParameterInfo)

                        'ユーザー認証データ設定
                        intImportCount = Utility.CUser.AuthUser(colDeviceUser, objDeviceInfo.DeviceData.Authentication.UserCollection, False, objDeviceInfo)

                        'インポートデータ共通整合性処理
                        Utility.CUser.ImportDataValidator( _
                            objDeviceInfo.DeviceData.Authentication.UserCollection, _
                            objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                            objDeviceInfo.DeviceData.Authentication.AuthSetting, _
                            objDeviceInfo.DeviceData.Authentication.TrackCollection, _
                            Utility.CUser.IsVisibleTrackSetting(objDeviceInfo), _
                            objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting _
                        )

                        ' ImportDataValidator has already run on the device collection whatever
                        ' the count. The message depends only on how many users AuthUser reported.
                        If intImportCount > 0 Then
                            strMsgID = ""
                        Else
                            strMsgID = "Message_FailedDataLoad"
                        End If

                    ' Same status-to-message mapping as the address book load. An unlisted status
                    ' leaves the ID empty.
                    Case LdapLib.Constant.Fixed.EStatus.Failed
                        strMsgID = "Message_FailedDataLoad"
                    Case LdapLib.Constant.Fixed.EStatus.Cancel
                        strMsgID = "Message_CancelDataLoad"
                End Select

            End With

            ' An empty string means success.
            Return strMsgID

        End Function

        ''' <summary>
        ''' LDAPからトラック情報読み込み
        ''' </summary>
        ''' <param name="objDeviceInfo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function LoadTrackFromLDAP( _
            ByRef objDeviceInfo As CDevice _
        ) As String
            ' A fresh controller per call, as in the other loads.
            Dim objLdapClass As LdapLib.CLDAPImportController = New LdapLib.CLDAPImportController
            Dim strMsgID As String = ""
            Dim intImportCount As Integer               'インポート件数

            With objLdapClass

                '--------------------------------------------------
                'リクエスト情報作成
                '--------------------------------------------------
                With .Request

                    '処理情報設定
                    setCommonSetting(.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")

                    'インポート情報設定
                    With .ImportLimitSetting
                        ' Range mode caps the request at the number of empty track slots that
                        ' GetEmptyCount reports for the device's authentication data.
                        .Limit = LdapLib.Constant.Fixed.ELimit.Range
                        .LimitMaxRowCount = Utility.CTrack.GetEmptyCount(objDeviceInfo.DeviceData.Authentication)
                    End With


                    ' Chooses tracks as the item kind, so results arrive in
                    ' Result.DeviceData.TrackCollection.
                    .ImportItem = LdapLib.Constant.Fixed.EImportItem.Track

                    With .TrackRequestItems

                        ' Passes the device's track-type-password setting to the library.
                        .TrackTypePassword = Me.myParameterInfo.IsTrackTypePassword(objDeviceInfo)

                        For Each objTrackInfo As CTrackInfo In objDeviceInfo.DeviceData.Authentication.TrackCollection
                            ' KeyList receives each track name that is non-empty and whose
                            ' EditFlag is not Delete. And evaluates both tests.
                            If objTrackInfo.TrackSetting.TrackName <> "" And objTrackInfo.EditFlag <> CEnumDefine.EEditFlag.Delete Then
                                .KeyList.Add(objTrackInfo.TrackSetting.TrackName)
                            End If
                        Next
                    End With

                End With

                '実行
                .Execute()

                'レスポンス情報取得
                Select Case .Result.Status
                    Case LdapLib.Constant.Fixed.EStatus.Normal

                        ' Holds converted tracks. It stays empty when the directory returned none.
                        Dim colTack As New CTrackInfoCollection

                        '機器内ユーザーに変換
                        If .Result.DeviceData.TrackCollection.Count > 0 Then

                            For Each objTrack As Hashtable In .Result.DeviceData.TrackCollection
                                Dim objDeviceTrack As New CTrackInfo
                                ' Each row is a Hashtable keyed by ETrackKey. Name, password and
                                ' info field are copied, and a missing key gives Nothing.
                                objDeviceTrack.TrackSetting.TrackName = objTrack(LdapLib.Constant.Fixed.ETrackKey.TrackName)
                                objDeviceTrack.TrackSetting.TrackPassword = objTrack(LdapLib.Constant.Fixed.ETrackKey.Password)
                                objDeviceTrack.TrackSetting.TrackInfo = objTrack(LdapLib.Constant.Fixed.ETrackKey.InfoField)
                                colTack.Add(objDeviceTrack)
                            Next

                        End If

                        ' The converted tracks go through CTemplateAccess.SelectTrack with the
                        ' device and parameters before AuthTrack merges them.
                        CTemplateAccess.SelectTrack(colTack, objDeviceInfo, myParameterInfo)

                        'トラック認証データ設定
                        intImportCount = Utility.CTrack.AuthTrack(colTack, objDeviceInfo.DeviceData.Authentication.TrackCollection, False)

                        'インポートデータ共通整合性処理
                        Utility.CTrack.ImportDataValidator( _
                            objDeviceInfo.DeviceData.Authentication.AuthSetting, _
                            objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                            objDeviceInfo.DeviceData.Authentication.TrackCollection _
                        )

                        ' ImportDataValidator has already run on the track collection whatever the
                        ' count. A zero count from AuthTrack reports failure.
                        If intImportCount > 0 Then
                            strMsgID = ""
                        Else
                            strMsgID = "Message_FailedDataLoad"
                        End If

                    ' Same status mapping as the other loads. An unlisted status leaves the ID
                    ' empty.
                    Case LdapLib.Constant.Fixed.EStatus.Failed
                        strMsgID = "Message_FailedDataLoad"
                    Case LdapLib.Constant.Fixed.EStatus.Cancel
                        strMsgID = "Message_CancelDataLoad"
                End Select

            End With

            ' An empty string means success.
            Return strMsgID

        End Function

    End Class
End Namespace
