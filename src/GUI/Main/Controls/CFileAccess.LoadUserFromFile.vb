' Loads user accounts from an import file into the user list of the device in objDeviceInfo, and
' returns a resource message key describing the outcome. It first fills a request from the target
' device: the free-slot count, the names of existing users, the server-auth and track settings,
' and the card type. It then runs the parent form's import and copies the request and result into
' the newer execute objects. On success it finds the first per-format device present in the
' result, converts it to the V511s form and packs each user into a keyed Hashtable for a second
' Execute call. The rows that come back are rebuilt as users, or reused whole for binary files,
' and filtered by authentication server. They then go through template selection, a duplicate card
' check, CUser.AuthUser and validation against the target device.
Imports DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility


Namespace GUI.Main.Controls


    Partial Public Class CFileAccess

#Region "user(authentication)"


        ''' <summary>
        '''ユーザーファイル読み込み処理を行うメソッドです。
        ''' </summary>
        ''' <param name="objDeviceInfo">デバイス情報オブジェクト(CDevice)</param>
        ''' <returns>メッセージキー(String)</returns>
        Public Function LoadUserFromFile(ByRef objDeviceInfo As CDevice) As String

            ' ファイルインポートライブラリ設定要求オブジェクト生成
            Dim objSdkRequest As New DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.CRequest()
            ' ファイルインポートライブラリ戻り値オブジェクト
            Dim objSdkResult As DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.CResult
            ' ファイルインポートライブラリ実行要求オブジェクト生成
            Dim objSdkRequestExecute As New DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.CRequest()
            ' ファイルインポートライブラリ実行戻り値オブジェクト生成
            Dim objSdkResultExecute As New DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.CResult()
            ' ファイルインポートライブラリ
            Dim objSdk As New DRADEVIO.bt.psa.v3.Library.FileImportLibV40.CFileImportController
            ' Message key handed back to the caller. It starts empty and stays empty after a
            ' successful import with accepted users. It also stays empty for any final status the
            ' closing Select Case does not list, so an empty return alone does not prove that
            ' users were added.
            Dim ExStr As String = ""
            ' ユーザー設定用オブジェクト
            Dim objUserData As CDevice

            ' ##########################################################
            ' ファイルインポート実行要求１０３用オブジェクト 設定処理
            ' ##########################################################

            ' 共通情報設定
            Call setCommonSetting(objSdkRequest.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")

            ' インポート制限設定
            With objSdkRequest.ImportLimitSetting
                ' 制限種別(なし)
                .Limit = DRADEVIO.bt.psa.v2.Library.FileImportLib.Constant.Fixed.ELimit.NoLimit

                ' 制限行数には、デバイス情報に設定されている空き件数を設定します
                .LimitMaxRowCount = CUser.GetEmptyCount(objDeviceInfo.DeviceData.Authentication) ' デバイスの空き件数を取得
            End With

            ' インポート項目
            objSdkRequest.ImportItem = DRADEVIO.bt.psa.v2.Library.FileImportLib.Constant.Fixed.EImportItem.Users_Devices

            ' ユーザー要求情報設定
            With objSdkRequest.UserRequestItems
                ' サーバー認証を使用するフラグ
                .AuthTypeServer = myParameterInfo.IsAuthTypeServer(objDeviceInfo)

                ' 追加モードフラグ設定
                .TrackOnWith = myParameterInfo.IsTrackOnWith(objDeviceInfo)

                ' キーリスト　設定
                For Each objUser As CUserInfo In objDeviceInfo.DeviceData.Authentication.UserCollection
                    ' ログインユーザー名がNullの場合は除外
                    If objUser.AuthUserSetting.UserName <> "" And Not objUser.IsDeleted Then
                        ' デバイスデータに存在する場合
                        .KeyList.Add(objUser.AuthUserSetting.UserName)
                    End If
                Next
            End With

            ' ファイル情報の読み込み要求
            objSdkRequest.VersionKey = objDeviceInfo.Key

            ' インポートライブラリ実行
            objSdkResult = myParentForm.FileImportExecute(objSdkRequest)

            ' ファイルインポート実行要求オブジェクトを生成し、
            objSdkRequestExecute.SetV3DataObject(objSdkRequest)

            ' ファイルインポート実行戻り値オブジェクトを生成し、
            objSdkResultExecute.SetV3DataObject(objSdkResult)

            '' ICカード取得フラグ
            If objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica _
                OrElse objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare Then
                ' The first card-ID flag depends only on the target device: it is true when
                ' IsFelica or IsMifare is set. On the success path most format branches overwrite
                ' it after comparing against the file's own flags. The V30, V2 and fallback
                ' branches leave this value in place.
                objSdkRequestExecute.IsImportCardId = True
            Else
                ' For any other card setting, such as IsHid or the PID types, card IDs start out
                ' excluded. This is the value sent if no later branch changes it.
                objSdkRequestExecute.IsImportCardId = False
            End If

            ''カード種別　設定
            If objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica Then      ' felica
                ' The card type comes from the first true flag in this ElseIf chain, so the order
                ' acts as a priority. A device with both IsFelica and IsHid set is sent as Felica,
                ' and reordering the branches changes which type the library receives.
                objSdkRequestExecute.CardType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.Felica
            ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare Then ' Mifare
                objSdkRequestExecute.CardType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.Mifare
            ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid Then      ' ＨＩＤ
                ' IsHid is tested only after IsFelica and IsMifare are both false, so a HID-only
                ' device reaches this branch.
                objSdkRequestExecute.CardType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.hid

            ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral Then ' FCF一般用
                objSdkRequestExecute.CardType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.fcf_general
            ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus Then  ' FCF学認用
                objSdkRequestExecute.CardType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.fcf_campus
            ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc Then
                objSdkRequestExecute.CardType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.ssfc
            ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass Then      ' HID iCLASS
                objSdkRequestExecute.CardType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.hid_iclass
            ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid Then      ' Legic PID
                objSdkRequestExecute.CardType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.legic
            ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid Then     ' Mifare PID
                objSdkRequestExecute.CardType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.mifare_pid
            Else
                ' Other is sent only when none of the nine flags tested above is set.
                objSdkRequestExecute.CardType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.Other
            End If

            ''サーバー認証であるか
            Dim bIsAuthTypeServer As Boolean = myParameterInfo.IsAuthTypeServer(objDeviceInfo)

            'サーバー情報テーブル
            Dim objAuthServerTable As System.Collections.Hashtable = Nothing
            ' Holds the index of the default authentication server. The -1 is only a placeholder:
            ' it is replaced before use whenever bIsAuthTypeServer is true and is never read
            ' otherwise.
            Dim objAuthDefault As Integer = -1
            ' Holds the server name of the row being imported. It is reassigned for each row
            ' inside the server-auth check, so no value carries over between rows.
            Dim sAuthServer As String = ""
            ' Stays true until the first missing-server warning is shown. Both exclusion branches
            ' clear it, so one import shows that warning at most once, however many rows are
            ' dropped.
            Dim bIsNoDisplayMsg As Boolean = True

            ' サーバー情報が取得できた場合
            If bIsAuthTypeServer Then
                ' サーバー一覧テーブル生成
                objAuthServerTable = New Hashtable

                ' サーバー情報初期表示
                objAuthDefault = CInt(objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.DefaultServer)

                ' Walks the configured server list by position from 0 to Count - 1. An empty list
                ' leaves the table empty, and then a row is kept only if its server name equals
                ' the default server's name.
                With objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList
                    ' サーバー情報の設定
                    For i = 0 To (.Count - 1)
                        ' 登録されている場合　設定
                        If .Item(i).IsEntry Then
                            ' Keyed by each registered server's Index, with its name as the value.
                            ' Assigning through Item rather than Add means a repeated Index
                            ' overwrites the earlier name instead of throwing. Later code searches
                            ' only the values, using ContainsValue.
                            objAuthServerTable.Item(.Item(i).Index) = .Item(i).ServerName
                        End If
                    Next
                End With
            End If

            'バージョンに対応したクラスでキャストする
            Dim oDev2 As New DRADEVIO.bt.psa.v2.DataObjectV23.CDevice 'v2 キャストは試みるためのダミー
            ' Each of these objects mainly supplies its format's Key for the ContainsDevice checks
            ' below and holds the data copied out of the result. oDev511s is the shared target:
            ' every branch puts the V511s form there before building user rows.
            Dim oDev41 As New DRADEVIO.bt.psa.v4.DataObjectV41.CDevice 'v4.1
            Dim oDev511s As New DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice 'v5.11s
            Dim oDev401 As New DRADEVIO.bt.psa.v4.DataObjectV401.CDevice 'v4.0.1
            Dim oDev345 As New DRADEVIO.bt.psa.v4.DataObjectV345.CDevice 'v3.4.5
            Dim oDev34 As New DRADEVIO.bt.psa.v4.DataObjectV34.CDevice 'v3.4
            Dim oDev322 As New DRADEVIO.bt.psa.v4.DataObjectV322.CDevice 'v3.22
            Dim oDev40 As New DRADEVIO.bt.psa.v4.DataObjectV40.CDevice 'v4.0
            ' The V32, V31 and V30 objects come from the v3 data namespace, unlike the v4 ones
            ' above. Each branch below casts the stored device to its own matching type.
            Dim oDev32 As New DRADEVIO.bt.psa.v3.DataObjectV32.CDevice 'v3.2
            Dim oDev31 As New DRADEVIO.bt.psa.v3.DataObjectV31.CDevice 'v3.1
            Dim oDev30 As New DRADEVIO.bt.psa.v3.DataObjectV30.CDevice 'v3.0

            '1-1. ファイルインポートライブラリ処理コード
            Select Case objSdkResultExecute.Status
                    ' ファイルインポートライブラリから取得した情報をコードに合わせてキャストする
                Case DRADEVIO.bt.psa.v2.Library.FileImportLib.Constant.Fixed.EStatus.Success

                    ' Branches are tried in a fixed order and only the first key found in the
                    ' result is used. The target device's own key is checked first, and its data
                    ' is cast straight to the V511s CDevice type with no converter.
                    If objSdkResult.ContainsDevice(objDeviceInfo.Key) Then
                        ' キャストされたオブジェクトをインポートライブラリか呼び出す(再Key型可)
                        oDev511s.DeviceDataB02 = CType(objSdkResult.GetDevice(objDeviceInfo.Key), DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice).DeviceDataB02.Copy

                        '2-2. ファイルインポートライブラリ実行コード
                        With objSdkRequestExecute
                            ' 認証装置　C-ICカード情報を設定
                            If (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid) _
                               Then
                                ' Card IDs are imported only when the target and the file's device
                                ' share at least one of the nine card flags. For example, a target
                                ' with IsMifare and a file with only IsFelica gives False.
                                .IsImportCardId = True
                            Else
                                ' With this False, the loop below blanks each user's AuthData and
                                ' leaves out the UserAuthInfo key.
                                .IsImportCardId = False
                            End If

                            'ユーザーデータ設定処理
                            For Each objUser As CUserInfo In oDev511s.DeviceDataB02.Authentication.UserCollection
                                ' Each user gets a fresh table keyed by EUserKey values. Each key
                                ' is added only once, which matters because Hashtable.Add throws
                                ' on a repeated key.
                                Dim objUserInfoData As New System.Collections.Hashtable

                                'ユーザーFileによって追加
                                '設定
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Name, objUser.AuthUserSetting.UserName)
                                ' Name, password, mail address and track name go in under fixed
                                ' EUserKey keys. The text-file path of the second Select reads
                                ' them back by the same keys, so a key renamed here must be
                                ' renamed there too.
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Password, objUser.AuthUserSetting.Password)
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Mail, objUser.AuthUserSetting.Address)
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Track1, objUser.AuthUserSetting.TrackName)
                                ' EditFlag is passed to the library unchanged; this method does
                                ' not read it back.
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.EditFlag, objUser.EditFlag)
                                ' The whole user object is stored under ExtendKey. When the
                                ' library reports a binary file, the second Select takes this
                                ' object back out and adds it directly instead of rebuilding it
                                ' from the separate fields.
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.ExtendKey, objUser)

                                ' カードIDを取り込む/取り込まないの設定
                                If objSdkRequestExecute.IsImportCardId Then
                                    ' Card data travels under UserAuthInfo only when the flag is
                                    ' set. On the text path it is read back into
                                    ' UserAuthData.AuthData.
                                    objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.UserAuthInfo, objUser.UserAuthData.AuthData)
                                Else
                                    ' Otherwise the file's card data is blanked on the user object
                                    ' itself. That is the same object already stored under
                                    ' ExtendKey, so a binary-file import of these users also
                                    ' arrives with no card data.
                                    objUser.UserAuthData.AuthData = ""
                                End If
                                '認証サーバー
                                If bIsAuthTypeServer Then
                                    ' The server name key is added only under server
                                    ' authentication. This matches the later read, which is
                                    ' guarded by the same bIsAuthTypeServer flag.
                                    objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.ServerName, objUser.AuthUserSetting.ServerName)
                                End If
                                'コレクションに追加
                                objSdkRequestExecute.ImportData.DeviceData.UserCollection.Add(objUserInfoData)
                            Next

                            ' Maps the file's authentication-mode string to the library enum using
                            ' exact string matches.
                            Select Case oDev511s.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType
                                Case "Device"
                                    ' Only the literal "Device" selects device authentication.
                                    objSdkRequestExecute.ImportData.DeviceData.AuthType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAuthType.DevisAuth
                                Case "Server"
                                    ' Only the literal "Server" selects server authentication.
                                    objSdkRequestExecute.ImportData.DeviceData.AuthType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAuthType.ServerAuth
                                Case Else
                                    ' Any other string, including an empty one, becomes None.
                                    objSdkRequestExecute.ImportData.DeviceData.AuthType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAuthType.None
                            End Select
                        End With
                    ElseIf objSdkResult.ContainsDevice(oDev41.Key) Then
                        ' Receives the rows and auth type that MakeUserHash builds from the
                        ' converted data. This branch copies them into the execute request instead
                        ' of building the tables inline.
                        Dim UserAuthData As DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter.CDeviceData

                        ' キャストされたオブジェクトをインポートライブラリか呼び出す(再Key型可)
                        oDev41.DeviceDataB02 = CType(objSdkResult.GetDevice(oDev41.Key), DRADEVIO.bt.psa.v4.DataObjectV41.CDevice).DeviceDataB02.Copy

                        '2-2. ファイルインポートライブラリ実行コード
                        With objSdkRequestExecute
                            ' 機種種別を設定する
                            oDev511s.DeviceDataB02 = V41toV511s.CConvertDevice.DataDataToV511s(oDev41.DeviceDataB02)

                            ' 認証装置　C-ICカード情報を設定
                            If (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid) _
                               Then
                                ' Same nine-flag comparison as the direct branch. It runs after
                                ' conversion, so both sides are read through V511s flag
                                ' properties.
                                .IsImportCardId = True
                            Else
                                .IsImportCardId = False
                            End If

                            ' MakeUserHash is passed the converted device and the flag just
                            ' computed. Its UserCollection rows are then appended to the request
                            ' one by one.
                            UserAuthData = MakeUserHash(oDev511s, .IsImportCardId)
                            For Each UserAuthTable As Hashtable In UserAuthData.UserCollection
                                .ImportData.DeviceData.UserCollection.Add(UserAuthTable)
                            Next
                            ' Here the auth type comes from MakeUserHash's result, not from the
                            ' string mapping that the direct, V2 and fallback branches use.
                            .ImportData.DeviceData.AuthType = UserAuthData.AuthType

                        End With

                    ElseIf objSdkResult.ContainsDevice(oDev401.Key) Then
                        ' Same pattern as the V41 branch, using the V401 type and converter. A
                        ' change to one of these sibling branches usually needs the same change in
                        ' the others.
                        Dim UserAuthData As DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter.CDeviceData

                        ' キャストされたオブジェクトをインポートライブラリか呼び出す(再Key型可)
                        oDev401.DeviceDataB02 = CType(objSdkResult.GetDevice(oDev401.Key), DRADEVIO.bt.psa.v4.DataObjectV401.CDevice).DeviceDataB02.Copy

                        '2-2. ファイルインポートライブラリ実行コード
                        With objSdkRequestExecute
                            ' 機種種別を設定する
                            oDev511s.DeviceDataB02 = V401toV511s.CConvertDevice.DataDataToV511s(oDev401.DeviceDataB02)

                            ' 認証装置　C-ICカード情報を設定
                            If (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid) _
                               Then
                                ' True under the same nine-flag rule as the V41 branch.
                                .IsImportCardId = True
                            Else
                                .IsImportCardId = False
                            End If

                            ' The rows and auth type come from MakeUserHash, as in the V41 branch.
                            UserAuthData = MakeUserHash(oDev511s, .IsImportCardId)
                            For Each UserAuthTable As Hashtable In UserAuthData.UserCollection
                                .ImportData.DeviceData.UserCollection.Add(UserAuthTable)
                            Next
                            ' Overwrites whatever auth type SetV3DataObject may have carried over.
                            .ImportData.DeviceData.AuthType = UserAuthData.AuthType

                        End With

                    ElseIf objSdkResult.ContainsDevice(oDev345.Key) Then
                        ' Handles the V345 format in the same way, with its own cast and
                        ' converter.
                        Dim UserAuthData As DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter.CDeviceData

                        ' キャストされたオブジェクトをインポートライブラリか呼び出す(再Key型可)
                        oDev345.DeviceDataB02 = CType(objSdkResult.GetDevice(oDev345.Key), DRADEVIO.bt.psa.v4.DataObjectV345.CDevice).DeviceDataB02.Copy

                        '2-2. ファイルインポートライブラリ実行コード
                        With objSdkRequestExecute
                            ' 機種種別を設定する
                            oDev511s.DeviceDataB02 = V345toV511s.CConvertDevice.DataDataToV511s(oDev345.DeviceDataB02)

                            ' 認証装置　C-ICカード情報を設定
                            If (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid) _
                               Then
                                ' True only when the target and the converted file data share a
                                ' card flag.
                                .IsImportCardId = True
                            Else
                                .IsImportCardId = False
                            End If

                            ' Built from the V511s form, so MakeUserHash sees one data shape
                            ' whichever format the file used.
                            UserAuthData = MakeUserHash(oDev511s, .IsImportCardId)

                            For Each UserAuthTable As Hashtable In UserAuthData.UserCollection
                                .ImportData.DeviceData.UserCollection.Add(UserAuthTable)
                            Next
                            ' The auth type is taken from MakeUserHash for this format as well.
                            .ImportData.DeviceData.AuthType = UserAuthData.AuthType

                        End With

                    ElseIf objSdkResult.ContainsDevice(oDev34.Key) Then
                        ' Handles the V34 format in the same way.
                        Dim UserAuthData As DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter.CDeviceData

                        ' キャストされたオブジェクトをインポートライブラリか呼び出す(再Key型可)
                        oDev34.DeviceDataB02 = CType(objSdkResult.GetDevice(oDev34.Key), DRADEVIO.bt.psa.v4.DataObjectV34.CDevice).DeviceDataB02.Copy

                        '2-2. ファイルインポートライブラリ実行コード
                        With objSdkRequestExecute
                            ' 機種種別を設定する
                            oDev511s.DeviceDataB02 = V34toV511s.CConvertDevice.DataDataToV511s(oDev34.DeviceDataB02)

                            ' 認証装置　C-ICカード情報を設定
                            If (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid) _
                               Then
                                ' The same nine-flag rule as the newer branches decides the flag
                                ' here.
                                .IsImportCardId = True
                            Else
                                .IsImportCardId = False
                            End If

                            ' Rows are appended in the order MakeUserHash returns them.
                            UserAuthData = MakeUserHash(oDev511s, .IsImportCardId)
                            For Each UserAuthTable As Hashtable In UserAuthData.UserCollection
                                .ImportData.DeviceData.UserCollection.Add(UserAuthTable)
                            Next
                            ' The V34 auth type also comes from MakeUserHash.
                            .ImportData.DeviceData.AuthType = UserAuthData.AuthType

                        End With

                        'ここでバージョン別キャスト
                    ElseIf objSdkResult.ContainsDevice(oDev322.Key) Then
                        ' For this older format the card-ID check compares only IsFelica and
                        ' IsMifare. A target with IsHid, for example, never imports card IDs from
                        ' such a file.
                        Dim UserAuthData As DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter.CDeviceData

                        ' キャストされたオブジェクトをインポートライブラリか呼び出す(再Key型可)
                        oDev322.DeviceDataB02 = CType(objSdkResult.GetDevice(oDev322.Key), DRADEVIO.bt.psa.v4.DataObjectV322.CDevice).DeviceDataB02.Copy

                        '2-2. ファイルインポートライブラリ実行コード
                        With objSdkRequestExecute
                            ' 機種種別を設定する
                            oDev511s.DeviceDataB02 = V322toV511s.CConvertDevice.DataDataToV511s(oDev322.DeviceDataB02)

                            ' 認証装置　C-ICカード情報を設定
                            If (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare) Then
                                ' True only for a shared IsFelica or IsMifare flag.
                                .IsImportCardId = True
                            Else
                                ' Any other card flag on the target leads here.
                                .IsImportCardId = False
                            End If

                            ' Receives the narrower two-flag decision just made.
                            UserAuthData = MakeUserHash(oDev511s, .IsImportCardId)

                            For Each UserAuthTable As Hashtable In UserAuthData.UserCollection
                                .ImportData.DeviceData.UserCollection.Add(UserAuthTable)
                            Next
                            ' The V322 auth type comes from MakeUserHash.
                            .ImportData.DeviceData.AuthType = UserAuthData.AuthType

                        End With

                    ElseIf objSdkResult.ContainsDevice(oDev40.Key) Then
                        ' The V40 branch compares three flags: IsFelica, IsMifare and IsHid. The
                        ' remaining six card flags never turn on card-ID import for a file of this
                        ' format.
                        Dim UserAuthData As DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter.CDeviceData

                        ' キャストされたオブジェクトをインポートライブラリか呼び出す(再Key型可)
                        oDev40.DeviceDataB02 = CType(objSdkResult.GetDevice(oDev40.Key), DRADEVIO.bt.psa.v4.DataObjectV40.CDevice).DeviceDataB02.Copy

                        '2-2. ファイルインポートライブラリ実行コード
                        With objSdkRequestExecute
                            ' 機種種別を設定する
                            oDev511s.DeviceDataB02 = V40toV511s.CConvertDevice.DataDataToV511s(oDev40.DeviceDataB02)

                            ' 認証装置　C-ICカード情報を設定
                            If (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHid) Then
                                ' True for a shared IsFelica, IsMifare or IsHid flag.
                                .IsImportCardId = True
                            Else
                                .IsImportCardId = False
                            End If

                            ' The rows reflect the three-flag decision.
                            UserAuthData = MakeUserHash(oDev511s, .IsImportCardId)

                            For Each UserAuthTable As Hashtable In UserAuthData.UserCollection
                                .ImportData.DeviceData.UserCollection.Add(UserAuthTable)
                            Next
                            ' The V40 auth type comes from MakeUserHash.
                            .ImportData.DeviceData.AuthType = UserAuthData.AuthType

                        End With

                    ElseIf objSdkResult.ContainsDevice(oDev32.Key) Then
                        ' The V32 format also compares only IsFelica and IsMifare.
                        Dim UserAuthData As DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter.CDeviceData

                        ' キャストされたオブジェクトをインポートライブラリか呼び出す(再Key型可)
                        oDev32.DeviceDataB02 = CType(objSdkResult.GetDevice(oDev32.Key), DRADEVIO.bt.psa.v3.DataObjectV32.CDevice).DeviceDataB02.Copy

                        '2-2. ファイルインポートライブラリ実行コード
                        With objSdkRequestExecute
                            ' 機種種別を設定する
                            oDev511s.DeviceDataB02 = V32toV511s.CConvertDevice.DataDataToV511s(oDev32.DeviceDataB02)

                            ' 認証装置　C-ICカード情報を設定
                            If (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare) Then
                                ' True only for a shared IsFelica or IsMifare flag.
                                .IsImportCardId = True
                            Else
                                .IsImportCardId = False
                            End If

                            ' MakeUserHash builds the V32 rows from the converted data.
                            UserAuthData = MakeUserHash(oDev511s, .IsImportCardId)

                            For Each UserAuthTable As Hashtable In UserAuthData.UserCollection
                                .ImportData.DeviceData.UserCollection.Add(UserAuthTable)
                            Next

                            ' The V32 auth type comes from MakeUserHash.
                            .ImportData.DeviceData.AuthType = UserAuthData.AuthType
                        End With

                    ElseIf objSdkResult.ContainsDevice(oDev31.Key) Then
                        ' The V31 format uses the same two-flag comparison as V32.
                        Dim UserAuthData As DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter.CDeviceData

                        ' キャストされたオブジェクトをインポートライブラリか呼び出す(再Key型可)
                        oDev31.DeviceDataB02 = CType(objSdkResult.GetDevice(oDev31.Key), DRADEVIO.bt.psa.v3.DataObjectV31.CDevice).DeviceDataB02.Copy

                        '2-2. ファイルインポートライブラリ実行コード
                        With objSdkRequestExecute
                            ' 機種種別を設定する
                            oDev511s.DeviceDataB02 = V31toV511s.CConvertDevice.DataDataToV511s(oDev31.DeviceDataB02)

                            ' 認証装置　C-ICカード情報を設定
                            If (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFelica) _
                               OrElse (objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare AndAlso oDev511s.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifare) Then
                                ' True only for a shared IsFelica or IsMifare flag.
                                .IsImportCardId = True
                            Else
                                .IsImportCardId = False
                            End If

                            ' MakeUserHash builds the V31 rows from the converted data.
                            UserAuthData = MakeUserHash(oDev511s, .IsImportCardId)

                            For Each UserAuthTable As Hashtable In UserAuthData.UserCollection
                                .ImportData.DeviceData.UserCollection.Add(UserAuthTable)
                            Next

                            ' The V31 auth type comes from MakeUserHash.
                            .ImportData.DeviceData.AuthType = UserAuthData.AuthType
                        End With

                    ElseIf objSdkResult.ContainsDevice(oDev30.Key) Then
                        ' V30 data is converted, but no card flags are compared: MakeUserHash is
                        ' always passed False. The request's IsImportCardId keeps the value set
                        ' from the target device before this Select.
                        Dim UserAuthData As DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter.CDeviceData

                        ' キャストされたオブジェクトをインポートライブラリか呼び出す(再Key型可)
                        oDev30.DeviceDataB02 = CType(objSdkResult.GetDevice(oDev30.Key), DRADEVIO.bt.psa.v3.DataObjectV30.CDevice).DeviceDataB02.Copy

                        '2-2. ファイルインポートライブラリ実行コード
                        With objSdkRequestExecute
                            ' 機種種別を設定する
                            oDev511s.DeviceDataB02 = V30toV511s.CConvertDevice.DataDataToV511s(oDev30.DeviceDataB02)

                            ' インポートデータ設定処理
                            UserAuthData = MakeUserHash(oDev511s, False)

                            ' These rows are appended exactly like the other MakeUserHash-based
                            ' branches.
                            For Each UserAuthTable As Hashtable In UserAuthData.UserCollection
                                .ImportData.DeviceData.UserCollection.Add(UserAuthTable)
                            Next

                            ' The V30 auth type comes from MakeUserHash.
                            .ImportData.DeviceData.AuthType = UserAuthData.AuthType
                        End With

                    ElseIf objSdkResult.ContainsDevice(oDev2.Key) Then

                        ' キャストされたオブジェクトをインポートライブラリか呼び出す(再Key型可)
                        oDev2.DeviceDataB02 = CType(objSdkResult.GetDevice(oDev2.Key), DRADEVIO.bt.psa.v2.DataObjectV23.CDevice).DeviceDataB02.Copy

                        '2-2. ファイルインポートライブラリ実行コード
                        With objSdkRequestExecute
                            ' 機種種別を設定する
                            oDev511s.DeviceDataB02 = V23toV511s.CConvertDevice.DataDataToV511s(oDev2.DeviceDataB02)

                            ' ユーザーデータ設定処理
                            For Each objUser As CUserInfo In oDev511s.DeviceDataB02.Authentication.UserCollection
                                ' V2 rows are built inline with only the six basic keys. No
                                ' UserAuthInfo or ServerName entry is added, so on the text path
                                ' those lookups return Nothing, which Hashtable.Item gives for a
                                ' missing key without throwing.
                                Dim objUserInfoData As New System.Collections.Hashtable
                                'コレクションに追加(一旦ロード)
                                '設定
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Name, objUser.AuthUserSetting.UserName)
                                ' The key names match the direct branch, so both feed the same
                                ' read-back code.
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Password, objUser.AuthUserSetting.Password)
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Mail, objUser.AuthUserSetting.Address)
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Track1, objUser.AuthUserSetting.TrackName)
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.EditFlag, objUser.EditFlag)
                                ' The user object is stored under ExtendKey for the binary-file
                                ' path, as in the direct branch.
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.ExtendKey, objUser)

                                ' The table is added straight to the execute request's user
                                ' collection.
                                .ImportData.DeviceData.UserCollection.Add(objUserInfoData)
                            Next

                            ' Same string-to-enum mapping as the direct branch.
                            Select Case oDev511s.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType
                                Case "Device"
                                    objSdkRequestExecute.ImportData.DeviceData.AuthType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAuthType.DevisAuth
                                Case "Server"
                                    objSdkRequestExecute.ImportData.DeviceData.AuthType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAuthType.ServerAuth
                                Case Else
                                    ' Any mode string other than "Device" or "Server" maps to
                                    ' None.
                                    objSdkRequestExecute.ImportData.DeviceData.AuthType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAuthType.None
                            End Select
                        End With

                    ElseIf objSdkResult.ContainsDevice(objSdkResult.DataObject.Key) Then

                        ' キャストされたオブジェクトをインポートライブラリか呼び出す(再Key型可)
                        oDev511s.DeviceDataB02 = V20toV511s.CConvertDevice.DataDataToV511s(CType(objSdkResult.GetDevice(objSdkResult.DataObject.Key), DRADEVIO.bt.psa.v2.DataObject.CDevice).DeviceDataB02).Copy

                        ' Last resort: uses the key the library reports for its own data object
                        ' and converts from the generic V2 DataObject type. If even this key is
                        ' absent, no branch adds rows, and Execute still runs when VersionKey is
                        ' set.
                        With objSdkRequestExecute

                            'ユーザーデータ設定処理
                            For Each objUser As CUserInfo In oDev511s.DeviceDataB02.Authentication.UserCollection
                                ' Rows are built inline like the V2 branch, with no card or server
                                ' entries.
                                Dim objUserInfoData As New System.Collections.Hashtable
                                'ユーザーFileによって追加(一旦ロード)
                                '設定
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Name, objUser.AuthUserSetting.UserName)
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Password, objUser.AuthUserSetting.Password)
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Mail, objUser.AuthUserSetting.Address)
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Track1, objUser.AuthUserSetting.TrackName)
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.EditFlag, objUser.EditFlag)
                                ' The converted user object is stored under ExtendKey here too.
                                objUserInfoData.Add(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.ExtendKey, objUser)
                                'コレクションに追加
                                .ImportData.DeviceData.UserCollection.Add(objUserInfoData)
                            Next

                            ' The auth type is mapped from the converted data's mode string.
                            Select Case oDev511s.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType
                                Case "Device"
                                    objSdkRequestExecute.ImportData.DeviceData.AuthType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAuthType.DevisAuth
                                Case "Server"
                                    objSdkRequestExecute.ImportData.DeviceData.AuthType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAuthType.ServerAuth
                                Case Else
                                    ' The None fallback covers any unrecognised mode string.
                                    objSdkRequestExecute.ImportData.DeviceData.AuthType = DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EAuthType.None
                            End Select
                        End With

                    End If

                    ' VersionKey was copied from objDeviceInfo.Key before the first import. When
                    ' it is Nothing or empty, Execute is skipped and the status set here is what
                    ' the second Select sees.
                    If (objSdkRequest.VersionKey Is Nothing) OrElse "".Equals(objSdkRequest.VersionKey) Then
                        ' Overwrites the status copied by SetV3DataObject, so the Success branch
                        ' of the second Select is not entered.
                        objSdkResultExecute.Status = DRADEVIO.bt.psa.v2.Library.FileImportLib.Constant.Fixed.EStatus.CheckVersionWithFirmwareNothing
                    Else
                        ' The returned object replaces objSdkResultExecute. From here on, its
                        ' Status and DeviceData rows drive the loading below, not the converted
                        ' first result.
                        objSdkResultExecute = objSdk.Execute(objSdkRequestExecute)
                    End If

                    ' ファイルがからの場合
                Case DRADEVIO.bt.psa.v2.Library.FileImportLib.Constant.Fixed.EStatus.FileDataTable
                    ' ユーザーファイルデータ
                    Call V20toV511s.CConvertDevice.DataDataToV511s(objSdkResult.DataObject.DeviceData).Copy()
                    ' Under this status Execute is not called, so objSdkResultExecute keeps the
                    ' status that SetV3DataObject copied.
                    oDev511s.DeviceData = V20toV511s.CConvertDevice.DataDataToV511s(objSdkResult.DataObject.DeviceData).Copy

            End Select

            ' 読み込んだファイルのデータ
            objUserData = New CDevice

            ' Counts accepted users. Binary-loaded rows are always counted; text rows are counted
            ' only when the server check keeps them.
            Dim nUserCount As Integer = 0

            ' Statuses not listed here fall through with ExStr still empty. This includes any
            ' status the first Select left unchanged.
            Select Case objSdkResultExecute.Status
                ' Only this status reads rows from the result.
                Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EStatus.Success 'ファイル読み込み成功
                    ' Walks the tables the library returned, one per user in the file.
                    For Each hstImportData As System.Collections.Hashtable In objSdkResultExecute.DeviceData.UserCollection
                        ' インポート対象データ
                        Dim objImportUser As New CUserInfo
                        ' Starts true and is cleared only by the server-name checks. Without
                        ' server authentication, every text row is accepted.
                        Dim bIsImportData As Boolean = True

                        ' The result's FileClass chooses between two paths. One rebuilds a user
                        ' from the table fields; the other reuses the object stored under
                        ' ExtendKey.
                        If IsLoadedBinFile(objSdkResultExecute.FileClass) = False Then
                            ' Builds a new CUserInfo from the separate fields. The ExtendKey
                            ' object is not used on this path.
                            With objImportUser
                                'ユーザー設定
                                ' ユーザー名
                                .AuthUserSetting.UserName = CStr(hstImportData.Item(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Name))
                                ' パスワード
                                .AuthUserSetting.Password = CStr(hstImportData.Item(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Password))
                                ' メールアドレス
                                .AuthUserSetting.Address = CStr(hstImportData.Item(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Mail))
                                ' トラック１
                                .AuthUserSetting.TrackName = CStr(hstImportData.Item(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.Track1))

                                'カード
                                .UserAuthData.AuthData = CStr(hstImportData.Item(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.UserAuthInfo))
                                ' The card data type comes from the target device's setting, not
                                ' from the file.
                                .UserAuthData.AuthDataType = objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.AuthDataType

                                ' もし、サーバー認証である場合の、特殊処理
                                If bIsAuthTypeServer Then
                                    '****************************************************************************
                                    ' サーバー名の検証　
                                    '****************************************************************************
                                    ' サーバー名の設定
                                    sAuthServer = CStr(hstImportData.Item(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.ServerName)) ' サーバー名 

                                    ' ユーザー情報の確認 ユーザー名は必ず必要
                                    If Not objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList(objAuthDefault).ServerName.Equals(sAuthServer) _
                                        AndAlso Not objAuthServerTable.ContainsValue(sAuthServer) Then
                                        ' 表示確認メッセージ
                                        If bIsNoDisplayMsg Then

                                            ' A row is dropped when its server name matches
                                            ' neither the default server's name nor any registered
                                            ' name in objAuthServerTable. The default name is
                                            ' found in the server list by objAuthDefault. Example:
                                            ' default name S1 and table {S1, S2}; a row naming S3
                                            ' is dropped and triggers this warning, while a row
                                            ' naming S2 is kept.
                                            MessageBox.Show(CResource.GetResource("Message_DisableAddUserCozSeverMissing", "", ""), _
                                                            Application.ProductName, _
                                                            MessageBoxButtons.OK, _
                                                            MessageBoxIcon.Exclamation)
                                            ' メッセージは１回のみ表示
                                            bIsNoDisplayMsg = False
                                        End If
                                        ' 取込対象から除外 
                                        bIsImportData = False

                                    ElseIf sAuthServer = "" Then
                                        ' 表示確認メッセージ
                                        If bIsNoDisplayMsg Then

                                            ' This empty-name test is reached only when the first
                                            ' test passed, that is, when the default or a
                                            ' registered server name is itself empty; such rows
                                            ' are still dropped. The row's server name is then
                                            ' written onto the object anyway, but a dropped object
                                            ' is never added.
                                            MessageBox.Show(CResource.GetResource("Message_DisableAddUserCozSeverMissing", "", ""), _
                                                            Application.ProductName, _
                                                            MessageBoxButtons.OK, _
                                                            MessageBoxIcon.Exclamation)
                                            ' メッセージは１回のみ表示
                                            bIsNoDisplayMsg = False
                                        End If
                                        ' 取込対象から除外 
                                        bIsImportData = False
                                    End If

                                    ' ユーザー認証サーバー名は必ず保存を行う
                                    .AuthUserSetting.ServerName = CStr(hstImportData.Item(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.ServerName)) ' サーバ
                                    '****************************************************************************
                                End If

                            End With

                            ' Only accepted rows are counted and added. So nUserCount equal to 0
                            ' after the loop means every row was dropped or the file had none.
                            If bIsImportData Then
                                ' Incremented only for kept rows, which keeps the count in step
                                ' with the added users.
                                nUserCount += 1
                                ' Accepted users go into a separate CDevice, not into
                                ' objDeviceInfo. CUser.AuthUser later receives both collections.
                                objUserData.DeviceData.Authentication.UserCollection.Add(objImportUser)
                            End If
                        Else
                            ' BINファイルからの読み込み
                            nUserCount += 1
                            ' Binary path: the user object stored under ExtendKey is reused as it
                            ' is, counted unconditionally, and skips the server-name filter.
                            Dim loadUser As CUserInfo = CType(hstImportData.Item(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.ExtendKey), CUserInfo)
                            ' Clearing AuthNo affects the same object that is added next, because
                            ' CType and DirectCast on a reference type return the same instance.
                            ' Every binary-loaded user therefore enters with an empty AuthNo.
                            loadUser.AuthUserSetting.AuthNo = ""
                            ' Adds that same cleared object to the imported collection.
                            objUserData.DeviceData.Authentication.UserCollection.Add(DirectCast(hstImportData.Item(DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EUserKey.ExtendKey), CUserInfo))
                        End If
                    Next

                    ' Template selection applies only to rows rebuilt from a text file.
                    ' Binary-loaded users keep the settings stored in their objects.
                    If IsLoadedBinFile(objSdkResultExecute.FileClass) = False Then
                        ' It also needs at least one accepted row; with none, the template step is
                        ' skipped.
                        If nUserCount > 0 Then
                            'テンプレート処理
                            CTemplateAccess.SelectUser(objUserData.DeviceData.Authentication.UserCollection, objDeviceInfo, myParameterInfo)
                        End If
                    End If

                    ' MFPデータの持つカード番号が重複していた場合
                    If CUser.IsDuplicate_IcCard(objUserData.DeviceData.Authentication.UserCollection, _
                                                objDeviceInfo.DeviceData.Authentication.UserCollection, _
                                                objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod) Then
                        ' Shown as a warning only. The import continues and the returned message
                        ' key is unaffected.
                        MessageBox.Show(CResource.GetResource("Message_Duplicate_IcCard", "", ""), _
                                        Application.ProductName, _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Exclamation)
                    End If

                    ' 認証端末と読み込みファイルの認証タイプが同じ場合
                    Dim paraNo As Integer
                    ' CUser.AuthUser receives the accepted users and the target's own collection,
                    ' with False. Its integer result, not nUserCount, decides between success and
                    ' load failure below. ImportDataValidator then runs on the target collection
                    ' whatever paraNo is.
                    paraNo = CUser.AuthUser(objUserData.DeviceData.Authentication.UserCollection, _
                                            objDeviceInfo.DeviceData.Authentication.UserCollection, False, objDeviceInfo)

                    ' データ入力チェック
                    CUser.ImportDataValidator(objDeviceInfo.DeviceData.Authentication.UserCollection, _
                                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                        objDeviceInfo.DeviceData.Authentication.AuthSetting, _
                                        objDeviceInfo.DeviceData.Authentication.TrackCollection, _
                                        CUser.IsVisibleTrackSetting(objDeviceInfo), _
                                        objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting)

                    ' Worked cases: paraNo 3 with nUserCount 3 gives an empty key; nUserCount 0
                    ' gives the no-data key; paraNo 0 with nUserCount 2 gives the load-failure
                    ' key. A negative paraNo with users matches none of the tests, so ExStr stays
                    ' empty.
                    If paraNo > 0 AndAlso nUserCount > 0 Then
                        ' An empty key tells the caller there is nothing to report.
                        ExStr = ""
                    ElseIf nUserCount = 0 Then
                        ' This test comes before paraNo = 0, so an import with no accepted rows
                        ' always reports empty file data, even when paraNo is also 0.
                        ExStr = "Message_FailedFileDataNothing"
                    ElseIf paraNo = 0 Then
                        ' Reached only when users were accepted but AuthUser returned 0.
                        ExStr = "Message_FailedDataLoad"
                    End If

                ' A user cancel maps to its own key. No rows are read, so the target's collection
                ' is not passed to AuthUser.
                Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EStatus.Cancel 'キャンセル
                    ' Cancel message key.
                    ExStr = "Message_CancelDataLoad"
                ' A BtNG status is reported with the same general load-failure key that a zero
                ' paraNo produces.
                Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EStatus.BtNG
                    ' Shared load-failure key.
                    ExStr = "Message_FailedDataLoad"
                ' A missing file gets its own key.
                Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EStatus.FileNotExist
                    ' Empty or missing file message key.
                    ExStr = "Message_FailedFileEmpty"
                ' Empty file data from Execute reports the same key as a successful read with no
                ' accepted rows.
                Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EStatus.FileDataTable
                    ' Same no-data key as the nUserCount = 0 case.
                    ExStr = "Message_FailedFileDataNothing"
                ' An unreadable file layout is reported as a format error.
                Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EStatus.FileFormat
                    ' Format error message key.
                    ExStr = "Message_FailedFileFormat"
                ' An invalid file selection has its own key.
                Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EStatus.FileInvalid
                    ' File selection error message key.
                    ExStr = "Message_FailedFileSelect"
                ' Covers a file the library reports as in use.
                Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EStatus.FileIsUsing
                    ' File-in-use message key.
                    ExStr = "Message_FailedFileUsing"
                ' A binary file whose password does not match is reported separately from other
                ' binary errors.
                Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EStatus.BinFilePasswordError
                    ' Password mismatch message key.
                    ExStr = "Message_FailedFileUnmatchPassword"
                ' A binary file of a version the library does not know is reported as an
                ' unsupported format.
                Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.EStatus.BinFileUnknownVersionError
                    ' Unsupported format message key.
                    ExStr = "Message_FailedFileUnsuportedFormat"

            End Select
            ' Returns the resource key for the caller to look up and show. An empty string means
            ' there is nothing to report.
            Return ExStr
        End Function

#End Region

    End Class
End Namespace
