' Answers yes/no questions about what a target device supports and which authentication screens
' apply, and maps setting codes to display text for the parameter GUI. The device checks walk the
' CDevice data tree and return False on any exception, so a missing branch reads as "not
' supported". The authentication checks switch on CAuthSetting.SimpleAuthenticateMode or on raw
' type strings. The remaining members refresh or rebuild the MDI child views stored in
' myAbstractMfpView and the list column sets kept in the class fields. CreateListColumn must run
' before those column fields are read.
Imports System.Runtime.InteropServices
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI

    Partial Public Class CParameterInfo

#Region "Enum"

        ''' <summary>
        ''' Per-node state for the parameter tree; the numeric values are fixed so they can be
        ''' stored and compared as integers.
        ''' </summary>
        Private Enum NodeType
            Normal = 0  ' 通常
            Edited = 1  ' 編集された
            OnError = 2  ' エラーあり
        End Enum

        ' Abbr関連一覧表示種別
        Public Enum AbbrType
            ''' <summary>
            ''' Selects the speed dial list among the abbreviation-related list displays.
            ''' </summary>
            SpeedDial = 0
            ''' <summary>
            ''' Selects the program key list among the abbreviation-related list displays.
            ''' </summary>
            ProgramKey = 1
        End Enum
        ''' <summary>
        ''' How an empty data area is labelled: plain empty display, or a notice that the maximum
        ''' count was exceeded.
        ''' </summary>
        Public Enum DataEmptyStatus
            Normal = 0       '通常表示
            LimitOver = 1    '最大数を超えた場合
        End Enum

        ''' <summary>
        ''' Whether a display-mode entry holds data, so the view can choose between showing the
        ''' entry and showing an empty placeholder.
        ''' </summary>
        Public Enum DataExistStatus
            ExistEntryData = 0      '情報データ有（表示モード）
            NoEntryData = 1         '情報データ無（表示モード）
        End Enum

#End Region

        ''' <summary>
        ''' BoxFieryのサポート状況を返す
        ''' </summary>
        ''' <param name="objDeviceInfo"></param>
        ''' <returns>
        '''     True: サポート
        '''     False: 未サポート
        ''' </returns>
        ''' <remarks></remarks>
        Public Function IsSupportBoxFiery(ByVal objDeviceInfo As CDevice) As Boolean
            ' The device argument is never read, so every device reports Box Fiery as unsupported.
            Try
                Return False
            Catch ex As Exception
                Return False
            Finally
            End Try
        End Function

        ''' <summary>
        ''' IFaxのサポート状況を返す
        ''' </summary>
        ''' <param name="objDeviceInfo">対象機器情報</param>
        ''' <returns>
        '''   True: サポート(IfaxMode)
        '''   False: サポートしていない
        ''' </returns>
        ''' <remarks></remarks>
        Public Function IsSupportIfax(ByVal objDeviceInfo As CDevice) As Boolean
            ' Any failure while walking DeviceData down to SupportFunction, such as a missing
            ' branch, is caught below and reported as unsupported.
            Try
                ' 装置情報よりサポート状況を取得する
                Dim objSupportFunction As Device.AdminSetting.DetailInfo.CSupportFunction = objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction

                ' The result is the device's own IsSupportIfax flag; no other setting is
                ' consulted.
                Return objSupportFunction.IsSupportIfax

            Catch ex As Exception

                Return False

            Finally

            End Try
        End Function

        ''' <summary>
        ''' SipFaxのサポート状況を返す
        ''' </summary>
        ''' <param name="objDeviceInfo">対象機器情報</param>
        ''' <returns>
        ''' True: サポート
        ''' False: サポートしていない
        ''' </returns>
        ''' <remarks>
        ''' SipFax
        ''' </remarks>
        Public Function IsSupportSipFax(ByVal objDeviceInfo As CDevice) As Boolean
            ' SIP fax needs three things together: fax support, a SIP adapter, and a permanent
            ' network fax type of exactly "SipFax".
            Try
                Dim objDeviceAdminSetting As Device.CDeviceAdminSetting = objDeviceInfo.DeviceData.DeviceAdminSetting
                ' Each condition is tested in turn, so a device without fax never reaches the
                ' adapter or type checks.
                If objDeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax = True Then
                    If objDeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportSipAdapter = True Then
                        ' The string must match exactly; any other type value, such as
                        ' "IPAddressFax", falls through to False.
                        If objDeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "SipFax" Then
                            Return True
                        End If
                    End If
                End If

                ' Reached when any of the three conditions fails.
                Return False

            Catch ex As Exception

                ' A missing part of the settings tree throws, and the exception is turned into
                ' "not supported".
                Return False

            Finally

            End Try
        End Function

        ''' <summary>
        ''' IPAddressFaxのサポート状況を返す
        ''' </summary>
        ''' <param name="objDeviceInfo">対象機器情報</param>
        ''' <returns>
        ''' True: サポート
        ''' False: サポートしていない
        ''' </returns>
        ''' <remarks>
        ''' IPAddressFax
        ''' </remarks>
        Public Function IsSupportIPAddressFax(ByVal objDeviceInfo As CDevice) As Boolean
            ' Unlike the SIP check, IP address fax does not look at the SIP adapter flag; only fax
            ' support and the network fax type are tested.
            Try
                Dim objDeviceAdminSetting As Device.CDeviceAdminSetting = objDeviceInfo.DeviceData.DeviceAdminSetting
                If objDeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax = True Then
                    ' Requires the exact type string "IPAddressFax", so a device set to "SipFax"
                    ' returns False here.
                    If objDeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "IPAddressFax" Then
                        Return True
                    End If
                End If
                ' Reached when the device has no fax support or its network fax type is some other
                ' value.
                Return False
            Catch ex As Exception
                ' Exceptions from the settings chain are reported as not supported.
                Return False
            Finally

            End Try
        End Function

        ''' <summary>
        ''' ワンタッチのメール宛先種別が対象機器でサポートされているかを調べる
        ''' </summary>
        ''' <param name="objProgramKey">ワンタッチのメール宛先種別</param>
        ''' <param name="objDeviceInfo">対象機器情報</param>
        ''' <returns>
        ''' True: サポート
        ''' False: サポートされていない
        ''' </returns>
        ''' <remarks></remarks>
        Public Function IsSupportAbbr(ByVal objProgramKey As CProgramKey, ByVal objDeviceInfo As CDevice) As Boolean
            ' Resolves the speed dial that the program key points to and asks IsEnableSendMode
            ' whether that entry's send mode is usable on this device.
            Try
                ' AbbrNo is a one-based number held as text.
                Dim strAbbrNo As String = objProgramKey.SendConfiguration.AddressInfo.AbbrNo
                ' The one-based number is shifted to a zero-based index: "3" becomes item 2. A
                ' non-numeric value or an out-of-range number throws and ends in the Catch.
                Dim objAbbr As CAbbr = objDeviceInfo.DeviceData.Address.AbbrCollection.Item(CInt(strAbbrNo) - 1)
                ' The first argument is an empty string and the last is Nothing; only the speed
                ' dial's send mode and the device are passed in.
                If IsEnableSendMode("", objAbbr.SendConfiguration.AddressInfo.SendMode, objDeviceInfo, Nothing) Then
                    Return True
                End If
                objAbbr = Nothing
                ' Reached when the referenced speed dial's send mode is not enabled.
                Return False

            Catch ex As Exception

                ' A bad or missing speed dial number, or a missing data branch, yields False.
                Return False

            Finally

            End Try
        End Function

        ''' <summary>
        ''' グループの宛先種別が対象機器でサポートされているかを調べる
        ''' </summary>
        ''' <param name="objProgramKey">ワンタッチの宛先種別</param>
        ''' <param name="objDeviceInfo">対象機器情報</param>
        ''' <returns>
        ''' True: サポート
        ''' False: サポートされていない
        ''' </returns>
        ''' <remarks></remarks>
        Public Function IsSupportGroup(ByVal objProgramKey As CProgramKey, ByVal objDeviceInfo As CDevice) As Boolean
            ' A group counts as supported when at least one of its member speed dials has a send
            ' mode that IsEnableSendMode accepts.
            Try
                Dim strCompName As String
                ' GroupAbbrNo is a one-based number held as text, converted the same way as in
                ' IsSupportAbbr.
                Dim strAbbrNo As String = objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo
                ' For example, group "1" is read from index 0 of GroupAbbrCollection.
                Dim objGroup As CGroupAbbr = objDeviceInfo.DeviceData.Address.GroupAbbrCollection.Item(CInt(strAbbrNo) - 1)
                ' Each member is a one-based speed dial number as text; the loop stops at the
                ' first member whose send mode passes.
                For Each strCompName In objGroup.AbbrNoList
                    ' A member number that is not numeric or is out of range throws, and the whole
                    ' check returns False through the Catch even if later members would have
                    ' passed.
                    Dim objAbbr As CAbbr = objDeviceInfo.DeviceData.Address.AbbrCollection.Item(CInt(strCompName) - 1)
                    If IsEnableSendMode("", objAbbr.SendConfiguration.AddressInfo.SendMode, objDeviceInfo, Nothing) Then
                        Return True
                    End If
                Next
                objGroup = Nothing
                ' Reached when the group has no members or no member passed; an empty AbbrNoList
                ' therefore gives False.
                Return False

            Catch ex As Exception

                ' Any conversion, lookup or navigation failure yields False.
                Return False

            Finally

            End Try
        End Function

        ''' <summary>
        ''' 機器がトラックタイプ(パスワードのみ)をサポートしているか調べる
        ''' </summary>
        ''' <param name="objDeviceInfo">対象機器情報</param>
        ''' <returns>
        ''' True: サポート
        ''' False: サポートされていない
        ''' </returns>
        ''' <remarks></remarks>
        Public Function IsTrackTypePassword(ByVal objDeviceInfo As CDevice) As Boolean
            ' There is no Try here, so a missing Authentication or AuthSetting branch throws to
            ' the caller instead of returning False.
            If objDeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = _
                CAuthSetting.EAuthModeSimple.TrackPasswordOnly Then
                Return True
            End If
            Return False
        End Function
        ''' <summary>
        ''' 機器が認証タイプ(Server)をサポートしているか調べる
        ''' </summary>
        ''' <param name="objDeviceInfo">対象機器情報</param>
        ''' <returns>
        ''' True: サポート(Server)
        ''' False: サポートされていない
        ''' </returns>
        ''' <remarks></remarks>
        Public Function IsAuthTypeServer(ByVal objDeviceInfo As CDevice) As Boolean
            ' Compares the device's AuthMode.AuthType text with exactly "Server"; a missing branch
            ' throws to the caller.
            If objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
                Return True
            End If
            Return False
        End Function

        ''' <summary>
        ''' Trackタイプがサポートしているか調べる
        ''' </summary>
        ''' <param name="objDeviceInfo">対象機器情報</param>
        ''' <returns>
        ''' True: サポート(OnWithUserAuthentication)
        ''' False: サポートされていない
        ''' </returns>
        ''' <remarks></remarks>
        Public Function IsTrackOnWith(ByVal objDeviceInfo As CDevice) As Boolean
            ' True only when the device's TrackType text is exactly "OnWithUserAuthentication";
            ' exceptions are not caught.
            If objDeviceInfo.DeviceData.Authentication.AuthSetting.TrackMode.TrackType = "OnWithUserAuthentication" Then
                Return True
            End If
            Return False
        End Function

        ''' <summary>
        ''' 書き込みボタンの使用可否を設定する
        ''' </summary>
        ''' <param name="blnEnabled">有効/無効状態</param>
        ''' <remarks></remarks>
        Public Sub SetEnabledWriteButton(ByVal blnEnabled As Boolean)
            ' The toolbar write button and the device view's write menu item are always switched
            ' together so the two entry points stay in step.
            myWriteButton.Enabled = blnEnabled
            myFDeviceView.mnuWriteToDevice.Enabled = blnEnabled
        End Sub

#Region "認証方式表示名称取得"
        ''' <summary>
        ''' 認証方式表示名称取得
        ''' </summary>
        ''' <param name="objAuthSetting">対象項目情報</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetAuthModeDisplayExpression(ByVal objAuthSetting As Device.UserAuth.CAuthSetting) As String
            ' Maps each simple authentication mode to a resource string; MultiServerAuth and any
            ' unlisted mode, MultiServerAuthForCardOnly included, give an empty string.
            Select Case objAuthSetting.SimpleAuthenticateMode
                Case Device.UserAuth.CAuthSetting.EAuthModeSimple.None
                    'サーバー認証なし
                    Return CResource.GetResource("AuthModeSimple_None", "", "")
                Case Device.UserAuth.CAuthSetting.EAuthModeSimple.TrackAccount
                    'Trackのみ認証
                    Return CResource.GetResource("AuthModeSimple_TrackAccount", "", "")
                Case Device.UserAuth.CAuthSetting.EAuthModeSimple.TrackPasswordOnly
                    'TrackのみPW認証
                    Return CResource.GetResource("AuthModeSimple_TrackPasswordOnly", "", "")
                Case Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuth
                    'User認証
                    Return CResource.GetResource("AuthModeSimple_UserAuth", "", "")
                Case Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuthAndTrack
                    'User認証 + Track(パスワードは任意
                    Return CResource.GetResource("AuthModeSimple_UserAuthAndTrack", "", "")
                Case Device.UserAuth.CAuthSetting.EAuthModeSimple.MultiServerAuth
                    'Multi Server Auth
                    Return ""
                Case Else
                    Return ""
            End Select
        End Function
#End Region

#Region "認証タイプごとの各種設定内容可否"

        ''' <summary>
        ''' サーバー認証の項目が活性かどうか
        ''' </summary>
        ''' <param name="objAuthSetting">対象項目情報</param>
        ''' <returns>
        ''' True:   入力(選択)可能
        ''' False:  入力(選択)不可
        ''' </returns>
        ''' <remarks></remarks>
        Public Function DoAuthServerSetting(ByVal objAuthSetting As CAuthSetting) As Boolean
            ' Server authentication items stay editable for every mode except
            ' MultiServerAuthForCardOnly.
            Select Case objAuthSetting.SimpleAuthenticateMode
                Case CAuthSetting.EAuthModeSimple.MultiServerAuthForCardOnly
                    Return False
                Case Else
                    Return True
            End Select
        End Function

        ''' <summary>
        ''' ユーザー登録するかどうか
        ''' </summary>
        ''' <param name="objAuthSetting">対象項目情報</param>
        ''' <returns>
        ''' True:   ユーザー登録する(活性)
        ''' False:  ユーザー登録しない(非活性)
        ''' </returns>
        ''' <remarks></remarks>
        Public Function DoUserSetting(ByVal objAuthSetting As CAuthSetting) As Boolean
            ' User registration is enabled only for UserAuth and UserAuthAndTrack; every other
            ' mode, unlisted ones included, disables it.
            Select Case objAuthSetting.SimpleAuthenticateMode
                Case CAuthSetting.EAuthModeSimple.None
                    Return False

                Case CAuthSetting.EAuthModeSimple.TrackAccount
                    Return False

                Case CAuthSetting.EAuthModeSimple.TrackPasswordOnly
                    Return False

                Case CAuthSetting.EAuthModeSimple.UserAuth
                    Return True

                Case CAuthSetting.EAuthModeSimple.UserAuthAndTrack
                    Return True

                Case CAuthSetting.EAuthModeSimple.MultiServerAuth
                    Return False

                Case Else
                    Return False

            End Select
        End Function


        ''' <summary>
        ''' トラック登録するかどうか
        ''' </summary>
        ''' <param name="objAuthSetting">対象項目情報</param>
        ''' <returns>
        ''' True:   トラック登録する(活性)
        ''' False:  トラック登録しない(非活性)
        ''' </returns>
        ''' <remarks></remarks>
        Public Function DoTrackSetting(ByVal objAuthSetting As CAuthSetting) As Boolean
            ' Track registration is enabled for TrackAccount, TrackPasswordOnly and
            ' UserAuthAndTrack; UserAuthAndTrack is the one mode where this and DoUserSetting are
            ' both True.
            Select Case objAuthSetting.SimpleAuthenticateMode
                Case CAuthSetting.EAuthModeSimple.None
                    Return False

                Case CAuthSetting.EAuthModeSimple.TrackAccount
                    Return True

                Case CAuthSetting.EAuthModeSimple.TrackPasswordOnly
                    Return True

                Case CAuthSetting.EAuthModeSimple.UserAuth
                    Return False

                Case CAuthSetting.EAuthModeSimple.UserAuthAndTrack
                    Return True

                Case CAuthSetting.EAuthModeSimple.MultiServerAuth
                    Return False

                Case Else
                    Return False

            End Select
        End Function


        ''' <summary>
        ''' 機器認証設定を行うかどうか
        ''' </summary>
        ''' <param name="objAuthSetting">対象項目情報</param>
        ''' <returns>
        ''' True:   設定する
        ''' False:  設定しない
        ''' </returns>
        ''' <remarks></remarks>
        Public Function DoAuthSetting(ByVal objAuthSetting As CAuthSetting) As Boolean
            ' Device authentication settings are off for None and both multi-server modes and on
            ' for the track and user modes.
            Select Case objAuthSetting.SimpleAuthenticateMode
                Case CAuthSetting.EAuthModeSimple.None
                    Return False

                Case CAuthSetting.EAuthModeSimple.TrackAccount
                    Return True

                Case CAuthSetting.EAuthModeSimple.TrackPasswordOnly
                    Return True

                Case CAuthSetting.EAuthModeSimple.UserAuth
                    Return True

                Case CAuthSetting.EAuthModeSimple.UserAuthAndTrack
                    Return True

                Case CAuthSetting.EAuthModeSimple.MultiServerAuth

                    Return False
                Case CAuthSetting.EAuthModeSimple.MultiServerAuthForCardOnly

                    Return False

                Case Else
                    ' Unlike the other mode checks, an unlisted mode falls to True here, so a new
                    ' mode value enables device authentication settings by default.
                    Return True

            End Select
        End Function
#End Region

        ''' <summary>
        ''' 認証デバイスごとの追加情報表示を行うか調べる
        ''' </summary>
        ''' <param name="objAuthDeviceSetting">対象項目情報</param>
        ''' <returns>
        ''' True:   表示を行う
        ''' False:  表示を行わない
        ''' </returns>
        ''' <remarks></remarks>
        Public Function ShowAuthDeviceInfo(ByVal objAuthDeviceSetting As CAuthDeviceSetting) As Boolean
            ' Extra per-device information is shown when the authentication device is biometric or
            ' card based; OrElse skips the card check once biometric is True.
            If objAuthDeviceSetting.IsBiometric() OrElse _
               objAuthDeviceSetting.IsCardAuth() Then
                Return True
            End If

            Return False
        End Function

        ''' <summary>
        ''' 認証方式はサーバーかどうか
        ''' </summary>
        ''' <param name="strAuthType"></param>
        ''' <returns>
        ''' 認証方式はサーバー：True
        ''' 上記以外         ：False
        ''' </returns>
        ''' <remarks></remarks>
        Public Function IsAuthTypeServer(ByVal strAuthType As String) As Boolean
            ' String overload of IsAuthTypeServer for callers that already hold the type text; the
            ' match is exact, so "server" in another case does not count.
            If strAuthType = "Server" Then
                Return True
            End If
            Return False
        End Function

        ''' <summary>
        ''' サーバー認証の種別はActiveDirectoryかどうか
        ''' </summary>
        ''' <param name="strAuthType"></param>
        ''' <param name="strServerType"></param>
        ''' <returns>
        ''' サーバー認証の種別はActiveDirectory：True
        ''' 上記以外         ：False
        ''' </returns>
        ''' <remarks></remarks>
        Public Function IsActiveDirectory(ByVal strAuthType As String, ByVal strServerType As String) As Boolean
            ' Both the authentication type and the server type must match; a server type of
            ' "ActiveDirectory" with any type other than "Server" still gives False.
            If strAuthType = "Server" Then
                If strServerType = "ActiveDirectory" Then
                    Return True
                End If
            End If
            Return False
        End Function
        ''' <summary>
        ''' サーバー認証の種別はNDSかどうか
        ''' </summary>
        ''' <param name="strAuthType"></param>
        ''' <param name="strServerType"></param>
        ''' <returns>
        ''' サーバー認証の種別はNDS：True
        ''' 上記以外    ：False
        ''' </returns>
        ''' <remarks></remarks>
        Public Function IsNDS(ByVal strAuthType As String, ByVal strServerType As String) As Boolean
            ' Matches the server type text "Nds"; "NdsOverTcpIp" does not match here and is tested
            ' by IsNDSOverTcpip.
            If strAuthType = "Server" Then
                If strServerType = "Nds" Then
                    Return True
                End If
            End If
            Return False
        End Function
        ''' <summary>
        ''' サーバー認証の種別はNDS_IPかどうか
        ''' </summary>
        ''' <param name="strAuthType"></param>
        ''' <param name="strServerType"></param>
        ''' <returns>
        ''' サーバー認証の種別がNDS_IP：True
        ''' 上記以外        ：False
        ''' </returns>
        ''' <remarks></remarks>
        Public Function IsNDSOverTcpip(ByVal strAuthType As String, ByVal strServerType As String) As Boolean
            ' True only for type "Server" together with the server type text "NdsOverTcpIp".
            If strAuthType = "Server" Then
                If strServerType = "NdsOverTcpIp" Then
                    Return True
                End If
            End If
            Return False
        End Function
        ''' <summary>
        ''' サーバー認証の種別はNTLMかどうか
        ''' </summary>
        ''' <param name="strAuthType"></param>
        ''' <param name="strServerType"></param>
        ''' <returns>
        ''' サーバー認証の種別はNTLM：True
        ''' 上記以外        ：False
        ''' </returns>
        ''' <remarks></remarks>
        Public Function IsNTLM(ByVal strAuthType As String, ByVal strServerType As String) As Boolean
            ' Matches the single text "Ntlm"; the NTLM version is not considered in this check.
            If strAuthType = "Server" Then
                If strServerType = "Ntlm" Then
                    Return True
                End If
            End If
            Return False
        End Function

        ''' <summary>
        ''' After a speed dial is deleted, refreshes the view held in slot 9 (handled as
        ''' MfpGroupSetting by UpdateListViewItem) and the program key view, since both can list
        ''' speed dial numbers.
        ''' </summary>
        Public Sub UpdateListViewByDeleteSpeedDial()
            UpdateListViewItem(9)
            UpdateListViewItem(TreeItem_ProgramKeySetting)
        End Sub

        ''' <summary>
        ''' After a group is deleted, only the program key view is refreshed.
        ''' </summary>
        Public Sub UpdateListViewByDeleteGroupAbbr()

            UpdateListViewItem(TreeItem_ProgramKeySetting)

        End Sub

        ''' <summary>
        ''' ユーザー情報の一覧表示更新をおこなう
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub UpdateListViewByDeleteTrackAuth()

            ' Slot 6 is the user setting view; its list is redrawn so deleted track or user
            ' entries disappear.
            UpdateListViewItem(6)

        End Sub

        ''' <summary>
        ''' Refreshes one MDI child view by its slot number in myAbstractMfpView. Only slots 9, 10
        ''' and 6 do anything; an empty slot or any other number is ignored.
        ''' </summary>
        Private Sub UpdateListViewItem(ByVal intFunctionItem As Integer)
            ' A view that has not been created yet is skipped instead of being built here.
            If myAbstractMfpView(intFunctionItem) IsNot Nothing Then
                Select Case intFunctionItem
                    Case 9
                        ' Slot 9 is cast to MfpGroupSetting; a view of another type in that slot
                        ' would throw InvalidCastException.
                        Dim objAbbr As MfpGroupSetting = CType(myAbstractMfpView(intFunctionItem), MfpGroupSetting)
                        objAbbr.ReDispListView()
                        ' Called after the redraw, so the count is taken from the refreshed list.
                        objAbbr.GetDataCount()
                        objAbbr = Nothing
                    Case 10
                        ' Slot 10 holds the program key view, redrawn and then recounted in the
                        ' same order as slot 9.
                        Dim objPKey As MfpProgramKeySetting = CType(myAbstractMfpView(intFunctionItem), MfpProgramKeySetting)
                        objPKey.ReDispListView()
                        objPKey.GetDataCount()
                        objPKey = Nothing
                    Case 6
                        Dim objUser As MfpUserSetting = CType(myAbstractMfpView(intFunctionItem), MfpUserSetting)
                        ' The user view only redraws its list; no count step follows.
                        objUser.DispListView()
                        objUser = Nothing
                End Select
            End If
        End Sub

        ''' <summary>
        ''' Builds every list column set the parameter views use and stores each in its own field;
        ''' this must run before any view reads those fields.
        ''' </summary>
        Public Sub CreateListColumn(ByVal objDeviceInfo As CDevice)
            ' The track columns are the only set that depends on the device: they differ when the
            ' device authenticates by track password only.
            Dim blnIsTrackTypePassword As Boolean = IsTrackTypePassword(objDeviceInfo)

            ' Replaces any earlier column set, so calling again for another device rebuilds the
            ' track columns for that device.
            myTrackListColumn = Utility.CTrack.CreateListColumns(blnIsTrackTypePassword)
            myUserListColumn = Utility.CUser.CreateListColumns()
            myAbbrListColumn = Utility.CAbbr.CreateListColumns()
            myGroupAbbrListColumn = Utility.CGroupAbbr.CreateListColumns()
            myProgramKeyListColumn = Utility.CProgramKey.CreateListColumns()
            myPrefixSuffixListColumn = Utility.CPrefixSuffix.CreateListColumns()
            mySubjectListColumn = Utility.CSubjectContent.CreateListSubjectColumns()
            myContentListColumn = Utility.CSubjectContent.CreateListContentColumns()
            myBoxListColumn = Utility.CBox.CreateListColumns()
            myDeviceBasicInfoColumn = Utility.CDeviceBasicInfo.CreateBasicListColumns()
            myDeviceLastAccessInfoColumn = Utility.CDeviceBasicInfo.CreateLastAccessListColumns()
            myDeviceStatusInfoColumn = Utility.CDeviceBasicInfo.CreateDeviceStatusListColumns()
            ' Option information and firmware version columns are built by two separate calls to
            ' the same factory.
            myDeviceOptionInfoColumn = Utility.CDeviceSystemInfo.CreateListColumns()
            myDeviceFWVersionInfoColumn = Utility.CDeviceSystemInfo.CreateListColumns()
            myDeviceCounterInfoColumn = Utility.CDeviceCounterInfo.CreateListColumns()
            myRunSettingColumn = Utility.CRunSetting.CreateListColumns()
            myFingerVeinColumn = Utility.CFingerVein.CreateListColumns()
            myDomainNameListColumn = Utility.CAuthServerSetting.CreateListColumns()
            myPageNameListColumn = Utility.CSubjectContent.CreateListPageNameColumns()
        End Sub

        ''' <summary>
        ''' 曜日名称を取得する
        ''' </summary>
        ''' <param name="intWeekDay">曜日(0～6)</param>
        ''' <returns>曜日名</returns>
        ''' <remarks></remarks>
        Public Function GetWeekDayName(ByVal intWeekDay As Integer) As String

            ' intWeekDay is used directly as the index, with no range check; callers pass 0 to 6
            ' with 0 for Sunday.
            Return myWeekDayName(intWeekDay)

        End Function

        ''' <summary>
        ''' 曜日名称を取得する
        ''' </summary>
        ''' <param name="strDate">日付</param>
        ''' <returns>曜日名</returns>
        ''' <remarks></remarks>
        Public Function GetWeekDayNameByDate(ByVal strDate As String) As String

            ' A string that IsDate cannot read gives an empty name rather than an exception.
            If IsDate(strDate) = True Then
                ' Weekday with Sunday as the first day returns 1 to 7, so subtracting 1 gives 0 to
                ' 6: a Sunday gives 0 and a Saturday gives 6.
                Return GetWeekDayName(Weekday(CDate(strDate), FirstDayOfWeek.Sunday) - 1)
            End If

            Return ""

        End Function

        ''' <summary>
        ''' Pushes new admin settings into the IP filtering admission and rejection views; both
        ''' views must already exist in myAbstractMfpView, because no Nothing check is made.
        ''' </summary>
        Public Sub UpDateIpfilteringTree(ByVal objDeviceAdminSetting As Device.CDeviceAdminSetting)

            ' IpFilteringのAdmission設定を更新する

            Dim objAdmissionSetting As MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting = _
                CType(myAbstractMfpView(TreeItem_IpFilterAdmission), MdiChild.AdminSetting.Network.IPFiltering.MfpAdmissionSetting)
            ' The settings are loaded into the view first, and ReviewSubItem runs afterwards so it
            ' reviews the newly loaded values.
            objAdmissionSetting.ResetObjectToGUI(objDeviceAdminSetting)
            objAdmissionSetting.ReviewSubItem()

            objAdmissionSetting = Nothing

            ' IpFilteringのRejection設定を更新する

            Dim objRejectionSetting As MdiChild.AdminSetting.Network.IPFiltering.MfpRejectionSetting = _
                CType(myAbstractMfpView(TreeItem_IpFilterRejection), MdiChild.AdminSetting.Network.IPFiltering.MfpRejectionSetting)
            ' Rejection is handled the same way as admission, reading from the same admin settings
            ' object.
            objRejectionSetting.ResetObjectToGUI(objDeviceAdminSetting)
            objRejectionSetting.ReviewSubItem()

            objRejectionSetting = Nothing

        End Sub

#Region "ドメイン／サーバー"
        ''' <summary>
        ''' ドメイン名/サーバーアドレスを返す
        ''' 参照するデータのタイプに応じて何をドメインとして表示するべきかが違う
        ''' </summary>
        ''' <param name="objAuthenticationServerInfo">ユーザー認証(サーバー)設定情報型</param>
        ''' <returns>ドメイン/サーバーアドレス</returns>
        ''' <remarks></remarks>
        Public Function GetDomainName(ByVal objAuthenticationServerInfo As Parameter.CAuthenticationServerInfo) As String

            ' Which field counts as the domain depends on the server type: AD domain, LDAP server
            ' address, NDS tree or NTLM domain.
            With objAuthenticationServerInfo
                ' An entry that is not registered always shows an empty domain, whatever its type.
                If .IsEntry() Then
                    Select Case .WhatIsMyServerType()
                        Case CEnumDefine.AuthServerType.ActiveDirectory
                            Return .ActiveDirectoryInfo.ActiveDirectoryDomain
                        Case CEnumDefine.AuthServerType.Ldap
                            Return .LdapServerInfo.ServerAddress
                        Case CEnumDefine.AuthServerType.Nds
                            Return .NdsInfo.NdsTree
                        ' NTLM v1 and v2 share the same NtlmDomain field.
                        Case CEnumDefine.AuthServerType.NtlmV1
                            Return .NtlmInfo.NtlmDomain
                        Case CEnumDefine.AuthServerType.NtlmV2
                            Return .NtlmInfo.NtlmDomain
                        ' NDS over TCP/IP shows the same NdsTree field as plain NDS.
                        Case CEnumDefine.AuthServerType.NdsOverTcpIp
                            Return .NdsInfo.NdsTree
                        Case Else
                            Return ""
                    End Select
                End If
            End With

            Return ""

        End Function

        ''' <summary>
        ''' サーバー名を返す
        ''' サーバー名は一覧にはいらないため
        ''' </summary>
        ''' <param name="objAuthenticationServerInfo">ユーザー認証(サーバー)設定情報型</param>
        ''' <returns>サーバー名</returns>
        ''' <remarks></remarks>
        Public Function GetServerName(ByVal objAuthenticationServerInfo As Parameter.CAuthenticationServerInfo) As String

            ' Returns the server name only for a registered entry; otherwise an empty string.
            With objAuthenticationServerInfo
                If .IsEntry() Then
                    Return .ServerName
                End If
            End With

            Return ""

        End Function

        ''' <summary>
        ''' サーバー種別名称を返す
        ''' </summary>
        ''' <param name="objAuthenticationServerInfo">ユーザー認証(サーバー)設定情報型</param>
        ''' <returns>サーバー種名称</returns>
        ''' <remarks></remarks>
        Public Function GetServerTypeName(ByVal objAuthenticationServerInfo As Parameter.CAuthenticationServerInfo) As String

            ' Maps the server type to one of six display names in myServerType, indexed 0 to 5 in
            ' the order ActiveDirectory, Ldap, Nds, NtlmV1, NtlmV2, NdsOverTcpIp.
            With objAuthenticationServerInfo
                ' Gated by IsExist, whereas GetDomainName and GetServerName use IsEntry.
                If .IsExist() Then
                    Select Case .WhatIsMyServerType()
                        Case CEnumDefine.AuthServerType.ActiveDirectory
                            Return myServerType(0)
                        Case CEnumDefine.AuthServerType.Ldap
                            Return myServerType(1)
                        Case CEnumDefine.AuthServerType.Nds
                            Return myServerType(2)
                        Case CEnumDefine.AuthServerType.NtlmV1
                            Return myServerType(3)
                        Case CEnumDefine.AuthServerType.NtlmV2
                            Return myServerType(4)
                        Case CEnumDefine.AuthServerType.NdsOverTcpIp
                            Return myServerType(5)
                        Case Else
                            Return ""
                    End Select
                End If
            End With

            Return ""

        End Function

#End Region

#Region "メール受信プロトコル SMTPSSLTypeの名称を返す"

        ''' <summary>
        ''' Maps the SSL type codes "Off", "SslOnly" and "SslBoth" to their display texts; any other
        ''' code gives an empty string.
        ''' </summary>
        Public Function GetMailReceiveSmtpSslTypeName(ByVal strSslType As String) As String
            Select Case strSslType
                Case "Off"
                    Return myMailReceiveSmtp_SslTypeOff
                Case "SslOnly"
                    Return myMailReceiveSmtp_SslTypeSslOnly
                Case "SslBoth"
                    Return myMailReceiveSmtp_SslTypeSslBoth
            End Select
            Return ""
        End Function

#End Region

        ''' <summary>
        ''' サーバー設定を行うかどうかを返す
        ''' </summary>
        ''' <param name="objAuthDeviceSetting">機器認証設定情報オブジェクト</param>
        ''' <returns>
        ''' True:   認証設定を行う
        ''' False:  認証設定を行わない
        ''' </returns>
        ''' <remarks></remarks>
        Public Function DoServerSetting(ByVal objAuthDeviceSetting As CAuthDeviceSetting) As Boolean
            ' Server settings apply only when no device authentication method ("None") is set;
            ' biometric, card and any unknown method all give False.
            Select Case objAuthDeviceSetting.DeviceAuthMethod
                Case "None"
                    Return True
                Case "BiometricAuth"
                    Return False
                Case "CardAuth"
                    Return False
                Case Else
                    Return False
            End Select
        End Function


#Region "Properties"
        ''' <summary>
        ''' AppleTalk環境設定情報が変更されたか
        ''' </summary>
        ''' <returns>
        '''   True:   変更された(保存時再作成)
        '''   False:  変更されていない(オリジナルのまま使用)
        ''' </returns>
        ''' <remarks></remarks>
        Public ReadOnly Property IsModifiedAppleTalk() As Boolean
            Get
                ' Backing flag set elsewhere in the class; True means the AppleTalk settings are
                ' rebuilt on save rather than reused.
                Return myModifiedAppleTalk
            End Get
        End Property

        ''' <summary>
        ''' Netware環境設定情報が変更されたか
        ''' </summary>
        ''' <returns>
        '''   True:   変更された(保存時再作成)
        '''   False:  変更されていない(オリジナルのまま使用)
        ''' </returns>
        ''' <remarks></remarks>
        Public ReadOnly Property IsModifiedNetware() As Boolean
            Get
                ' Backing flag set elsewhere in the class; True means the NetWare settings are
                ' rebuilt on save rather than reused.
                Return myModifiedNetware
            End Get
        End Property

        ''' <summary>
        ''' 禁止メッセージ（項目禁止のため）取得
        ''' </summary>
        ''' <value></value>
        ''' <returns>String</returns>
        ''' <remarks></remarks>
        Public ReadOnly Property Prohibition() As String
            Get
                ' Message text shown for prohibited items; the field is filled elsewhere in the
                ' class.
                Return myProhibition
            End Get
        End Property

        ''' <summary>
        ''' 制限メッセージ（項目制限のため）
        ''' </summary>
        ''' <value></value>
        ''' <returns>String</returns>
        ''' <remarks></remarks>
        Public ReadOnly Property LimitsMessage() As String
            Get
                ' Message text shown when an item is restricted.
                Return myLimitsMessage
            End Get
        End Property

        ''' <summary>
        ''' 制限解除時の復旧デフォルト(項目制限のため)
        ''' </summary>
        ''' <value></value>
        ''' <returns>String</returns>
        ''' <remarks></remarks>
        Public ReadOnly Property NotLimitsMessage() As String
            Get
                ' Default text restored when a restriction is lifted.
                Return myNotLimitsMessage
            End Get
        End Property

#End Region

        ''' <summary>
        ''' Prefix/Suffixのサポート状況を返す
        ''' </summary>
        ''' <param name="objDeviceInfo"></param>
        ''' <returns>
        '''     True: サポート
        '''     False: 未サポート
        ''' </returns>
        ''' <remarks></remarks>
        Public Function IsSupportPrefixSuffix(ByVal objDeviceInfo As CDevice) As Boolean
            ' Prefix/Suffix support needs both the system connection's prefix/suffix flag and an
            ' installed hard disk.
            Try
                Dim objSystemConnection As Device.AdminSetting.DetailInfo.CSystemConnection = objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection
                ' And does not short-circuit, so the hard disk branch is read even when
                ' IsPrefixSuffix is False; a missing LoadingOption or Hdd therefore ends in the
                ' Catch.
                Return objSystemConnection.IsPrefixSuffix And objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled
            Catch ex As Exception
                ' Any missing branch in either chain reports Prefix/Suffix as unsupported.
                Return False
            Finally
            End Try
        End Function

    End Class

End Namespace
