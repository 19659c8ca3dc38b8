Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network.LDAP
    '''<summary>
    ''' LDAPサーバ設定部品へのインターフェースクラス。5台のサーバが同じパネルを使い、どのサーバかはパネルが持つ
    ''' (GetDefaultData だけは呼び出し元から番号を受け取る)。
    '''</summary>
    Public Class CServerSetting

#Region "プライベートメソッド"

        '''<summary>
        '''引数の型変換メソッド
        '''</summary>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting
            ' Casts the generic control to the LDAP server panel type. Any other control type
            ' throws InvalidCastException, and Nothing passes through to fail at the first member
            ' access.
            Return DirectCast(objControl, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting)
        End Function

#End Region

#Region "パブリックメソッド"

        '''<summary>
        '''表示データの取得（接続テストボタンは値を持たない）
        '''</summary>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, _
                                              ByVal enmType As CConst.TypeAdminSetting) As String
            ' Empty by default. Any type without a case below, including items that only
            ' GetControl and VisibleTargetPanel handle, returns "".
            Dim strDisplayData As String = ""
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting = GetControlType(objControl)
            ' Twelve server items map to child controls of the same name, each read through
            ' GetValue.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapServerName
                    strDisplayData = CtlMfp.ctlLdapServerName.GetValue
                Case CConst.TypeAdminSetting.ctlLdapServerAddress
                    strDisplayData = CtlMfp.ctlLdapServerAddress.GetValue
                Case CConst.TypeAdminSetting.ctlLdapPortNo
                    strDisplayData = CtlMfp.ctlLdapPortNo.GetValue
                Case CConst.TypeAdminSetting.ctlLdapSslOn
                    ' The SSL, certificate-check and authentication controls are composite.
                    ' GetDefaultData builds their defaults from several fields through each
                    ' control's CreateValueList.
                    strDisplayData = CtlMfp.ctlLdapSslOn.GetValue
                Case CConst.TypeAdminSetting.ctlLdapCheckCertificate
                    strDisplayData = CtlMfp.ctlLdapCheckCertificate.GetValue
                Case CConst.TypeAdminSetting.ctlLdapSearchBase
                    strDisplayData = CtlMfp.ctlLdapSearchBase.GetValue
                Case CConst.TypeAdminSetting.ctlLdapMaxResult
                    strDisplayData = CtlMfp.ctlLdapMaxResult.GetValue
                Case CConst.TypeAdminSetting.ctlLdapAuthSetting
                    strDisplayData = CtlMfp.ctlLdapAuthSetting.GetValue
                Case CConst.TypeAdminSetting.ctlLdapServerAuthMethod
                    strDisplayData = CtlMfp.ctlLdapServerAuthMethod.GetValue
                Case CConst.TypeAdminSetting.ctlLdapReferral
                    strDisplayData = CtlMfp.ctlLdapReferral.GetValue
                Case CConst.TypeAdminSetting.ctlLdapSearch
                    strDisplayData = CtlMfp.ctlLdapSearch.GetValue
                Case CConst.TypeAdminSetting.ctlLdapTimeOut
                    strDisplayData = CtlMfp.ctlLdapTimeOut.GetValue
            End Select
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''表示データの取得（接続テストボタンは値を持たない）
        '''</summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, _
                                              ByVal enmType As CConst.TypeAdminSetting) As String
            ' Uses the same twelve cases as GetDisplayData but reads GetText. For ctlLdapPortNo,
            ' for example, this returns ctlLdapPortNo.GetText, while GetDisplayData returns
            ' ctlLdapPortNo.GetValue.
            Dim strDisplayData As String = ""
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapServerName
                    strDisplayData = CtlMfp.ctlLdapServerName.GetText
                Case CConst.TypeAdminSetting.ctlLdapServerAddress
                    strDisplayData = CtlMfp.ctlLdapServerAddress.GetText
                Case CConst.TypeAdminSetting.ctlLdapPortNo
                    strDisplayData = CtlMfp.ctlLdapPortNo.GetText
                Case CConst.TypeAdminSetting.ctlLdapSslOn
                    strDisplayData = CtlMfp.ctlLdapSslOn.GetText
                Case CConst.TypeAdminSetting.ctlLdapCheckCertificate
                    strDisplayData = CtlMfp.ctlLdapCheckCertificate.GetText
                Case CConst.TypeAdminSetting.ctlLdapSearchBase
                    strDisplayData = CtlMfp.ctlLdapSearchBase.GetText
                Case CConst.TypeAdminSetting.ctlLdapMaxResult
                    strDisplayData = CtlMfp.ctlLdapMaxResult.GetText
                Case CConst.TypeAdminSetting.ctlLdapAuthSetting
                    strDisplayData = CtlMfp.ctlLdapAuthSetting.GetText
                Case CConst.TypeAdminSetting.ctlLdapServerAuthMethod
                    strDisplayData = CtlMfp.ctlLdapServerAuthMethod.GetText
                Case CConst.TypeAdminSetting.ctlLdapReferral
                    strDisplayData = CtlMfp.ctlLdapReferral.GetText
                Case CConst.TypeAdminSetting.ctlLdapSearch
                    strDisplayData = CtlMfp.ctlLdapSearch.GetText
                Case CConst.TypeAdminSetting.ctlLdapTimeOut
                    strDisplayData = CtlMfp.ctlLdapTimeOut.GetText
            End Select
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''部品取得
        '''</summary>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
            ' Covers thirteen items: the twelve value items plus ctlLdapConnectTest. The test
            ' button can therefore be fetched here even though the display methods give it no
            ' value. Other types return Nothing.
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapServerName
                    Return CtlMfp.ctlLdapServerName
                Case CConst.TypeAdminSetting.ctlLdapServerAddress
                    Return CtlMfp.ctlLdapServerAddress
                Case CConst.TypeAdminSetting.ctlLdapPortNo
                    Return CtlMfp.ctlLdapPortNo
                Case CConst.TypeAdminSetting.ctlLdapSslOn
                    Return CtlMfp.ctlLdapSslOn
                Case CConst.TypeAdminSetting.ctlLdapCheckCertificate
                    Return CtlMfp.ctlLdapCheckCertificate
                Case CConst.TypeAdminSetting.ctlLdapSearchBase
                    Return CtlMfp.ctlLdapSearchBase
                Case CConst.TypeAdminSetting.ctlLdapMaxResult
                    Return CtlMfp.ctlLdapMaxResult
                Case CConst.TypeAdminSetting.ctlLdapAuthSetting
                    Return CtlMfp.ctlLdapAuthSetting
                Case CConst.TypeAdminSetting.ctlLdapServerAuthMethod
                    Return CtlMfp.ctlLdapServerAuthMethod
                Case CConst.TypeAdminSetting.ctlLdapReferral
                    Return CtlMfp.ctlLdapReferral
                Case CConst.TypeAdminSetting.ctlLdapSearch
                    Return CtlMfp.ctlLdapSearch
                Case CConst.TypeAdminSetting.ctlLdapTimeOut
                    Return CtlMfp.ctlLdapTimeOut
                Case CConst.TypeAdminSetting.ctlLdapConnectTest
                    Return CtlMfp.ctlLdapConnectTest
            End Select
            CtlMfp = Nothing

            Return Nothing
        End Function

        '''<summary>
        '''デフォルトで表示される文字を設定する
        '''</summary>
        '''<param name="intIndex">サーバ番号（0～4）</param>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Windows.Forms.Control, _
                                              ByVal intIndex As Integer) As String
            ' Starts empty, so types without a case, such as ctlLdapConnectTest, return "".
            Dim strDefaultData As String = ""
            ' The panel is cast here because three items need the control's own CreateValueList to
            ' combine several stored fields into one string.
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting = GetControlType(objControl)
            ' intIndex picks the server entry read for every item. For example, intIndex 2 makes
            ' ctlLdapPortNo return ServerList(2).PortNo. The setting object, NetworkSetting and
            ' Ldap must be non-Nothing.
            With objOriginalDeviceAdminSetting.NetworkSetting.Ldap.ServerList(intIndex)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapServerName
                    strDefaultData = .ServerName
                Case CConst.TypeAdminSetting.ctlLdapServerAddress
                    strDefaultData = .ServerAddress
                Case CConst.TypeAdminSetting.ctlLdapPortNo
                    ' Port number, max result and time-out are assigned straight to the String
                    ' result.
                    strDefaultData = .PortNo
                Case CConst.TypeAdminSetting.ctlLdapSslOn
                    ' The SSL on/off flag and the SSL port number are combined into one value by
                    ' ctlLdapSslOn.CreateValueList.
                    strDefaultData = CtlMfp.ctlLdapSslOn.CreateValueList(.IsSslOn, .SslPortNo)
                Case CConst.TypeAdminSetting.ctlLdapCheckCertificate
                    ' The five verification flags are passed in the order expiration date, CN, key
                    ' directions, chain and lapse confirmation. InitControl passes the five
                    ' definitions to this control in the same order.
                    strDefaultData = CtlMfp.ctlLdapCheckCertificate.CreateValueList(.VerificationStrength.IsExpirationDate, .VerificationStrength.IsCN, .VerificationStrength.IsKeyDirections, .VerificationStrength.IsChain, .VerificationStrength.IsLapseConfirmation)
                Case CConst.TypeAdminSetting.ctlLdapSearchBase
                    strDefaultData = .SearchBase
                Case CConst.TypeAdminSetting.ctlLdapMaxResult
                    strDefaultData = .MaxResult
                Case CConst.TypeAdminSetting.ctlLdapAuthSetting
                    ' Combines the authentication method with the user, password-enable flag,
                    ' password and domain of AuthenticationUserList(0). Only the first user entry
                    ' feeds the default.
                    strDefaultData = CtlMfp.ctlLdapAuthSetting.CreateValueList(.AuthenticationMethod, .AuthenticationUserList(0).User, .AuthenticationUserList(0).IsPasswordEnable, .AuthenticationUserList(0).Password, .AuthenticationUserList(0).DomainName)
                Case CConst.TypeAdminSetting.ctlLdapServerAuthMethod
                    strDefaultData = .ServerAuthenticationMethod
                Case CConst.TypeAdminSetting.ctlLdapReferral
                    ' Referral is the one flag turned into text with ToString. The other fields
                    ' are assigned directly.
                    strDefaultData = .IsReferral.ToString
                Case CConst.TypeAdminSetting.ctlLdapSearch
                    strDefaultData = .LdapSearch
                Case CConst.TypeAdminSetting.ctlLdapTimeOut
                    strDefaultData = .TimeOut
            End Select
            End With
            CtlMfp = Nothing
            Return strDefaultData
        End Function

        '''<summary>
        ''' 指定した項目の表示制御を行う
        '''</summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)
            ' Only makes the chosen control visible and never hides any. Unmatched types leave the
            ' panel unchanged.
            Dim objParts As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.LDAP.MfpServerSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapServerName
                    objParts.ctlLdapServerName.Visible = True
                Case CConst.TypeAdminSetting.ctlLdapServerAddress
                    objParts.ctlLdapServerAddress.Visible = True
                Case CConst.TypeAdminSetting.ctlLdapPortNo
                    objParts.ctlLdapPortNo.Visible = True
                Case CConst.TypeAdminSetting.ctlLdapSslOn
                    objParts.ctlLdapSslOn.Visible = True
                Case CConst.TypeAdminSetting.ctlLdapCheckCertificate
                    objParts.ctlLdapCheckCertificate.Visible = True
                Case CConst.TypeAdminSetting.ctlLdapSearchBase
                    objParts.ctlLdapSearchBase.Visible = True
                Case CConst.TypeAdminSetting.ctlLdapMaxResult
                    objParts.ctlLdapMaxResult.Visible = True
                Case CConst.TypeAdminSetting.ctlLdapAuthSetting
                    objParts.ctlLdapAuthSetting.Visible = True
                Case CConst.TypeAdminSetting.ctlLdapServerAuthMethod
                    objParts.ctlLdapServerAuthMethod.Visible = True
                Case CConst.TypeAdminSetting.ctlLdapReferral
                    objParts.ctlLdapReferral.Visible = True
                Case CConst.TypeAdminSetting.ctlLdapSearch
                    objParts.ctlLdapSearch.Visible = True
                Case CConst.TypeAdminSetting.ctlLdapTimeOut
                    objParts.ctlLdapTimeOut.Visible = True
                Case CConst.TypeAdminSetting.ctlLdapConnectTest
                    ' The connect-test button is included here, as in GetControl, so it can be
                    ' shown alongside the value items.
                    objParts.ctlLdapConnectTest.Visible = True
            End Select
            objParts = Nothing
        End Sub

        '''<summary>
        ''' GUIからオブジェクトへの展開
        '''</summary>
        Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
            ' No server index is passed, so this method does not choose which ServerList entry is
            ' written. The panel's GUIToObject receives the setting object as given.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        '''<summary>
        '''コントロールの初期化処理
        '''</summary>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control, _
                                      ByVal objParameterInfo As CParameterInfo)
            ' One definition set, ServerList.Server, is used for every server panel whatever its
            ' index. It is read once and reused for all controls below.
            Dim objDefine = Define.Validater.DefDeviceInfoDetail_Ldap.ServerList.Server
            With GetControlType(objControl)
                ' Text inputs take a definition, an input kind, the shared ToolTip1,
                ' objParameterInfo, IsReadOnly.No and DoDispValueOnSpread.Yes. Name, address and
                ' search base use Normal.
                .ctlLdapServerName.InitControl(objDefine.ServerName, PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlLdapServerAddress.InitControl(objDefine.ServerAddress, PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' Port number, max result and time-out use OnlyNumeric.
                .ctlLdapPortNo.InitControl(objDefine.PortNo, PsaInputText.ControlType.OnlyNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' The SSL control takes the SSL port definition as a numeric input, plus the
                ' shared on/off messages. It also takes a column title from the resource key
                ' ColumnName_LdapSslOn and DoControlEnable.Yes.
                .ctlLdapSslOn.InitControl(objDefine.SslPortNo, PsaInputText.ControlType.OnlyNumeric, .ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, CResource.GetResource("ColumnName_LdapSslOn", "", ""), CConst.DoControlEnable.Yes, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' The five verification-strength definitions are passed in the same order that
                ' GetDefaultData uses for CreateValueList on this control.
                .ctlLdapCheckCertificate.InitControl(objDefine.VerificationStrength.ExpirationDate, objDefine.VerificationStrength.CN, objDefine.VerificationStrength.KeyDirections, objDefine.VerificationStrength.Chain, objDefine.VerificationStrength.LapseConfirmation, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlLdapSearchBase.InitControl(objDefine.SearchBase, PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlLdapMaxResult.InitControl(objDefine.MaxResult, PsaInputText.ControlType.OnlyNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' The authentication control receives the whole server definition rather than one
                ' item. Unlike the other calls, it takes objParameterInfo before ToolTip1.
                .ctlLdapAuthSetting.InitControl(objDefine, Utility.CAdmin.GetLdapAuthMethodItemList(), objParameterInfo, .ToolTip1, CConst.DoDispValueOnSpread.Yes)
                .ctlLdapServerAuthMethod.InitControl(objDefine.ServerAuthenticationMethod, Utility.CAdmin.GetLdapServerAuthMethodItemList(), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' Referral is the only plain on/off control on this panel. It takes the shared on
                ' and off messages and no definition item.
                .ctlLdapReferral.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' Server authentication method and LDAP search are list controls. Each pairs its
                ' definition with an item list from Utility.CAdmin.
                .ctlLdapSearch.InitControl(objDefine.LdapSearch, Utility.CAdmin.GetLdapSearchItemList(), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlLdapTimeOut.InitControl(objDefine.TimeOut, PsaInputText.ControlType.OnlyNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            End With
        End Sub

#End Region

    End Class
End Namespace
