' Shared helpers for a device's user-authentication list. They validate user entries one at a time
' or across a whole collection, count entered, error and free slots, and build list-view columns
' and combo-box item lists. They also filter clipboard users before a paste and fold
' reference-group settings into a single reference level. Validator is the core check:
' ImportDataValidator and both AllValidator overloads walk a collection and pass each entry's
' position, so the entry is left out of its own duplicate search. Results come back through each
' entry's EditFlag, the ByRef error resource key and the shared
' Define.Validater.ErrorItem_AUTH_USER_SETTING, so callers must read those right after a call. In
' the collection-level passes, InitLimitValue runs before each Validator call it precedes, so
' switched-off limits already hold "0" when validated.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common


Namespace Utility
    ''' <summary>
    ''' Every member is Shared and the class keeps no instance state. The only shared mutable state
    ''' it touches is in Validater and Define.Validater, and both are read or written during
    ''' validation.
    ''' </summary>
    Public Class CUser

        ''' <summary>
        ''' Sub-item indices for the user list view. CreateListColumns creates one column per value
        ''' it adds, keyed by that value, so renumbering a constant changes which column a key
        ''' identifies.
        ''' </summary>
        Public Const SUBITEM_EDIT_MODE As Integer = 0
        Public Const SUBITEM_NAME As Integer = 1
        Public Const SUBITEM_ADDRESS As Integer = 2
        Public Const SUBITEM_PRINT_ENABLED As Integer = 3

        ''' <summary>
        ''' These per-function permission columns are added by CreateListColumns centred, 90 wide
        ''' and with False as the last constructor argument. The summary columns 0 to 3 are added
        ''' left-aligned with True.
        ''' </summary>
        Public Const SUBITEM_ENABLED_COLOR_PRINT As Integer = 4
        Public Const SUBITEM_ENABLED_BW_PRINT As Integer = 5
        Public Const SUBITEM_ENABLED_COPY As Integer = 6
        Public Const SUBITEM_ENABLED_SCAN As Integer = 7
        Public Const SUBITEM_ENABLED_FAX As Integer = 8
        Public Const SUBITEM_ENABLED_BOX As Integer = 9
        Public Const SUBITEM_ENABLED_PRINT As Integer = 10
        Public Const SUBITEM_ENABLED_PRINT_SEND As Integer = 11
        Public Const SUBITEM_ENABLED_BW_SEND As Integer = 12
        Public Const SUBITEM_TOTAL_LIMIT As Integer = 13
        Public Const SUBITEM_COLOR_LIMIT_MANAGE As Integer = 14
        Public Const SUBITEM_BW_LIMIT_MANAGE As Integer = 15
        Public Const SUBITEM_BOX_LIMIT_MANAGE As Integer = 16
        Public Const SUBITEM_SCANTOUSB_LIMIT_MANAGE As Integer = 17
        Public Const SUBITEM_ADDRESSMANUALINPUT_MANAGE As Integer = 18
        Public Const SUBITEM_ENABLE_AUTHDEVICE As Integer = 19
        Public Const SUBITEM_MOBILE_PRINT As Integer = 20
        Public Const SUBITEM_ENABLE_WEBBROWSER As Integer = 21
        Public Const SUBITEM_ENABLE_USBTOBOX As Integer = 22

        ''' <summary>
        ''' ユーザー情報妥当性検証
        ''' </summary>
        ''' <param name="objUserInfo">ユーザオブジェクト</param>
        ''' <param name="objSecurity">機密性セキュリティーオブジェクト</param>
        ''' <param name="objAuthSetting">連携セキュリティーオブジェクト</param>
        ''' <param name="intListIndex">View上の表示インデックス</param>
        ''' <param name="objUserCollection">ユーザ情報コレクション</param>
        ''' <param name="objTrackCollection">トラック情報コレクション</param>
        ''' <param name="blnDoTrackSetting">Track設定妥当性検証フラグ</param>
        ''' <param name="strErrorResource"></param>
        ''' <returns>アカウント検証結果項目(False:検証NG/True:検証OK)</returns>
        ''' <remarks></remarks>
        Public Shared Function Validator( _
        ByRef objUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo, _
        ByVal objSecurity As DataObjectV511s.Device.AdminSetting.Permanent.CSecurity, _
        ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting, _
        ByVal intListIndex As Integer, _
        ByVal objUserCollection As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
        ByVal objTrackCollection As DataObjectV511s.Device.UserAuth.CTrackInfoCollection, _
        ByVal blnDoTrackSetting As Boolean, _
        ByRef strErrorResource As String, _
        ByVal objDeviceInfo As DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting) As Boolean

            Dim intMyLoopCount As Integer
            Dim intHitCount As Integer
            Dim intMyCardIndex As Integer

            Dim bt As Byte
            Dim strBuf As String
            Dim intMy2LoopCount As Integer

            ' The key is cleared first, so a True result always leaves it empty. Every False path
            ' below sets it to a resource key.
            strErrorResource = ""
            ' Field-level rules come from Validater.Execute. Its ErrorStatus and
            ' ErrorFormatPatternValue describe only the most recent Execute call, so they are
            ' turned into the resource text immediately, before any other check runs.
            If Validater.Execute(objUserInfo.AuthUserSetting) = False Then
                objUserInfo.EditFlag = CEnumDefine.EEditFlag.ERROR
                strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
                Return False
            End If

            '機密性検証
            If objAuthSetting.AuthMode.IsAuthTypeServer() = False Then
                ' Password rules are applied only when authentication is not server-based. For
                ' server authentication the stored password is not examined here at all.
                If SecurityValidator(objUserInfo, objSecurity) = False Then
                    ' Marks the password field as the failing item in the shared error item, so
                    ' the editor can point at it. The resource key here is a fixed name rather
                    ' than one derived from Validater.
                    Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.Password
                    objUserInfo.EditFlag = CEnumDefine.EEditFlag.ERROR
                    strErrorResource = "Error_PasswordAgreement"

                    Return False
                End If
            End If

            '連携オブジェクトの設定に依存します
            If blnDoTrackSetting = True Then
                ' Runs only when the caller asks for track validation. An empty TrackName means no
                ' track and always passes. A non-empty name passes only if some entry in
                ' objTrackCollection has exactly the same TrackName; otherwise the entry becomes
                ' ERROR with ValidateError_TrackNameNoEntry.
                With objUserInfo.AuthUserSetting
                    'Track名がNoneでなかったら
                    If .TrackName <> "" Then
                        Dim blnExistsTrack As Boolean = False
                        '存在する名称かチェックする
                        For Each objTrackInfo As DataObjectV511s.Device.UserAuth.CTrackInfo In objTrackCollection
                            If .TrackName = objTrackInfo.TrackSetting.TrackName Then
                                blnExistsTrack = True
                                Exit For
                            End If
                        Next
                        '存在しない名称が選択された場合
                        If blnExistsTrack = False Then
                            objUserInfo.EditFlag = CEnumDefine.EEditFlag.ERROR
                            strErrorResource = "ValidateError_TrackNameNoEntry"
                            Return False
                        End If
                    End If
                End With
            End If

            'ユーザー名検証
            Dim UserName(objUserCollection.Count - 1) As String
            Dim IcCard(objUserCollection.Count - 1) As String
            ' Both arrays are as long as the whole collection. A slot receives the name and card
            ' data only for entries that are not deleted, not at intListIndex, have a non-empty
            ' name and have an empty server name; every other slot stays Nothing. Passing the
            ' entry's own index stops it matching itself, while -1 or an index past the end
            ' excludes nothing.
            For intMyLoopCount = 0 To objUserCollection.Count - 1

                '自分自身は除く。(インデックスが移行する前)
                If Not objUserCollection.Item(intMyLoopCount).IsDeleted AndAlso _
                    intListIndex <> intMyLoopCount Then

                    'データコレクションに格納されているユーザー名を検索
                    If Not "" = objUserCollection.Item(intMyLoopCount).AuthUserSetting.UserName AndAlso _
                        objUserCollection.Item(intMyLoopCount).AuthUserSetting.ServerName.Equals("") Then
                        UserName(intMyLoopCount) = objUserCollection.Item(intMyLoopCount).AuthUserSetting.UserName
                        IcCard(intMyLoopCount) = objUserCollection.Item(intMyLoopCount).UserAuthData.AuthData
                    End If

                End If

            Next

            ' BinarySearch needs a sorted array. Nothing slots sort ahead of every string, so they
            ' never match a real name. Example: other users "amy" and "bob" plus one skipped slot
            ' sort to Nothing, "amy", "bob"; validating "bob" then returns index 2, which is not
            ' negative, so the entry is marked DUPLICATE.
            Array.Sort(UserName)

            'サーバーとの連動時はチェックを行わない
            If objUserInfo.AuthUserSetting.ServerName.Equals("") Then
                ' Only a local user (empty ServerName) is checked, and only against the other
                ' local users collected above, so a user linked to a server never conflicts on
                ' name here.
                intHitCount = Array.BinarySearch(UserName, objUserInfo.AuthUserSetting.UserName)
                If Not intHitCount < 0 Then
                    ' DUPLICATE is used instead of ERROR, so the flag itself tells a name clash
                    ' apart from a field error.
                    objUserInfo.EditFlag = CEnumDefine.EEditFlag.DUPLICATE
                    strErrorResource = "ValidateError_UserNameDuplicated"
                    Return False
                End If
            End If
            '一致するユーザー名が存在しなかった場合
            'は、ユーザー情報データはコレクションに追加する。

            With objDeviceInfo
                ' Card checks run only when the device authenticates by card and this user has
                ' card data. An empty AuthData skips the format, hex and duplicate checks
                ' entirely. Failures in this block set the shared error item and the resource key
                ' but leave EditFlag as it was.
                If .DeviceAuthMethod = "CardAuth" AndAlso objUserInfo.UserAuthData.AuthData.Length > 0 Then
                    ' The expected length in characters depends on the device's card type. It is
                    ' 32 for HID, LEGIC PID, MIFARE PID and HID iClass, 544 for the FCF kinds and
                    ' SSFC, 16 for Felica and 8 otherwise. The tests run in this order and the
                    ' first true one decides, so a setting reporting more than one type is judged
                    ' by the earliest.
                    If .CardAuthSetting.IsHid Then
                        If objUserInfo.UserAuthData.AuthData.Length <> 32 Then
                            Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                            strErrorResource = "ValidateError_Format"
                            Return False
                        End If
                    ' The two FCF kinds share one branch, and SSFC has its own branch below with
                    ' the same 544-character rule.
                    ElseIf .CardAuthSetting.IsFcfCampus OrElse .CardAuthSetting.IsFcfGeneral Then
                        If objUserInfo.UserAuthData.AuthData.Length <> 544 Then
                            Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                            strErrorResource = "ValidateError_Format"
                            Return False
                        End If
                    ElseIf .CardAuthSetting.IsSsfc Then
                        If objUserInfo.UserAuthData.AuthData.Length <> 544 Then
                            Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                            strErrorResource = "ValidateError_Format"
                            Return False
                        End If
                    ElseIf .CardAuthSetting.IsLegicPid Then
                        If objUserInfo.UserAuthData.AuthData.Length <> 32 Then
                            Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                            strErrorResource = "ValidateError_Format"
                            Return False
                        End If
                    ElseIf .CardAuthSetting.IsMifarePid Then
                        If objUserInfo.UserAuthData.AuthData.Length <> 32 Then
                            Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                            strErrorResource = "ValidateError_Format"
                            Return False
                        End If
                    ElseIf .CardAuthSetting.IsHidIClass Then
                        If objUserInfo.UserAuthData.AuthData.Length <> 32 Then
                            Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                            strErrorResource = "ValidateError_Format"
                            Return False
                        End If
                    ' Felica is recognised by the CardType text rather than by an Is* property
                    ' like the kinds above.
                    ElseIf .CardAuthSetting.CardType = "Felica" Then
                        If objUserInfo.UserAuthData.AuthData.Length <> 16 Then
                            Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                            strErrorResource = "ValidateError_Format"
                            Return False
                        End If
                    Else
                        ' Any card type not matched above must be exactly 8 characters. For
                        ' example, a 10-character value is rejected with ValidateError_Format.
                        If objUserInfo.UserAuthData.AuthData.Length <> 8 Then
                            Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                            strErrorResource = "ValidateError_Format"
                            Return False
                        End If
                    End If
                    If objUserInfo.UserAuthData.AuthData.Length > 0 Then
                        ' Characters are consumed in pairs, one pair per byte, so an odd length is
                        ' rejected before the pair loop runs.
                        If (objUserInfo.UserAuthData.AuthData.Length Mod 2) <> 0 Then
                            Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                            strErrorResource = "ValidateError_HexFormat"
                            Return False
                        End If
                        strBuf = objUserInfo.UserAuthData.AuthData
                        ' Each pair of characters must parse as a hexadecimal byte. Example:
                        ' "0A1F" gives the pairs "0A" and "1F" and passes, while "0G1F" fails on
                        ' its first pair with ValidateError_HexFormat.
                        For intMy2LoopCount = 0 To (strBuf.Length \ 2) - 1
                            If Byte.TryParse(strBuf.Substring(intMy2LoopCount * 2, 1) & _
                                             strBuf.Substring(intMy2LoopCount * 2 + 1, 1), _
                                             Globalization.NumberStyles.HexNumber, Nothing, bt) = False Then
                                Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                                strErrorResource = "ValidateError_HexFormat"
                                Return False
                            End If

                        Next
                    End If

                    ' The card array was filled by the same loop as the names, so only local,
                    ' non-deleted, named users other than this one take part. Only the AuthData
                    ' text is compared here, not the card type.
                    Array.Sort(IcCard)

                    intMyCardIndex = Array.BinarySearch(IcCard, objUserInfo.UserAuthData.AuthData)
                    ' A non-negative index means another such user already holds identical card
                    ' data, which is reported with Message_IcCard_Repeat_Error.
                    If Not intMyCardIndex < 0 Then
                        Define.Validater.ErrorItem_AUTH_USER_SETTING = Define.Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error
                        strErrorResource = "Message_IcCard_Repeat_Error"
                        Return False
                    End If
                End If
            End With

            ' Every enabled check passed. EditFlag is not changed on success, so the caller
            ' decides the final flag of a valid entry.
            Return True

        End Function

        ''' <summary>
        ''' 認証管理リストでトラック設定の編集を行うか
        ''' </summary>
        ''' <param name="objDeviceInfo">デバイス情報</param>
        ''' <returns>True:編集画面を行う</returns>
        ''' <remarks></remarks>
        Public Shared Function IsVisibleTrackSetting(ByVal objDeviceInfo As DataObjectV511s.CDevice) As Boolean

            ' True only when tracking is combined with authentication and a track collection
            ' exists. Callers that then hand TrackCollection to GetTrackName therefore never pass
            ' it Nothing through this path.
            With objDeviceInfo.DeviceData.Authentication
                If .AuthSetting.IsTrackWithAuthentication Then
                    If .TrackCollection Is Nothing Then
                        Return False
                    Else
                        Return True
                    End If
                Else
                    Return False
                End If
            End With

        End Function


        ''' <summary>
        ''' データインポート時の検証＋フォーマット設定(データクリア検証後のみ使用事)
        ''' </summary>
        ''' <param name="objUserCollection">ユーザー情報コレクション</param>
        ''' <param name="objSecurity">機密性セキュリティーオブジェクト</param>
        ''' <param name="objAuthSetting">連携セキュリティーオブジェクト</param>
        ''' <param name="objTrackCollection">トラック情報コレクション</param>
        ''' <param name="blnDoTrackSetting">Track設定妥当性検証フラグ</param>
        ''' <remarks></remarks>
        Public Shared Sub ImportDataValidator( _
        ByVal objUserCollection As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
        ByVal objSecurity As DataObjectV511s.Device.AdminSetting.Permanent.CSecurity, _
        ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting, _
        ByVal objTrackCollection As DataObjectV511s.Device.UserAuth.CTrackInfoCollection, _
        ByVal blnDoTrackSetting As Boolean, _
        ByVal objDeviceInfo As DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting)
            ' Each Validator call overwrites this key and nothing reads it afterwards. Outcomes
            ' are kept only in each entry's EditFlag and in the shared error item.
            Dim strErrorResource As String = ""
            Dim intListIndex As Integer = 0
            For Each objUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo In objUserCollection

                'データ内容に従って編集状態の設定はされている前提
                'エラー状態の場合のみ、妥当性検証に従って状態が更新される。

                If objUserInfo.EditFlag = CEnumDefine.EEditFlag.NORMAL Then

                    'User情報の初期化
                    If objUserInfo IsNot Nothing Then InitLimitValue(objUserInfo.AuthUserSetting)

                    ' Only entries still NORMAL are validated, and entries carrying any other flag
                    ' from the import keep it. A NORMAL entry that fails becomes ERROR or
                    ' DUPLICATE, or stays NORMAL after a card-format failure, which sets no flag.
                    Validator(objUserInfo, _
                                objSecurity, _
                                objAuthSetting, _
                                intListIndex, _
                                objUserCollection, _
                                objTrackCollection, _
                                blnDoTrackSetting, _
                                strErrorResource, _
                                objDeviceInfo)
                End If


                ' Advanced for every entry, validated or not, so it always equals the entry's
                ' position in the collection. That is the index Validator must skip in its
                ' duplicate search.
                intListIndex += 1
            Next

        End Sub

        ''' <summary>
        ''' ユーザー情報の妥当性検証
        ''' </summary>
        ''' <param name="objUserCollection">ユーザー情報コレクション</param>
        ''' <param name="objSecurity">機密性セキュリティーオブジェクト</param>
        ''' <param name="objAuthSetting">連携セキュリティーオブジェクト</param>
        ''' <param name="objTrackCollection">トラック情報コレクション</param>
        ''' <param name="blnDoTrackSetting">Track設定妥当性検証フラグ</param>
        ''' <remarks></remarks>
        Public Shared Sub AllValidator( _
        ByVal objUserCollection As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
        ByVal objSecurity As DataObjectV511s.Device.AdminSetting.Permanent.CSecurity, _
        ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting, _
        ByVal objTrackCollection As DataObjectV511s.Device.UserAuth.CTrackInfoCollection, _
        ByVal blnDoTrackSetting As Boolean, _
        ByVal objDeviceInfo As DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting)
            ' Validates every entry whatever its current flag, deleted ones included, after
            ' re-normalising its limits. The Boolean result is dropped, so only EditFlag and the
            ' shared error item record failures, and passing entries keep the flag they had.
            Dim strErrorResource As String = ""
            Dim intListIndex As Integer = 0
            For Each objUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo In objUserCollection

                'User情報の初期化
                If objUserInfo IsNot Nothing Then InitLimitValue(objUserInfo.AuthUserSetting)

                Validator(objUserInfo, _
                            objSecurity, _
                            objAuthSetting, _
                            intListIndex, _
                            objUserCollection, _
                            objTrackCollection, _
                            blnDoTrackSetting, _
                            strErrorResource, _
                            objDeviceInfo)
                ' Kept in step with the For Each position so Validator excludes the current entry
                ' from its own duplicate search.
                intListIndex += 1
            Next

        End Sub

        ''' <summary>
        ''' ユーザー情報の妥当性検証と差分検証
        ''' </summary>
        ''' <param name="objAuthSetting">連携設定オブジェクト</param>
        ''' <param name="objSecurity">機密性設定オブジェクト</param>
        ''' <param name="objTrackCollection">Track情報コレクション</param>
        ''' <param name="blnDoTrackSetting">Track情報設定有の場合True</param>
        ''' <param name="objUserCollection">ユーザー情報コレクション</param>
        ''' <param name="objOriginalUserCollection">オリジナルユーザー情報コレクション</param>
        ''' <remarks></remarks>
        Public Shared Sub AllValidator( _
            ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting, _
            ByVal objSecurity As DataObjectV511s.Device.AdminSetting.Permanent.CSecurity, _
            ByVal objTrackCollection As DataObjectV511s.Device.UserAuth.CTrackInfoCollection, _
            ByVal blnDoTrackSetting As Boolean, _
            ByVal objUserCollection As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
            ByVal objOriginalUserCollection As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
            ByVal objDeviceInfo As DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting)
            ' Unlike the other overload, this one also sets the flag of every passing entry, by
            ' comparing it with the snapshot objOriginalUserCollection at the same index.
            Dim strErrorResource As String = ""
            Dim intListIndex As Integer = 0


            ' Entries are compared index by index, so both collections must list users in the same
            ' order; inserting or removing an entry earlier in the list shifts every later
            ' comparison. Limits are normalised for every entry, but DELETE entries then skip both
            ' validation and comparison and keep their flag.
            For intLoopCount As Integer = 0 To objUserCollection.Count - 1
                'User情報の初期化

                '初期化は、更新有無関係なく行う
                If objUserCollection(intLoopCount) IsNot Nothing Then InitLimitValue(objUserCollection(intLoopCount).AuthUserSetting)

                '更新対象外なら、差分チェックもしない (結果の如何に関係なく行う)
                If objUserCollection(intLoopCount).EditFlag = CEnumDefine.EEditFlag.DELETE Then Continue For

                '妥当性検証
                If Validator( _
                               objUserCollection(intLoopCount), _
                               objSecurity, _
                               objAuthSetting, _
                               intLoopCount, _
                               objUserCollection, _
                               objTrackCollection, _
                               blnDoTrackSetting, _
                               strErrorResource, _
                               objDeviceInfo) = True Then '妥当性検証合格

                    '前回値と同じならREFER
                    If intLoopCount > objOriginalUserCollection.Count - 1 Then
                        '要素数多い場合は、Normal
                        objUserCollection(intLoopCount).EditFlag = CEnumDefine.EEditFlag.NORMAL

                    ElseIf objUserCollection(intLoopCount).Equals(objOriginalUserCollection(intLoopCount)) Then
                        ' CUserInfo.Equals decides between unchanged and changed: an equal entry
                        ' becomes REFER and any difference becomes CHANGE. Positions past the
                        ' snapshot are new entries and become NORMAL; with 10 original users,
                        ' index 10 and above take that branch. A failing entry keeps whatever flag
                        ' Validator left.
                        objUserCollection(intLoopCount).EditFlag = CEnumDefine.EEditFlag.REFER
                    Else
                        ' Reached when the entry has a counterpart in the snapshot at the same
                        ' index but Equals reports a difference.
                        objUserCollection(intLoopCount).EditFlag = CEnumDefine.EEditFlag.CHANGE
                    End If

                End If

            Next

        End Sub

        ''' <summary>
        ''' ユーザー名重複チェック
        ''' </summary>
        ''' <param name="objUserInfo">新規ユーザー情報データ</param>
        ''' <param name="intListIndex">View上の表示インデックス</param>
        ''' <param name="objUserDataCollection">ユーザー情報コレクション</param>
        ''' <returns>重複チェック結果項目(True:重複あり、False:重複なし)</returns>
        ''' <remarks></remarks>
        Public Shared Function IsDuplicate(ByVal objUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo, _
                                           ByVal intListIndex As Integer, _
                                           ByVal objUserDataCollection As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
                                           ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting) As Boolean

            ' Under server authentication no name is ever reported as a duplicate. For any other
            ' AuthType text, including "None", the loop below runs.
            If objAuthSetting.AuthMode.AuthType = "Server" Then
                Return False
            End If

            ' Matches on an exact, non-empty user name against entries that are not deleted and
            ' not at intListIndex, and stops at the first hit. ServerName plays no part here.
            ' GetPasteEnableData passes -1, so every target entry is compared.
            For i As Integer = 0 To objUserDataCollection.Count - 1
                With objUserDataCollection(i)
                    If i <> intListIndex AndAlso _
                       Not .IsDeleted AndAlso _
                       .AuthUserSetting.UserName <> "" AndAlso _
                       .AuthUserSetting.UserName = objUserInfo.AuthUserSetting.UserName Then

                        '既存のオブジェクトで、ユーザー名が一致すれば重複と判定
                        Return True
                    End If
                End With
            Next

            Return False

        End Function

        ''' <summary>
        ''' ユーザー数設定
        ''' </summary>
        ''' <param name="objAuthentication">デバイス情報の認証管理オブジェクト</param>
        ''' <param name="intMaxCount">認証管理の最大ユーザー数の格納先</param>
        ''' <param name="intEntryCount">認証管理の登録有りユーザー数の格納先</param>
        ''' <param name="intEmptyCount">認証管理の登録無しユーザー数の格納先</param>
        ''' <param name="intErrorCount">認証管理のエラーユーザー数の格納先</param>
        ''' <remarks></remarks>
        Public Shared Sub DataCount(ByVal objAuthentication As DataObjectV511s.Device.CAuthentication, _
                                    ByRef intMaxCount As Integer, _
                                    ByRef intEntryCount As Integer, _
                                    ByRef intEmptyCount As Integer, _
                                    ByRef intErrorCount As Integer)

            ' The maximum comes from GetMaxCount, so it is 0 whenever authentication is off.
            intMaxCount = GetMaxCount(objAuthentication)

            intEntryCount = 0
            intEmptyCount = 0
            intErrorCount = 0

            ' A user counts as an entry when IsEntry is set and as an error when IsError is set. A
            ' user with both flags is counted in both totals, and deleted users are not excluded.
            For Each objUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo In objAuthentication.UserCollection
                With objUserInfo

                    '登録有り
                    If .IsEntry Then
                        intEntryCount += 1
                    End If

                    If .IsError Then
                        intErrorCount += 1
                    End If

                End With
            Next

            ' Free slots are the maximum minus entries and errors, with no clamping. With a
            ' maximum of 100, 60 entries and 5 errors the result is 35; if entries plus errors
            ' exceed the maximum, the result is negative.
            intEmptyCount = intMaxCount - (intEntryCount + intErrorCount)

        End Sub

        ''' <summary>
        ''' ユーザー数設定
        ''' </summary>
        ''' <param name="objAuthentication">デバイス情報の認証管理オブジェクト</param>
        ''' <param name="intOKCount">認証管理の正常ユーザー数の格納先</param>
        ''' <remarks></remarks>
        Public Shared Sub OKDataCount(ByVal objAuthentication As DataObjectV511s.Device.CAuthentication, _
                                      ByRef intOKCount As Integer)

            ' The count is only ever incremented, never reset, so the caller must pass in 0 to get
            ' the number of users that are entered, not in error and not deleted.
            For Each objUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo In objAuthentication.UserCollection
                With objUserInfo

                    '登録有りかつ正常かつ削除していないユーザーが対象
                    If .IsEntry And Not .IsError And Not .IsDeleted Then
                        intOKCount += 1
                    End If

                End With
            Next

        End Sub

        ''' <summary>
        ''' 認証管理画面で登録可能な最大人数を調査する
        ''' </summary>
        ''' <param name="objAuthentication">デバイス情報の認証管理オブジェクト</param>
        ''' <returns>登録可能な最大人数を返します</returns>
        ''' <remarks></remarks>
        Public Shared Function GetMaxCount(ByVal objAuthentication As DataObjectV511s.Device.CAuthentication) As Integer

            Dim intMaxCount As Integer = 0

            ' An AuthType of "None" gives 0 whatever the track type. With authentication on but
            ' TrackType "None", the device capability MaxEntry is the limit; with both on, the
            ' currently assigned number of authenticated users is the limit. CInt throws if the
            ' chosen value is not numeric text.
            With objAuthentication.AuthSetting
                If .AuthMode.AuthType = "None" AndAlso _
                         .TrackMode.TrackType = "None" Then

                    intMaxCount = 0

                ElseIf .AuthMode.AuthType = "None" Then

                    intMaxCount = 0

                ElseIf .TrackMode.TrackType = "None" Then

                    ' MaxEntry が登録可能な最大人数
                    intMaxCount = CInt(objAuthentication.AuthCapability.MaxEntry)

                Else

                    '登録可能な最大人数 = (可変可能になったので)現在設定されている割当認証ユーザ数
                    intMaxCount = CInt(.AuthMode.AssignedAuthUser)

                End If
            End With

            Return intMaxCount

        End Function

        ''' <summary>
        ''' 更新を伴うものがあるかどうか
        ''' </summary>
        ''' <param name="objUserCollection">ユーザー情報</param>
        ''' <returns>あればTrue</returns>
        ''' <remarks></remarks>
        Public Shared Function IsEdited(ByVal objUserCollection As DataObjectV511s.Device.UserAuth.CUserInfoCollection) _
        As Boolean
            ' Delegates to the collection, so what counts as an edit is defined by
            ' CUserInfoCollection.IsEdited.
            Return objUserCollection.IsEdited()
        End Function

        ''' <summary>
        ''' 妥当性検証において、エラーあるかどうかを返す
        ''' </summary>
        ''' <param name="objUserCollection">ユーザー情報</param>
        ''' <returns>あればTrue</returns>
        ''' <remarks></remarks>
        Public Shared Function IsError(ByVal objUserCollection As DataObjectV511s.Device.UserAuth.CUserInfoCollection) _
        As Boolean
            ' Delegates to the collection's IsError, which reflects the flags left by the
            ' validation passes above.
            Return objUserCollection.IsError
        End Function

        ''' <summary>
        ''' 指定デバイスからローカルデータへのオブジェクトコピー
        ''' </summary>
        ''' <param name="objFromData">コピー元データオブジェクト</param>
        ''' <param name="objToData">コピー先データオブジェクト</param>
        ''' <remarks></remarks>
        Public Shared Function AuthUser(ByVal objFromData As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
                                        ByVal objToData As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
                                        ByVal blnDoEnableInit As Boolean, _
                                        ByVal objDeviceInfo As DataObjectV511s.CDevice) As Integer

            ''戻り値缶
            Dim intCount As Integer = 0

            ' Each source entry is changed in place and then added to objToData, which is not
            ' cleared first, so existing entries remain. The returned count is the number of
            ' entries added, which equals objFromData.Count.
            For intMyLoopCount As Integer = 0 To objFromData.Count - 1

                With objFromData.Item(intMyLoopCount)
                    ' ImportDataValidator validates only NORMAL entries, so setting the flag here
                    ' makes every incoming entry eligible for that pass.
                    .EditFlag = CEnumDefine.EEditFlag.NORMAL

                    ' グループ関連の初期化
                    InitReferGroupList(objFromData.Item(intMyLoopCount))

                    ' With blnDoEnableInit, the print, colour-send and listed function permissions
                    ' are all switched on and the counters are left as read. Without it, the
                    ' permissions are kept and every counter in the five lists is reset to "0"
                    ' instead.
                    If blnDoEnableInit Then
                        'デフォルト詳細設定
                        With .AuthUserSetting
                            .BwPrint.IsPrint = True
                            .ColorPrint.IsPrint = True
                            .ColorSend.IsSend = True

                            With .FunctionLimit
                                .IsEnableBox = True
                                .IsEnableCopy = True
                                .IsEnableFaxSend = True
                                .IsEnablePrint = True
                                .IsEnablePrintSend = True
                                .IsEnableScan = True
                            End With


                        End With
                    Else
                        With .AuthCounter
                            For Each objItem As CTypeCounter In .CopyCounterList
                                objItem.Count = "0"
                            Next

                            For Each objItem As CTypeCounter In .PrintCounterList
                                objItem.Count = "0"
                            Next

                            For Each objItem As CTypeCounter In .ScanFaxCounterList
                                objItem.Count = "0"
                            Next

                            For Each objItem As CTypeCounter In .TotalCounterList
                                objItem.Count = "0"
                            Next

                            For Each objItem As CTypeCounter In .TotalSizeCounterList
                                objItem.Count = "0"
                            Next

                        End With
                    End If

                    With .AuthUserSetting
                        'タック情報が存在すれば読み込む

                        If IsVisibleTrackSetting(objDeviceInfo) Then

                            ' The track ID is always cleared. The name survives only if
                            ' objDeviceInfo has a track with exactly that name; otherwise, or when
                            ' track editing is not available, it becomes empty.
                            .TrackID = ""
                            .TrackName = GetTrackName(.TrackName, objDeviceInfo.DeviceData.Authentication.TrackCollection)

                        Else
                            .TrackID = ""
                            .TrackName = ""

                        End If
                    End With

                    With .AuthUserSetting
                        .BiometricAuthData = ""
                    End With

                    With .UserAuthData
                        ' A missing card value becomes an empty string with size "0", so later
                        ' code such as Validator's AuthData.Length check never meets Nothing.
                        If objFromData.Item(intMyLoopCount).UserAuthData.AuthData Is Nothing Then
                            objFromData.Item(intMyLoopCount).UserAuthData.AuthData = ""
                            .AuthDataSize = "0"
                        End If
                    End With

                    ' The entry is added after all the in-place adjustments above, so objToData
                    ' receives the adjusted entry.
                    objToData.Add(objFromData.Item(intMyLoopCount))

                    intCount += 1

                End With

            Next

            Return intCount

        End Function

        ''' <summary>
        ''' 認証管理画面で残登録可能人数を調査する
        ''' </summary>
        ''' <param name="objAuthentication">デバイス情報の認証管理オブジェクト</param>
        ''' <returns>空き数人数</returns>
        ''' <remarks></remarks>
        Public Shared Function GetEmptyCount(ByVal objAuthentication As DataObjectV511s.Device.CAuthentication) As Integer
            Dim intEntryCount As Integer
            Dim intEmptyCount As Integer
            Dim intErrorCount As Integer
            Dim intMaxCount As Integer

            ' Reuses DataCount and returns only its free-slot figure, so it follows the same
            ' formula and can be negative in the same way.
            CUser.DataCount(objAuthentication, intMaxCount, intEntryCount, intEmptyCount, intErrorCount)

            Return intEmptyCount

        End Function

        ''' <summary>
        ''' ユーザーリストビューのカラム項目生成処理
        ''' </summary>
        ''' <returns>カラムオブジェクト</returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns() As MainControl.CListView.CListColumnCollection

            ' Columns are added in this order, each keyed by its SUBITEM constant and titled from
            ' a resource string. ResetListColumns can later apply the returned collection to a
            ' ListView.
            Dim objColumnCollection As New MainControl.CListView.CListColumnCollection()
            With objColumnCollection

                .Add(New MainControl.CListView.CListColumn(SUBITEM_EDIT_MODE, _
                                                           CResource.GetResource("ListColumn_Status"), _
                                                           65, _
                                                           HorizontalAlignment.Left, _
                                                           True))

                .Add(New MainControl.CListView.CListColumn(SUBITEM_NAME, _
                                                           CResource.GetResource("ListColumn_UserName"), _
                                                           100, _
                                                           HorizontalAlignment.Left, _
                                                           True))

                .Add(New MainControl.CListView.CListColumn(SUBITEM_ADDRESS, _
                                                           CResource.GetResource("ListColumn_UserAddress"), _
                                                           90, _
                                                           HorizontalAlignment.Left, _
                                                           True))

                ' The function-limit summary column is the only one given width -2 instead of a
                ' pixel count.
                .Add(New MainControl.CListView.CListColumn(SUBITEM_PRINT_ENABLED, _
                                                           CResource.GetResource("ListColumn_FunctionLimit"), _
                                                           -2, _
                                                           HorizontalAlignment.Left, _
                                                           True))

                '= SUBITEM_ENABLED_COLOR_PRINT
                .Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_COLOR_PRINT, _
                                                           CResource.GetResource("EnableColorPrint"), _
                                                           90, _
                                                           HorizontalAlignment.Center, _
                                                           False))
                '= SUBITEM_ENABLED_BW_PRINT
                .Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_BW_PRINT, _
                                                           CResource.GetResource("EnableBwPrint"), _
                                                           90, _
                                                           HorizontalAlignment.Center, _
                                                           False))
                '= SUBITEM_ENABLED_COPY
                .Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_COPY, _
                                                           CResource.GetResource("EnableCopy"), _
                                                           90, _
                                                           HorizontalAlignment.Center, _
                                                           False))

                '= SUBITEM_ENABLED_SCAN
                .Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_SCAN, _
                                                           CResource.GetResource("EnableScan"), _
                                                           90, _
                                                           HorizontalAlignment.Center, _
                                                           False))

                '= SUBITEM_ENABLED_FAX
                .Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_FAX, _
                                                           CResource.GetResource("EnableFaxSend"), _
                                                           90, _
                                                           HorizontalAlignment.Center, _
                                                           False))
                '= SUBITEM_ENABLED_BOX
                .Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_BOX, _
                                                           CResource.GetResource("EnableBox"), _
                                                           90, _
                                                           HorizontalAlignment.Center, _
                                                           False))
                '= SUBITEM_ENABLED_PRINT
                .Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_PRINT, _
                                                           CResource.GetResource("EnablePrint"), _
                                                           90, _
                                                           HorizontalAlignment.Center, _
                                                           False))

                '= SUBITEM_ENABLED_PRINT_SEND
                .Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_PRINT_SEND, _
                                                           CResource.GetResource("EnablePrintSend"), _
                                                           90, _
                                                           HorizontalAlignment.Center, _
                                                           False))
                '= SUBITEM_ENABLED_BW_SEND
                .Add(New MainControl.CListView.CListColumn(SUBITEM_ENABLED_BW_SEND, _
                                                           CResource.GetResource("EnableColorSend"), _
                                                           90, _
                                                           HorizontalAlignment.Center, _
                                                           False))

                '= SUBITEM_TOTAL_LIMIT
                .Add(New MainControl.CListView.CListColumn(SUBITEM_TOTAL_LIMIT, _
                                                           CResource.GetResource("ListColumn_TotalLimit"), _
                                                           90, _
                                                           HorizontalAlignment.Left, _
                                                           True))

                '= SUBITEM_COLOR_LIMIT_MANAGE
                .Add(New MainControl.CListView.CListColumn(SUBITEM_COLOR_LIMIT_MANAGE, _
                                                           CResource.GetResource("ListColumn_ColorLimit"), _
                                                           90, _
                                                           HorizontalAlignment.Left, _
                                                           True))

                '= SUBITEM_BW_LIMIT_MANAGE
                .Add(New MainControl.CListView.CListColumn(SUBITEM_BW_LIMIT_MANAGE, _
                                                           CResource.GetResource("ListColumn_BwLimit"), _
                                                           90, _
                                                           HorizontalAlignment.Left, _
                                                           True))

                '= SUBITEM_SCANTOUSB_LIMIT_MANAGE
                .Add(New MainControl.CListView.CListColumn(SUBITEM_SCANTOUSB_LIMIT_MANAGE, _
                                                           CResource.GetResource("ListColumn_ScanToUSBSend"), _
                                                           90, _
                                                           HorizontalAlignment.Center, _
                                                           False))

                '= SUBITEM_ADDRESSMANUALINPUT_MANAGE
                .Add(New MainControl.CListView.CListColumn(SUBITEM_ADDRESSMANUALINPUT_MANAGE, _
                                                           CResource.GetResource("EnableAddressManualInput"), _
                                                           90, _
                                                           HorizontalAlignment.Center, _
                                                           False))


            End With

            Return objColumnCollection

        End Function
        ''' <summary>
        ''' ListView再構築
        ''' </summary>
        ''' <param name="objListColumnCollection">リスト項目情報コレクション</param>
        ''' <param name="lstView">ListViewコントロール</param>
        ''' <remarks></remarks>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection, _
                                           ByVal lstView As ListView)
            Dim objColumn As MainControl.CListView.CListColumn
            With lstView
                ' ListView.Clear removes all items as well as all columns, so the rows must be
                ' loaded again after the columns are rebuilt.
                .Clear()

                ' Each CListColumn adds itself to the control's Columns, in the order the
                ' collection enumerates them.
                For Each objColumn In objListColumnCollection
                    objColumn.AddColumn(.Columns)
                Next
            End With
        End Sub


        ''' <summary>
        ''' ユーザー情報項目のパスワード検証を行う
        ''' </summary>
        ''' <param name="objUserInfo">検証するユーザー情報</param>
        ''' <param name="objSecurity">セキュリティー設定を持つオブジェクト</param>
        ''' <returns>セキュリティー検証結果(True:検証ＯＫ/False:検証ＮＯＧＯ)</returns>
        ''' <remarks></remarks>
        Public Shared Function SecurityValidator(ByVal objUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo, _
                                                 ByVal objSecurity As DataObjectV511s.Device.AdminSetting.Permanent.CSecurity) As Boolean

            ' Password rules apply only under the high security level or when password agreement
            ' is switched on. Otherwise any password passes, including an empty one.
            If objSecurity.IsSerurityLevelHigh OrElse objSecurity.IsPasswordAgreement Then

                Dim strPassword As String = objUserInfo.AuthUserSetting.Password

                If PasswordAgreementOk(strPassword) = False Then
                    Return False
                End If
            End If

            Return True

        End Function

        ''' <summary>
        ''' パスワード検証
        ''' </summary>
        ''' <param name="_Password">検証パスワード</param>
        ''' <returns>検証結果(True:検証ＯＫ/False:検証ＮＯＧＯ)</returns>
        ''' <remarks></remarks>
        Public Shared Function PasswordAgreementOk(ByVal _Password As String) As Boolean

            ' Rejects Nothing, anything shorter than 8 characters, and a string made of one
            ' repeated character. Examples: "abc" fails on length, "aaaaaaaa" fails as eight
            ' copies of "a", and "aaaaaaab" passes.
            If _Password Is Nothing Then Return False
            If _Password.Length < 8 Then Return False

            ' The first character is repeated to the full length and compared, so equality means
            ' every character is the same. Chars(0) always exists here because the length is at
            ' least 8.
            Dim chrWork As Char = _Password.Chars(0)
            If _Password.Equals(New String(chrWork, _Password.Length)) Then Return False

            Return True
        End Function

        ''' <summary>
        ''' 貼り付け可能な情報を選抜する
        ''' </summary>
        ''' <param name="objClipDeviceManagementInfo">管理情報オブジェクト</param>
        ''' <param name="objClipUserCollection">コピー元リストオブジェクト</param>
        ''' <param name="objMyDeviceInfo">コピー先デバイス情報オブジェクト</param>
        ''' <param name="objMyDeviceManagementInfo">管理情報オブジェクト(コピー先)</param>
        ''' <returns>縮んだリスト</returns>
        ''' <remarks></remarks>
        Public Shared Function GetPasteEnableData(ByVal objClipDeviceManagementInfo As CDeviceManagementInfo, _
                                                  ByVal objClipUserCollection As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
                                                  ByVal objMyDeviceInfo As DataObjectV511s.CDevice, _
                                                  ByVal objMyDeviceManagementInfo As CDeviceManagementInfo) _
        As DataObjectV511s.Device.UserAuth.CUserInfoCollection
            ' Builds a new collection from the clipboard users and leaves rejected users out, so
            ' the result can be shorter than the clipboard. A user whose non-empty name already
            ' belongs to a non-deleted user of the target device is skipped, except when the
            ' target uses server authentication.
            Dim NewUserCollection As New DataObjectV511s.Device.UserAuth.CUserInfoCollection
            For Each objUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo In objClipUserCollection
                Dim objNewUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo
                'ユーザーが重複項目を含んでいないことのチェック
                If IsDuplicate(objUserInfo, -1, objMyDeviceInfo.DeviceData.Authentication.UserCollection, objMyDeviceInfo.DeviceData.Authentication.AuthSetting) Then
                    Continue For
                End If
                ' A user is also skipped when a non-deleted target user with card authentication
                ' has the same non-empty card data and card type. The index -1 means no target
                ' entry is excluded from either check.
                If IsDuplicate_IcCard(objUserInfo, -1, objMyDeviceInfo.DeviceData.Authentication.UserCollection, objMyDeviceInfo.DeviceData.Authentication.AuthSetting) Then
                    Continue For
                End If
                '貼り付け可能な項目がコピーされていることの確認
                objNewUserInfo = PasteItem(objUserInfo)
                If objNewUserInfo Is Nothing Then Continue For
                'クライアント認証とサーバー認証をまたいだコピーができないように設定を合わせる
                If objMyDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
                    objNewUserInfo.AuthUserSetting.Password = ""
                End If

                'Track関連の情報支度
                If IsVisibleTrackSetting(objMyDeviceInfo) Then

                    ' Same rule as in AuthUser: a track name survives only when the target device
                    ' has a track with exactly that name, otherwise it becomes empty.
                    objNewUserInfo.AuthUserSetting.TrackName = GetTrackName(objNewUserInfo.AuthUserSetting.TrackName, _
                                                                          objMyDeviceInfo.DeviceData.Authentication.TrackCollection)

                Else
                    objNewUserInfo.AuthUserSetting.TrackName = ""
                End If

                'ICカード情報
                With objMyDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                    ' Card data is kept only when the target device authenticates by card, the
                    ' clipboard user's data also came from card authentication, and both card
                    ' types are equal. Any mismatch clears the data, type, size and method
                    ' together, so no partial card record is pasted.
                    If .DeviceAuthMethod = "CardAuth" AndAlso _
                        objUserInfo.UserAuthData.DeviceAuthMethod = "CardAuth" AndAlso _
                        .CardAuthSetting.CardType = objUserInfo.UserAuthData.CardType Then
                        '送出データが存在する場合で、カードタイプも一致している場合

                    Else
                        objNewUserInfo.UserAuthData.AuthData = ""
                        objNewUserInfo.UserAuthData.CardType = ""
                        objNewUserInfo.UserAuthData.AuthDataSize = "0"
                        objNewUserInfo.UserAuthData.DeviceAuthMethod = ""
                    End If

                End With


                '(コピーペーストの貼り付き時に)初期化するものの設定
                InitLimitValue(objNewUserInfo.AuthUserSetting)


                ' Only users that passed every filter reach this point, with switched-off limits
                ' already set to "0" by InitLimitValue.
                NewUserCollection.Add(objNewUserInfo)

            Next
            Return NewUserCollection

        End Function

        ''' <summary>
        ''' Returns strClipTrackName when some track in objMyTrackCollection has exactly that name,
        ''' otherwise an empty string. Example: with tracks "A" and "B", "B" returns "B" and "C"
        ''' returns "". An empty collection always gives "".
        ''' </summary>
        Private Shared Function GetTrackName(ByVal strClipTrackName As String, ByVal objMyTrackCollection As DataObjectV511s.Device.UserAuth.CTrackInfoCollection) As String
            Dim strMyTrack As String = ""
            For Each objTrack As DataObjectV511s.Device.UserAuth.CTrackInfo In objMyTrackCollection
                If objTrack.TrackSetting.TrackName = strClipTrackName Then
                    strMyTrack = strClipTrackName
                    Exit For
                End If
            Next
            Return strMyTrack
        End Function

        ''' <summary>
        ''' 一件分貼り付け可能な項目の抽出
        ''' </summary>
        ''' <param name="objClipUserInfo">コピーのUserオブジェクト</param>
        ''' <returns>貼り付け可能な項目をコールドコピーしたもの 貼り付け不可能ならばNothingを返す</returns>
        ''' <remarks></remarks>
        Private Shared Function PasteItem(ByVal objClipUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo) As DataObjectV511s.Device.UserAuth.CUserInfo
            ' Builds a fresh user from the clipboard user's settings, authentication number, user
            ' type, edit flag, counter-clear request and card data. No other counter values are
            ' taken over from the clipboard user.
            Dim objNewUserInfo As New DataObjectV511s.Device.UserAuth.CUserInfo
            With objNewUserInfo
                .AuthUserSetting = objClipUserInfo.AuthUserSetting.Copy
                With .AuthCounter
                    .AuthNo = objClipUserInfo.AuthCounter.AuthNo
                    .UserType = objClipUserInfo.AuthCounter.UserType
                End With
                .EditFlag = objClipUserInfo.EditFlag
                .ExecuteCounterClear = objClipUserInfo.ExecuteCounterClear
                ' The whole clipboard user is copied only to take the UserAuthData from the copy.
                .UserAuthData = objClipUserInfo.Copy.UserAuthData
            End With
            Return objNewUserInfo

        End Function

        ''' <summary>
        ''' AuthUserSettingの初期化
        ''' 仕様上0で許可する物
        ''' </summary>
        ''' <param name="objAuthUserSetting"></param>
        ''' <remarks>注意:デバイス固有</remarks>
        Private Shared Sub InitLimitValue(ByRef objAuthUserSetting As CAuthUserSetting)
            ' Each switched-off limit is forced to "0", while limits that are on keep their
            ' values. As a result, entries with a limit off all hold the same value before
            ' Validator runs and before AllValidator compares entries with Equals.
            With objAuthUserSetting
                If .TotalPrint.IsLimitOn = False Then .TotalPrint.Limit = "0"
                If .ColorPrint.IsLimitOn = False Then .ColorPrint.Limit = "0"
                If .BwPrint.IsLimitOn = False Then .BwPrint.Limit = "0"
                If .BoxNumberLimit.IsLimitOn = False Then .BoxNumberLimit.Limit = "0"
            End With
        End Sub

        ''' <summary>
        ''' デフォルト設定
        ''' </summary>
        ''' <param name="objUserCollection"></param>
        ''' <remarks></remarks>
        Public Shared Sub SettingDefaultCollection(ByVal objUserCollection As DataObjectV511s.Device.UserAuth.CUserInfoCollection)
            For Each objUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo In objUserCollection
                ' A Nothing entry ends the loop, so the entries after it are left as they are.
                If objUserInfo Is Nothing Then Exit For

                With objUserInfo.AuthUserSetting
                    ' Any limit text that IsNumeric rejects becomes "0", and numeric text is kept.
                    ' For example, "" and "abc" both become "0" while "50" stays "50".
                    If IsNumeric(.TotalPrint.Limit) = False Then .TotalPrint.Limit = "0"
                    If IsNumeric(.ColorPrint.Limit) = False Then .ColorPrint.Limit = "0"
                    If IsNumeric(.BwPrint.Limit) = False Then .BwPrint.Limit = "0"
                    If IsNumeric(.BoxNumberLimit.Limit) = False Then .BoxNumberLimit.Limit = "0"
                End With

            Next

        End Sub

        ''' <summary>
        ''' プリントコンボボックスのリスト生成処理
        ''' </summary>
        ''' <returns>設定視データのArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetPrintItemList() As ArrayList
            ' Each item pairs a fixed key with display text from resources. The keys are "True",
            ' "False" and "tonersave", in that order.
            Dim objKeyValue As CComboBoxListItem
            Dim objList As New ArrayList()

            With objList
                '許可する
                objKeyValue = New CComboBoxListItem("True", CResource.GetResource("Permission"))
                .Add(objKeyValue)

                '許可しない
                objKeyValue = New CComboBoxListItem("False", CResource.GetResource("NonPermission"))
                .Add(objKeyValue)
                '許可するときのトナーのみ印刷する
                objKeyValue = New CComboBoxListItem("tonersave", CResource.GetResource("TonerOnly"))
                .Add(objKeyValue)

                Return objList
            End With
        End Function

        ''' <summary>
        ''' プリントコンボボックスのリスト生成処理　カラー設定のなしの設定のない機種用
        ''' </summary>
        ''' <returns>設定視データのArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetPrintItemListK() As ArrayList
            ' Same as GetPrintItemList without the "tonersave" choice, so the first two keys and
            ' their positions match between the two lists.
            Dim objKeyValue As CComboBoxListItem
            Dim objList As New ArrayList()

            With objList
                '許可する
                objKeyValue = New CComboBoxListItem("True", CResource.GetResource("Permission"))
                .Add(objKeyValue)

                '許可しない
                objKeyValue = New CComboBoxListItem("False", CResource.GetResource("NonPermission"))
                .Add(objKeyValue)

                Return objList
            End With
        End Function


        ''' <summary>
        ''' 送信コンボボックスのリスト生成処理
        ''' </summary>
        ''' <returns>設定視データのArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetSendItemList() As ArrayList
            ' A two-choice list with the same keys, texts and order as GetPrintItemListK.
            Dim objKeyValue As CComboBoxListItem
            Dim objList As New ArrayList()

            With objList
                '許可する
                objKeyValue = New CComboBoxListItem("True", CResource.GetResource("Permission"))
                .Add(objKeyValue)

                '許可しない
                objKeyValue = New CComboBoxListItem("False", CResource.GetResource("NonPermission"))
                .Add(objKeyValue)

                Return objList
            End With
        End Function

        ''' <summary>
        ''' 参照レベルコンボボックス（ユーザー登録画面）のリスト生成処理
        ''' </summary>
        ''' <returns>参照レベル見出集合</returns>
        ''' <remarks></remarks>
        Public Shared Function GetReferLevelItemList(ByVal blnMultiEdit As Boolean) As ArrayList
            ' With blnMultiEdit, an item with empty key and text comes first, so every level item
            ' moves down one position. Keys "0" to "5" then follow in ascending order.
            Dim _standbyList As New ArrayList() '戻り値
            With _standbyList
                '空白項目をセット(複数同時更新時のみ?)
                If blnMultiEdit Then .Add(New CComboBoxListItem("", ""))
                '0〜5までのレベルをセット(コピーデータ貼り付け時に参照レベルを上げないため、ユーザーには選択されない0のレベルが必要)
                .Add(New CComboBoxListItem("0", CResource.GetResource("UserReferLevel_0")))
                .Add(New CComboBoxListItem("1", CResource.GetResource("UserReferLevel_1")))
                .Add(New CComboBoxListItem("2", CResource.GetResource("UserReferLevel_2")))
                .Add(New CComboBoxListItem("3", CResource.GetResource("UserReferLevel_3")))
                .Add(New CComboBoxListItem("4", CResource.GetResource("UserReferLevel_4")))
                .Add(New CComboBoxListItem("5", CResource.GetResource("UserReferLevel_5")))

            End With
            Return _standbyList

        End Function

        ''' <summary>
        ''' ユーザごとのBOX登録数を戻す
        ''' </summary>
        ''' <param name="strUserName">USER名</param>
        ''' <param name="strServerName">サーバー名</param>
        ''' <param name="objUserBoxList">Box情報コレクション</param>
        ''' <param name="blnAuthTypeServer">サーバー側認証の場合 True</param>
        ''' <returns>グループ登録数</returns>
        ''' <remarks></remarks>
        Public Shared Function GetUserBoxCount(ByVal strUserName As String, _
                                               ByVal strServerName As String, _
                                               ByVal objUserBoxList As DataObjectV511s.Device.Box.CUserBoxList, _
                                               ByVal blnAuthTypeServer As Boolean) As Integer

            ' Counts boxes whose attribute is "Private" or "PrivateAndPublic" and whose creator
            ' name equals strUserName; under server authentication the box's ServerName must also
            ' match. Example: user "u" owns a Private box on "S1" and a PrivateAndPublic box on
            ' "S2". The count is 2 without server authentication, and 1 when asked for "S1" with
            ' it.
            Dim intCount As Integer = 0
            For Each objBoxInfo As DataObjectV511s.Device.Box.CBoxInfo In objUserBoxList
                With objBoxInfo
                    If .ComInf.BoxAttribute.Attribute = "Private" Or _
                       .ComInf.BoxAttribute.Attribute = "PrivateAndPublic" Then
                        If .CreateInf.UserName = strUserName Then
                            '同じユーザーだったら
                            If blnAuthTypeServer Then
                                'サーバー認証だった場合はサーバー名もチェック
                                If .ServerName = strServerName Then
                                    intCount += 1
                                End If
                            Else
                                intCount += 1
                            End If
                        End If
                    End If
                End With
            Next
            Return intCount

        End Function

        ''' <summary>
        ''' 公開Boxの登録数を返す
        ''' </summary>
        ''' <param name="objUserBoxList">ボックス情報</param>
        ''' <param name="blnAuthTypeServer">サーバー側認証の場合 True</param>
        ''' <returns>グループ登録数</returns>
        ''' <remarks></remarks>
        Public Shared Function GetPublicBoxCount(ByVal objUserBoxList As DataObjectV511s.Device.Box.CUserBoxList, _
                                           ByVal blnAuthTypeServer As Boolean) As Integer
            ' Counts only boxes whose attribute is exactly "Public". "PrivateAndPublic" boxes are
            ' not counted here; GetUserBoxCount counts them for their creator.
            Dim intCount As Integer = 0
            For Each objBoxInfo As DataObjectV511s.Device.Box.CBoxInfo In objUserBoxList
                With objBoxInfo
                    If .ComInf.BoxAttribute.Attribute = "Public" Then
                        intCount += 1
                    End If
                End With
            Next
            Return intCount
        End Function


        ''' <summary>
        ''' Gives a user a reference group list when it has none: a missing list is created, and an
        ''' empty one is filled with 20 groups numbered "1" to "20". A list that already has entries
        ''' is left alone, whatever its count. AuthUser calls this for each incoming entry, so
        ''' updateForReffer finds a list to walk.
        ''' </summary>
        Public Shared Sub InitReferGroupList(ByVal objUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo)

            With objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting
                If .ReferGroupList Is Nothing Then
                    .ReferGroupList = New DataObjectV511s.Device.UserAuth.Parameter.CUserReferGroupCollection()
                End If

                Dim objReferLicenceGroup As CUserReferLicenceGroup
                If .ReferGroupList.Count = 0 Then
                    For i As Integer = 1 To 20

                        objReferLicenceGroup = New CUserReferLicenceGroup
                        objReferLicenceGroup.ReferGroupNo = i.ToString()
                        .ReferGroupList.Add(objReferLicenceGroup)
                    Next
                End If
            End With

        End Sub

        ''' <summary>
        ''' True when another non-deleted user, not at intListIndex, uses card authentication and
        ''' has the same non-empty AuthData and the same CardType as objUserInfo. The search stops
        ''' at the first match, and passing -1 compares against every entry.
        ''' </summary>
        Public Shared Function IsDuplicate_IcCard(ByVal objUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo, _
                                           ByVal intListIndex As Integer, _
                                           ByVal objUserDataCollection As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
                                           ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting) As Boolean

            Dim ret = False
            For i As Integer = 0 To objUserDataCollection.Count - 1
                With objUserDataCollection(i)
                    If i <> intListIndex AndAlso _
                     Not .IsDeleted AndAlso _
                     .UserAuthData.DeviceAuthMethod = "CardAuth" AndAlso _
                     .UserAuthData.AuthData <> "" AndAlso _
                     .UserAuthData.AuthData = objUserInfo.UserAuthData.AuthData AndAlso _
                     .UserAuthData.CardType = objUserInfo.UserAuthData.CardType Then
                        ret = True
                        Exit For
                    End If
                End With
            Next
            Return ret

        End Function

        ''' <summary>
        ''' カードＩＤ形式のチェック
        ''' </summary>
        ''' <param name="objFromData"></param>
        ''' <param name="objToData"></param>
        ''' <param name="DeviceAuthMethod"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function IsDuplicate_IcCard(ByVal objFromData As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
                                                  ByRef objToData As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
                                                  ByRef DeviceAuthMethod As String) As Boolean
            ' Each incoming user is compared with every non-deleted target user. On a match of
            ' non-empty AuthData and CardType while DeviceAuthMethod is "CardAuth", the incoming
            ' user's AuthData is emptied and the final result becomes True. Emptying it stops
            ' further matches for that user, and the remaining incoming users are still checked.
            ' With any other DeviceAuthMethod nothing matches and the result is False.
            Dim ret As Boolean = False
            Dim i, j As Integer
            For i = 0 To objFromData.Count - 1
                With objFromData.Item(i)
                    For j = 0 To objToData.Count - 1
                        If objToData.Item(j).IsDeleted Then
                            Continue For
                        End If
                        If DeviceAuthMethod = "CardAuth" AndAlso _
                                .UserAuthData.AuthData <> "" AndAlso _
                                .UserAuthData.AuthData = objToData.Item(j).UserAuthData.AuthData AndAlso _
                                .UserAuthData.CardType = objToData.Item(j).UserAuthData.CardType Then
                            ret = True
                            .UserAuthData.AuthData = ""
                        End If
                    Next
                End With
            Next

            Return ret
        End Function


        ''' <summary>
        ''' ユーザー情報の参照レベルの更新
        ''' </summary>
        ''' <param name="objUserInfoList">ユーザー情報用コレクション</param>
        ''' <param name="objReferLicenceSetting">必ず参照レベル設定時にコピーしておく</param>
        ''' <remarks></remarks>
        Public Shared Sub updateForReffer( _
                                    ByVal objUserInfoList As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
                                    ByVal objReferLicenceSetting As DataObjectV511s.Device.AdminSetting.Permanent.CReferLicenceSetting)

            Dim objUserInfo As DataObjectV511s.Device.UserAuth.CUserInfo
            Dim intEnableCount As Integer
            Dim intMyLicenceCount As Integer
            Dim intMyGroupCount As Integer
            Dim intMyReferLevel As Integer
            Dim intUserReferLevel As Integer

            ' Users without ReferLicence or without a group list are skipped. For every other
            ' user, the enabled reference groups are folded into a single reference level, and the
            ' group setting and each group's IsEnable are switched off. After this call, no group
            ' selection stays on.
            For Each objUserInfo In objUserInfoList

                If objUserInfo.AuthUserSetting.ReferLicence Is Nothing OrElse objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList Is Nothing Then Continue For

                With objReferLicenceSetting

                    ' intEnableCount is a two-bit code: 2 when the reference level is on and 1
                    ' when reference groups are on, giving values 0 to 3.
                    intEnableCount = 0

                    '一旦、ループごとにレベル値は0でクリア
                    intMyReferLevel = 0
                    intUserReferLevel = 0

                    If objUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.IsEnableReferLevel Then
                        '参照レベル設定オン
                        intEnableCount += 2
                    End If

                    If objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.IsEnableReferGroup Then
                        '参照グループ設定オン
                        intEnableCount += 1
                    End If

                    '常に書き直しとする
                    objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.IsEnableReferGroup = False

                    ' Each enabled group is switched off here. When its number is numeric and not
                    ' above the licence group count, the ReferPossibleLevel of the licence group
                    ' at the same list position is read, and the highest value seen is kept in
                    ' intUserReferLevel.
                    For intMyGroupCount = 0 To objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Count - 1
                        If objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Item(intMyGroupCount).IsEnable Then

                            objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Item(intMyGroupCount).IsEnable = False

                            If IsNumeric(objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Item(intMyGroupCount).ReferGroupNo) Then
                                'Noは数値
                                intMyLicenceCount = CInt(objUserInfo.AuthUserSetting.ReferLicence.ReferGroupSetting.ReferGroupList.Item(intMyGroupCount).ReferGroupNo)

                                If .ReferLicenceGroupList.Count >= intMyLicenceCount _
                                AndAlso IsNumeric(.ReferLicenceGroupList.Item(intMyGroupCount).ReferPossibleLevel) Then
                                    'グループ数が有効な範囲にあり、レベル値が数値で与えられている

                                    '参照レベルを更新
                                    intMyReferLevel = CInt(.ReferLicenceGroupList.Item(intMyGroupCount).ReferPossibleLevel)

                                    '前のレベル値より大きかったら
                                    If intUserReferLevel < intMyReferLevel Then
                                        '取って代わる
                                        intUserReferLevel = intMyReferLevel
                                    End If
                                End If
                            End If
                        End If
                    Next


                    ' Cases 0 and 2 leave the level untouched, although the group flags were
                    ' already cleared above.
                    Select Case intEnableCount
                        ' Groups only: the level is switched on and set to the highest group
                        ' level, or 0 if no group qualified. Example: qualifying group levels 2
                        ' and 4 give level 4.
                        Case 1

                            '単純にグループ情報から参照レベル値設定を抽出した結果をユーザー情報に戻す(ただしオンにする)
                            objUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.IsEnableReferLevel = True
                            objUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel = intUserReferLevel


                        ' Both on: the higher of the group level and the current numeric level is
                        ' kept. Example: group levels 2 and 4 with a current level of 5 give 5,
                        ' while a current level of 3 gives 4.
                        Case 3 '参照レベル設定オン
                            '現在設定されている参照レベル値を抽出した結果とグループ情報から参照レベル値設定を抽出した結果をユーザー情報に戻す
                            If IsNumeric(objUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel) Then

                                intMyReferLevel = CInt(objUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel)

                                If intUserReferLevel < intMyReferLevel Then
                                    '取って代わる 実質intUserReferLevelはintMyReferLevel以上になる
                                    intUserReferLevel = intMyReferLevel
                                End If

                            End If

                            ' A non-numeric current level is not compared, so it is simply
                            ' replaced by the group level.
                            objUserInfo.AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel = intUserReferLevel

                        Case Else
                    End Select


                End With
            Next

        End Sub

    End Class

End Namespace
