' Maps one SNMP settings panel to the shared admin-setting pipeline, keyed by a
' CConst.TypeAdminSetting value. Every public method first casts the passed Control to the
' MfpSnmpSetting panel through GetControlType and then uses a Select Case to reach the matching
' child control or data field. InitControl must run before the readers, because it wires each
' child control to its define item, tooltip and message texts. After that, GetDisplayData and
' GetDisplayValue read the panel, GetDefaultData reads the original device object, and GUIToObject
' writes the panel back into the device object. The user-level security and password values have
' no branch of their own and fall through with an empty result.
Option Strict On
Option Explicit On

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network

    ''' <summary>Snmp設定2014ページを制御する共通クラス</summary>
    Public Class CSnmpSetting

#Region "private function"

        ''' <summary>Control型の引数を特定のControlにキャストする関数</summary>
        ''' <param name="objControl"> 変換するControl</param>
        ''' <returns>対象Type</returns>
        Private Shared Function GetControlType(ByVal objControl As Control) As MdiChild.AdminSetting.Network.MfpSnmpSetting
            ' The CType is a checked reference conversion, so passing any control other than an
            ' MfpSnmpSetting panel raises InvalidCastException here, in whichever public method
            ' called it. Passing Nothing yields Nothing, and the first member access on the result
            ' then throws NullReferenceException.
            Return CType(objControl, MdiChild.AdminSetting.Network.MfpSnmpSetting)
        End Function

#End Region

#Region "public function"
        ''' <summary>ユーザーコントロールから現在の値を取得する（書き戻し用）</summary>
        ''' <param name="objControl">ユーザーコントロール</param>
        ''' <param name="enmType">処理の対象を表すenumパラメータ</param>
        ''' <returns>現在の選択値</returns>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' Stays as the empty string whenever the Select Case below reaches no assigning
            ' branch. That covers the spread-only cases and any enum value not listed, so callers
            ' get "" rather than Nothing for those settings.
            Dim strValue As String = ""
            Dim objTargetPanel As MdiChild.AdminSetting.Network.MfpSnmpSetting = GetControlType(objControl)

            ' Each branch calls GetValue on the child control, which is the value used for writing
            ' back. The branches line up one for one with GetDisplayValue, so a new SNMP setting
            ' needs a case in both methods, in GetControl, in VisibleTargetPanel and in
            ' GetDefineItem.
            Select Case enmType

                Case CConst.TypeAdminSetting.ctlSnmpEnable
                    strValue = objTargetPanel.ctlSnmpEnable.GetValue()
                Case CConst.TypeAdminSetting.ctlSnmpV1V2
                    strValue = objTargetPanel.ctlSnmpV1V2.GetValue()
                Case CConst.TypeAdminSetting.ctlSnmpV3
                    strValue = objTargetPanel.ctlSnmpV3.GetValue()
                Case CConst.TypeAdminSetting.ctlSnmpV1
                    strValue = objTargetPanel.ctlSnmpV1.GetValue()
                Case CConst.TypeAdminSetting.ctlSnmpUdpPortNo
                    strValue = objTargetPanel.ctlSnmpUdpPortNo.GetValue()
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission
                    strValue = objTargetPanel.ctlSnmpWriteCommunityPermission.GetValue()
                Case CConst.TypeAdminSetting.ctlSnmpReadCommunityName
                    strValue = objTargetPanel.ctlSnmpReadCommunityName.GetValue()
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityName
                    strValue = objTargetPanel.ctlSnmpWriteCommunityName.GetValue()
                Case CConst.TypeAdminSetting.ctlSnmpContextName
                    strValue = objTargetPanel.ctlSnmpContextName.GetValue()
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUser
                    strValue = objTargetPanel.ctlSnmpDiscoveryUser.GetValue()
                ' This case and the other cases holding only a comment are matched on purpose but
                ' do nothing. A composite control such as ctlSnmpReadUserName or
                ' ctlSnmpDiscoveryUser carries these values, so they are read through that
                ' control's own case instead.
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName
                    ''SnmpDiscoveryUserNameはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadUserSecurityLevel
                    ''SnmpReadUserSecurityLevelはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadUserName
                    strValue = objTargetPanel.ctlSnmpReadUserName.GetValue()
                Case CConst.TypeAdminSetting.ctlSnmpReadAuthPassword
                    ''SnmpReadAuthPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadPrivacyPassword
                    ''SnmpReadPrivacyPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserSecurityLevel
                    ''SnmpWriteUserSecurityLevelはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserName
                    strValue = objTargetPanel.ctlSnmpWriteUserName.GetValue()
                Case CConst.TypeAdminSetting.ctlSnmpWriteAuthPassword
                    ''SnmpWriteAuthPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWritePrivacyPassword
                    ''SnmpWritePrivacyPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlV3AuthType
                    strValue = objTargetPanel.ctlV3AuthType.GetValue()
                Case CConst.TypeAdminSetting.ctlV3Encryption
                    strValue = objTargetPanel.ctlV3Encryption.GetValue()

            End Select

            ' Clearing the local only drops this method's reference to the panel. The string
            ' already taken from the control is returned unchanged.
            objTargetPanel = Nothing
            Return strValue

        End Function


        ''' <summary>ユーザーコントロールから現在の値を取得する（表示用）</summary>
        ''' <param name="objControl">ユーザーコントロール</param>
        ''' <param name="enmType">処理の対象を表すenumパラメータ</param>
        ''' <returns>現在の選択値</returns>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' Starts empty for the same reason as in GetDisplayData. Spread-only and unlisted enum
            ' values therefore return "" here as well.
            Dim strValue As String = ""
            Dim objTargetPanel As MdiChild.AdminSetting.Network.MfpSnmpSetting = GetControlType(objControl)

            ' Mirrors GetDisplayData case for case but calls GetText, which gives the text shown
            ' to the user. For the on/off controls that is the OnMessage or OffMessage text passed
            ' in InitControl, rather than the value used for writing back.
            Select Case enmType

                Case CConst.TypeAdminSetting.ctlSnmpEnable
                    strValue = objTargetPanel.ctlSnmpEnable.GetText()
                Case CConst.TypeAdminSetting.ctlSnmpV1V2
                    strValue = objTargetPanel.ctlSnmpV1V2.GetText()
                Case CConst.TypeAdminSetting.ctlSnmpV3
                    strValue = objTargetPanel.ctlSnmpV3.GetText()
                Case CConst.TypeAdminSetting.ctlSnmpV1
                    strValue = objTargetPanel.ctlSnmpV1.GetText()
                Case CConst.TypeAdminSetting.ctlSnmpUdpPortNo
                    strValue = objTargetPanel.ctlSnmpUdpPortNo.GetText()
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission
                    strValue = objTargetPanel.ctlSnmpWriteCommunityPermission.GetText()
                Case CConst.TypeAdminSetting.ctlSnmpReadCommunityName
                    strValue = objTargetPanel.ctlSnmpReadCommunityName.GetText()
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityName
                    strValue = objTargetPanel.ctlSnmpWriteCommunityName.GetText()
                Case CConst.TypeAdminSetting.ctlSnmpContextName
                    strValue = objTargetPanel.ctlSnmpContextName.GetText()
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUser
                    strValue = objTargetPanel.ctlSnmpDiscoveryUser.GetText()
                ' Gets no text here, because the discovery user name is shown as part of
                ' ctlSnmpDiscoveryUser, whose own case returns its combined text.
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName
                    ''SnmpDiscoveryUserNameはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadUserSecurityLevel
                    ''SnmpReadUserSecurityLevelはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadUserName
                    strValue = objTargetPanel.ctlSnmpReadUserName.GetText()
                Case CConst.TypeAdminSetting.ctlSnmpReadAuthPassword
                    ''SnmpReadAuthPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadPrivacyPassword
                    ''SnmpReadPrivacyPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserSecurityLevel
                    ''SnmpWriteUserSecurityLevelはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserName
                    strValue = objTargetPanel.ctlSnmpWriteUserName.GetText()
                Case CConst.TypeAdminSetting.ctlSnmpWriteAuthPassword
                    ''SnmpWriteAuthPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWritePrivacyPassword
                    ''SnmpWritePrivacyPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlV3AuthType
                    strValue = objTargetPanel.ctlV3AuthType.GetText()
                Case CConst.TypeAdminSetting.ctlV3Encryption
                    strValue = objTargetPanel.ctlV3Encryption.GetText()

            End Select

            objTargetPanel = Nothing
            Return strValue

        End Function
        ''' <summary>
        ''' Controlを取得する
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control

            ' Hands the caller the child control itself, for example so it can be focused or
            ' highlighted. The panel is resolved fresh on each call, so no state is kept between
            ' calls.
            Dim MfpSnmpSetting As MdiChild.AdminSetting.Network.MfpSnmpSetting = GetControlType(objControl)

            Select Case enmType

                Case CConst.TypeAdminSetting.ctlSnmpEnable
                    Return MfpSnmpSetting.ctlSnmpEnable
                Case CConst.TypeAdminSetting.ctlSnmpV1V2
                    Return MfpSnmpSetting.ctlSnmpV1V2
                Case CConst.TypeAdminSetting.ctlSnmpV3
                    Return MfpSnmpSetting.ctlSnmpV3
                Case CConst.TypeAdminSetting.ctlSnmpV1
                    Return MfpSnmpSetting.ctlSnmpV1
                Case CConst.TypeAdminSetting.ctlSnmpUdpPortNo
                    Return MfpSnmpSetting.ctlSnmpUdpPortNo
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission
                    Return MfpSnmpSetting.ctlSnmpWriteCommunityPermission
                Case CConst.TypeAdminSetting.ctlSnmpReadCommunityName
                    Return MfpSnmpSetting.ctlSnmpReadCommunityName
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityName
                    Return MfpSnmpSetting.ctlSnmpWriteCommunityName
                Case CConst.TypeAdminSetting.ctlSnmpContextName
                    Return MfpSnmpSetting.ctlSnmpContextName
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUser
                    Return MfpSnmpSetting.ctlSnmpDiscoveryUser
                ' Spread-only cases exit the Select Case without a Return. Control then reaches
                ' the Return Nothing at the end, so callers must check for Nothing before using
                ' the result.
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName
                    ''SnmpDiscoveryUserNameはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadUserSecurityLevel
                    ''SnmpReadUserSecurityLevelはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadUserName
                    Return MfpSnmpSetting.ctlSnmpReadUserName
                Case CConst.TypeAdminSetting.ctlSnmpReadAuthPassword
                    ''SnmpReadAuthPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadPrivacyPassword
                    ''SnmpReadPrivacyPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserSecurityLevel
                    ''SnmpWriteUserSecurityLevelはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserName
                    Return MfpSnmpSetting.ctlSnmpWriteUserName
                Case CConst.TypeAdminSetting.ctlSnmpWriteAuthPassword
                    ''SnmpWriteAuthPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWritePrivacyPassword
                    ''SnmpWritePrivacyPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlV3AuthType
                    Return MfpSnmpSetting.ctlV3AuthType
                Case CConst.TypeAdminSetting.ctlV3Encryption
                    Return MfpSnmpSetting.ctlV3Encryption

            End Select

            MfpSnmpSetting = Nothing
            ' Reached for every enum value that has no Return above: the spread-only cases and any
            ' value this panel does not handle.
            Return Nothing
        End Function

        ''' <summary>デフォルト値取得（DeviceAdminSettingから値を取得する場合）</summary>
        ''' <param name="objOriginalDeviceAdminSetting">OriginalDeviceAdminSetting</param>
        ''' <param name="enmType">処理の対象を表すenumパラメータ</param>
        ''' <param name="objControl">必要な制御用パラメータ（ユーザーコントロールから引き出すデータ、LAN設定用 他）</param>
        ''' <returns>デフォルト値</returns>
        Public Shared Function GetDefaultData( _
            ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, _
            ByVal enmType As CConst.TypeAdminSetting, _
            ByVal objControl As Control) As String

            ' Empty-string default for the spread-only cases and for any enum value not listed
            ' below.
            Dim strValue As String = ""
            ' All defaults come from the Snmp node of the original device settings passed in, not
            ' from the panel. This lets a caller compare what the user entered, taken from
            ' GetDisplayData, with what the device held before.
            Dim objNetSetting As DataObjectV511s.Device.AdminSetting.Network.CSnmp = objOriginalDeviceAdminSetting.NetworkSetting.Snmp

            Select Case enmType

                ' The flag settings are turned into text with ToString, so their default is
                ' whatever text their property type produces. The plain text settings further down
                ' are assigned directly, which Option Strict On only allows if they are already
                ' string-compatible.
                Case CConst.TypeAdminSetting.ctlSnmpEnable
                    strValue = objNetSetting.IsEnable.ToString()
                Case CConst.TypeAdminSetting.ctlSnmpV1V2
                    strValue = objNetSetting.IsEnableSnmpV1V2.ToString()
                Case CConst.TypeAdminSetting.ctlSnmpV3
                    strValue = objNetSetting.IsEnableSnmpV3.ToString()
                Case CConst.TypeAdminSetting.ctlSnmpV1
                    strValue = objNetSetting.IsEnableSnmpV1.ToString()
                ' Assigned with no conversion, so under Option Strict On UdpPortNo must already be
                ' a string-compatible value.
                Case CConst.TypeAdminSetting.ctlSnmpUdpPortNo
                    strValue = objNetSetting.UdpPortNo
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission
                    strValue = objNetSetting.IsWriteCommunityPermission.ToString()
                Case CConst.TypeAdminSetting.ctlSnmpReadCommunityName
                    ' The read and write community names come from the same CommunityList and are
                    ' told apart only by the access-right key. Here the key is "ReadOnly", and the
                    ' write case below uses "ReadWrite".
                    strValue = objNetSetting.CommunityList.GetItemByAccessRight("ReadOnly").CommunityName
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityName
                    strValue = objNetSetting.CommunityList.GetItemByAccessRight("ReadWrite").CommunityName
                Case CConst.TypeAdminSetting.ctlSnmpContextName
                    strValue = objNetSetting.ContextName
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUser
                    ' The discovery user is a composite value. CreateValueList on the panel's
                    ' ctlSnmpDiscoveryUser merges the enable flag and the "Discovery" user's name
                    ' into the one string that the control's GetValue would produce. This is the
                    ' first case that needs objControl; the branches that do not call
                    ' GetControlType leave objControl unused.
                    strValue = GetControlType(objControl).ctlSnmpDiscoveryUser.CreateValueList( _
                    objNetSetting.IsEnableDiscoveryUser, _
                    objNetSetting.UserList.GetItemByAccessType("Discovery").UserName)

                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName
                    ''SnmpDiscoveryUserNameはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadUserSecurityLevel
                    ''SnmpReadUserSecurityLevelはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadUserName
                    ' Builds the read user's default by passing ReadUserSecurityLevel and the
                    ' "ReadOnly" user's name, auth-password flag, auth password, privacy-password
                    ' flag and privacy password to CreateValueList, in that order. Each field is
                    ' fetched with its own GetItemByAccessType lookup.
                    strValue = GetControlType(objControl).ctlSnmpReadUserName.CreateValueList( _
                    objNetSetting.ReadUserSecurityLevel, _
                    objNetSetting.UserList.GetItemByAccessType("ReadOnly").UserName, _
                    objNetSetting.UserList.GetItemByAccessType("ReadOnly").IsEnableAuthPassword, _
                    objNetSetting.UserList.GetItemByAccessType("ReadOnly").AuthPassword, _
                    objNetSetting.UserList.GetItemByAccessType("ReadOnly").IsEnablePrivacyPassword, _
                    objNetSetting.UserList.GetItemByAccessType("ReadOnly").PrivacyPassword _
                    )
                Case CConst.TypeAdminSetting.ctlSnmpReadAuthPassword
                    ''SnmpReadAuthPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadPrivacyPassword
                    ''SnmpReadPrivacyPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserSecurityLevel
                    ''SnmpWriteUserSecurityLevelはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserName
                    ' The write user's default packs WriteUserSecurityLevel and the "ReadWrite"
                    ' user's six fields into one string. It uses the same argument order as the
                    ' read-user branch above, so both produce a value in the same layout.
                    strValue = GetControlType(objControl).ctlSnmpReadUserName.CreateValueList( _
                    objNetSetting.WriteUserSecurityLevel, _
                    objNetSetting.UserList.GetItemByAccessType("ReadWrite").UserName, _
                    objNetSetting.UserList.GetItemByAccessType("ReadWrite").IsEnableAuthPassword, _
                    objNetSetting.UserList.GetItemByAccessType("ReadWrite").AuthPassword, _
                    objNetSetting.UserList.GetItemByAccessType("ReadWrite").IsEnablePrivacyPassword, _
                    objNetSetting.UserList.GetItemByAccessType("ReadWrite").PrivacyPassword _
                    )
                Case CConst.TypeAdminSetting.ctlSnmpWriteAuthPassword
                    ''SnmpWriteAuthPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWritePrivacyPassword
                    ''SnmpWritePrivacyPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlV3AuthType
                    strValue = objNetSetting.Snmpv3AuthType
                Case CConst.TypeAdminSetting.ctlV3Encryption
                    strValue = objNetSetting.Snmpv3Encryption

            End Select

            ' Only the local reference to the Snmp node is cleared; the device object passed in is
            ' not modified by this method.
            objNetSetting = Nothing
            Return strValue

        End Function

        ''' <summary>
        ''' Write時にパネルを表示する関数
        ''' </summary>
        ''' <param name="objControl">画面の再構築を行いたい場所、パネル</param>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)

            ' Used on the write path to show the child control that matches a setting. It only
            ' ever sets Visible to True and never hides anything, so any hiding has to be done by
            ' the caller.
            Dim objSelectType As MdiChild.AdminSetting.Network.MfpSnmpSetting = GetControlType(objControl)

            ' Spread-only cases change nothing, because their values are shown through the
            ' composite read, write or discovery user controls.
            Select Case enmType

                Case CConst.TypeAdminSetting.ctlSnmpEnable
                    objSelectType.ctlSnmpEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlSnmpV1V2
                    objSelectType.ctlSnmpV1V2.Visible = True
                Case CConst.TypeAdminSetting.ctlSnmpV3
                    objSelectType.ctlSnmpV3.Visible = True
                Case CConst.TypeAdminSetting.ctlSnmpV1
                    objSelectType.ctlSnmpV1.Visible = True
                Case CConst.TypeAdminSetting.ctlSnmpUdpPortNo
                    objSelectType.ctlSnmpUdpPortNo.Visible = True
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission
                    objSelectType.ctlSnmpWriteCommunityPermission.Visible = True
                Case CConst.TypeAdminSetting.ctlSnmpReadCommunityName
                    objSelectType.ctlSnmpReadCommunityName.Visible = True
                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityName
                    objSelectType.ctlSnmpWriteCommunityName.Visible = True
                Case CConst.TypeAdminSetting.ctlSnmpContextName
                    objSelectType.ctlSnmpContextName.Visible = True
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUser
                    objSelectType.ctlSnmpDiscoveryUser.Visible = True
                ' The discovery user name becomes visible only through the ctlSnmpDiscoveryUser
                ' case above.
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName
                    ''SnmpDiscoveryUserNameはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadUserSecurityLevel
                    ''SnmpReadUserSecurityLevelはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadUserName
                    objSelectType.ctlSnmpReadUserName.Visible = True
                Case CConst.TypeAdminSetting.ctlSnmpReadAuthPassword
                    ''SnmpReadAuthPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpReadPrivacyPassword
                    ''SnmpReadPrivacyPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserSecurityLevel
                    ''SnmpWriteUserSecurityLevelはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserName
                    objSelectType.ctlSnmpWriteUserName.Visible = True
                Case CConst.TypeAdminSetting.ctlSnmpWriteAuthPassword
                    ''SnmpWriteAuthPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlSnmpWritePrivacyPassword
                    ''SnmpWritePrivacyPasswordはスプレッドに記載
                Case CConst.TypeAdminSetting.ctlV3AuthType
                    objSelectType.ctlV3AuthType.Visible = True
                Case CConst.TypeAdminSetting.ctlV3Encryption
                    objSelectType.ctlV3Encryption.Visible = True

            End Select

            objSelectType = Nothing
        End Sub

        ''' <summary>ユーザーコントロールの状態を機器オブジェクトに詰め込む</summary>
        ''' <param name="objDeviceAdminSetting">変更したいDeviceAdminSetting</param>
        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)

            ' The whole panel-to-object transfer is left to the panel's own GUIToObject. The
            ' device setting is passed on ByRef, so whatever that method assigns to the argument
            ' reaches this method's caller.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>ユーザーコントロールを初期化する関数</summary>
        ''' <param name="objControl">初期化するユーザーコントロール</param>
        ''' <param name="objParameterInfo">定義パラメータ</param>
        Public Shared Sub InitControl(ByVal objControl As Control, _
                                      ByVal objParameterInfo As CParameterInfo, _
                                      ByVal objDevice As DataObjectV511s.CDevice)

            ' The child controls are set up one after another from a single CParameterInfo. Every
            ' one of them gets the panel's ToolTip1 and DoDispValueOnSpread.Yes.
            Dim objTargetPanel As MdiChild.AdminSetting.Network.MfpSnmpSetting = GetControlType(objControl)

            ' On/off controls take OnMessage and OffMessage as their two state texts. Those same
            ' strings are what GetDisplayValue later returns through GetText.
            objTargetPanel.ctlSnmpEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                                        objTargetPanel.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

            objTargetPanel.ctlSnmpV1V2.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                                        objTargetPanel.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

            objTargetPanel.ctlSnmpV3.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                                        objTargetPanel.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objTargetPanel.ctlSnmpV1.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                                        objTargetPanel.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' The port number uses the UdpPortNo define item and a control type given as a
            ' converted integer rather than a named ControlType member. The community name and
            ' context name inputs below use ControlType.Normal.
            objTargetPanel.ctlSnmpUdpPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSnmpUdpPortNo), _
                CType(6, GUI.UserComponent.PsaInputText.ControlType), _
                objTargetPanel.ToolTip1, _
                objParameterInfo, _
                CConst.IsReadOnly.No, _
                CConst.DoDispValueOnSpread.Yes)
            objTargetPanel.ctlSnmpWriteCommunityPermission.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                                        objTargetPanel.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

            ' The read and write community-name inputs are set up the same way. Their only
            ' difference is the enum value passed to GetDefineItem.
            objTargetPanel.ctlSnmpReadCommunityName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSnmpReadCommunityName), _
                GUI.UserComponent.PsaInputText.ControlType.Normal, _
                objTargetPanel.ToolTip1, _
                objParameterInfo, _
                CConst.IsReadOnly.No, _
                CConst.DoDispValueOnSpread.Yes)
            objTargetPanel.ctlSnmpWriteCommunityName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSnmpWriteCommunityName), _
                GUI.UserComponent.PsaInputText.ControlType.Normal, _
                objTargetPanel.ToolTip1, _
                objParameterInfo, _
                CConst.IsReadOnly.No, _
                CConst.DoDispValueOnSpread.Yes)

            objTargetPanel.ctlSnmpContextName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSnmpContextName), _
                GUI.UserComponent.PsaInputText.ControlType.Normal, _
                objTargetPanel.ToolTip1, _
                objParameterInfo, _
                CConst.IsReadOnly.No, _
                CConst.DoDispValueOnSpread.Yes)

            ' The discovery user control combines an on/off switch with a name input. It takes the
            ' define item for ctlSnmpDiscoveryUserName, not for ctlSnmpDiscoveryUser, and gets its
            ' column title from the "ColumnName_SnmpDiscoveryUserName" resource.
            objTargetPanel.ctlSnmpDiscoveryUser.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName), _
                GUI.UserComponent.PsaInputText.ControlType.Normal, _
                objTargetPanel.ToolTip1, _
                objParameterInfo, _
                objParameterInfo.OnMessage, _
                objParameterInfo.OffMessage, _
                Library.CResource.GetResource("ColumnName_SnmpDiscoveryUserName", "", ""), _
                CConst.DoControlEnable.Yes, _
                CConst.IsReadOnly.No, _
                CConst.DoDispValueOnSpread.Yes)

            ' Four define items are passed here: name, auth password, privacy password and
            ' security level. This is how the spread-only enum values are still given validation
            ' rules, even though the other methods skip them. AccessRead tells the shared control
            ' which user it edits.
            objTargetPanel.ctlSnmpReadUserName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSnmpReadUserName), _
                GetDefineItem(CConst.TypeAdminSetting.ctlSnmpReadAuthPassword), _
                GetDefineItem(CConst.TypeAdminSetting.ctlSnmpReadPrivacyPassword), _
                GetDefineItem(CConst.TypeAdminSetting.ctlSnmpReadUserSecurityLevel), _
                Utility.CAdmin.GetSnmpReadUserSecurityLevelItemList(), _
                objTargetPanel.ToolTip1, _
                objParameterInfo, _
                MdiChild.AdminSetting.UserControl.UCtlAdminNamePasswordV3ReInput.AccessType.AccessRead, _
                CConst.DoDispValueOnSpread.Yes)

            ' Unlike the read list, the write-user security-level list depends on the device.
            ' IsSerurityLevelHigh() on the device's permanent security setting is passed to
            ' GetSnmpWriteUserSecurityLevelItemList, so objDevice must already hold its DeviceData
            ' when this runs.
            objTargetPanel.ctlSnmpWriteUserName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSnmpWriteUserName), _
                GetDefineItem(CConst.TypeAdminSetting.ctlSnmpWriteAuthPassword), _
                GetDefineItem(CConst.TypeAdminSetting.ctlSnmpWritePrivacyPassword), _
                GetDefineItem(CConst.TypeAdminSetting.ctlSnmpWriteUserSecurityLevel), _
                Utility.CAdmin.GetSnmpWriteUserSecurityLevelItemList(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSerurityLevelHigh()), _
                objTargetPanel.ToolTip1, _
                objParameterInfo, _
                MdiChild.AdminSetting.UserControl.UCtlAdminNamePasswordV3ReInput.AccessType.AccessWrite, _
                CConst.DoDispValueOnSpread.Yes)

            'アクセス制御の標準設定
            objTargetPanel.ctlV3AuthType.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlV3AuthType), _
                Utility.CAdmin.GetV3AuthTypeItemList(), _
                objTargetPanel.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            ' The auth-type and encryption selectors take fixed item lists from Utility.CAdmin
            ' plus their define items, in the same argument pattern.
            objTargetPanel.ctlV3Encryption.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlV3Encryption), _
                Utility.CAdmin.GetV3EncryptionItemList(), _
                objTargetPanel.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            ' Only the local reference is cleared; the initialized controls remain owned by the
            ' panel.
            objTargetPanel = Nothing
        End Sub

        ''' <summary>
        ''' Converts a setting enum into the define item that holds its validation and definition
        ''' data. Unlike the other methods, it also has cases for the spread-only values, because
        ''' InitControl passes those items to the composite user controls.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem

            ' Read again on every call from Define.Validater.DefDeviceInfoDetail_Snmp, so the
            ' result always reflects whatever definition object is current there; nothing is
            ' cached in this class.
            Dim objSnmp As Define.Objects.DeviceInfoDetail.CSnmp = Define.Validater.DefDeviceInfoDetail_Snmp

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSnmpEnable

                    Return objSnmp.Enable

                Case CConst.TypeAdminSetting.ctlSnmpV1V2

                    Return objSnmp.EnableSnmpV1V2

                Case CConst.TypeAdminSetting.ctlSnmpV3

                    Return objSnmp.EnableSnmpV3

                Case CConst.TypeAdminSetting.ctlSnmpV1

                    Return objSnmp.EnableSnmpV1

                Case CConst.TypeAdminSetting.ctlSnmpUdpPortNo

                    Return objSnmp.UdpPortNo

                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission

                    Return objSnmp.WriteCommunityPermission

                Case CConst.TypeAdminSetting.ctlSnmpReadCommunityName

                    ' The read and write community names resolve to the same CommunityName item,
                    ' so both inputs are checked against one definition.
                    Return objSnmp.CommunityList.Community.CommunityName

                Case CConst.TypeAdminSetting.ctlSnmpWriteCommunityName

                    Return objSnmp.CommunityList.Community.CommunityName
                Case CConst.TypeAdminSetting.ctlSnmpContextName

                    Return objSnmp.ContextName

                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUser

                    Return objSnmp.EnableDiscoveryUser

                ' The discovery, read and write user-name cases all return
                ' objSnmp.UserList.User.UserName. The read and write password cases likewise share
                ' one AuthPassword item and one PrivacyPassword item.
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName

                    Return objSnmp.UserList.User.UserName

                Case CConst.TypeAdminSetting.ctlSnmpReadUserSecurityLevel

                    Return objSnmp.ReadUserSecurityLevel

                Case CConst.TypeAdminSetting.ctlSnmpReadUserName

                    Return objSnmp.UserList.User.UserName

                Case CConst.TypeAdminSetting.ctlSnmpReadAuthPassword

                    Return objSnmp.UserList.User.AuthPassword

                Case CConst.TypeAdminSetting.ctlSnmpReadPrivacyPassword

                    Return objSnmp.UserList.User.PrivacyPassword

                Case CConst.TypeAdminSetting.ctlSnmpWriteUserSecurityLevel

                    Return objSnmp.WriteUserSecurityLevel

                Case CConst.TypeAdminSetting.ctlSnmpWriteUserName

                    Return objSnmp.UserList.User.UserName

                Case CConst.TypeAdminSetting.ctlSnmpWriteAuthPassword

                    Return objSnmp.UserList.User.AuthPassword

                Case CConst.TypeAdminSetting.ctlSnmpWritePrivacyPassword

                    Return objSnmp.UserList.User.PrivacyPassword

                Case CConst.TypeAdminSetting.ctlV3AuthType

                    Return objSnmp.Snmpv3AuthType

                Case CConst.TypeAdminSetting.ctlV3Encryption

                    Return objSnmp.Snmpv3Encryption

                ' Any enum value without a case returns Nothing. InitControl would then pass
                ' Nothing as the define item to the control being set up.
                Case Else

                    objSnmp = Nothing
                    Return Nothing

            End Select

        End Function

#End Region


    End Class

End Namespace
