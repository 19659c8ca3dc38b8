Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    '''<summary>
    ''' LDAP設定部品へのインターフェースクラス
    '''</summary>
    Public Class CLdapSetting

#Region "プライベートメソッド"

        '''<summary>
        '''引数の型変換メソッド
        '''</summary>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting
            ' Casts the generic control passed by every public method to the LDAP panel type.
            ' DirectCast does no conversion, so a control of any other type throws
            ' InvalidCastException. Nothing passes through unchanged and only fails at the first
            ' member access in the caller.
            Return DirectCast(objControl, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting)
        End Function

#End Region

#Region "パブリックメソッド"

        '''<summary>
        '''表示データの取得
        '''</summary>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, _
                                              ByVal enmType As CConst.TypeAdminSetting) As String
            ' Starts as an empty string, so any enmType not matched below returns "" rather than
            ' Nothing.
            Dim strDisplayData As String = ""
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting = GetControlType(objControl)
            ' Only the two LDAP-wide items are mapped here, each to the child control of the same
            ' name.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapEnable
                    strDisplayData = CtlMfp.ctlLdapEnable.GetValue
                Case CConst.TypeAdminSetting.ctlLdapDefaultServer
                    strDisplayData = CtlMfp.ctlLdapDefaultServer.GetValue
            End Select
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''表示データの取得
        '''</summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, _
                                               ByVal enmType As CConst.TypeAdminSetting) As String
            ' Uses the same dispatch as GetDisplayData, but reads GetText instead of GetValue from
            ' the same child control, so the two methods can return different strings for one
            ' item.
            Dim strDisplayData As String = ""
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapEnable
                    strDisplayData = CtlMfp.ctlLdapEnable.GetText
                Case CConst.TypeAdminSetting.ctlLdapDefaultServer
                    strDisplayData = CtlMfp.ctlLdapDefaultServer.GetText
            End Select
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''部品取得
        '''</summary>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
            ' Hands back the child control itself so the caller can act on it directly. Any
            ' enmType other than the two listed falls through to Nothing.
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapEnable
                    Return CtlMfp.ctlLdapEnable
                Case CConst.TypeAdminSetting.ctlLdapDefaultServer
                    Return CtlMfp.ctlLdapDefaultServer
            End Select
            CtlMfp = Nothing

            Return Nothing
        End Function

        '''<summary>
        '''デフォルトで表示される文字を設定する
        '''</summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Windows.Forms.Control) As String
            ' Reads from the original device setting object, not from the panel, so the result
            ' reflects the stored setting whatever the user has typed. Unmatched types give "".
            Dim strDefaultData As String = ""
            ' objOriginalDeviceAdminSetting, its NetworkSetting and Ldap must all be set, or this
            ' With line throws NullReferenceException before the Select runs.
            With objOriginalDeviceAdminSetting.NetworkSetting.Ldap
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlLdapEnable
                        ' The enable flag is turned into text with ToString so it fits the String
                        ' result. The default server is assigned as is.
                        strDefaultData = .IsEnable.ToString
                    Case CConst.TypeAdminSetting.ctlLdapDefaultServer
                        strDefaultData = .DefaultServer
                End Select
            End With
            Return strDefaultData
        End Function

        '''<summary>
        ''' 指定した項目の表示制御を行う
        '''</summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)
            Dim objParts As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpLdapSetting = GetControlType(objControl)
            ' Only sets Visible to True on the chosen child. It never hides anything, and an
            ' unmatched type leaves the panel unchanged.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapEnable
                    objParts.ctlLdapEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlLdapDefaultServer
                    objParts.ctlLdapDefaultServer.Visible = True
            End Select
            objParts = Nothing
        End Sub

        '''<summary>
        ''' GUIからオブジェクトへの展開
        '''</summary>
        Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
            ' The panel copies its own values into the setting object, and the reference is passed
            ' on as received.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        '''<summary>
        '''コントロールの初期化処理
        '''</summary>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control, _
                                      ByVal objParameterInfo As CParameterInfo)
            With GetControlType(objControl)
                ' The on/off control takes the shared on and off messages from objParameterInfo
                ' instead of a definition item. Both controls share the panel's ToolTip1 and get
                ' DoDispValueOnSpread.Yes.
                .ctlLdapEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' The default server control needs a definition from GetDefineItem and its choices
                ' from Utility.CAdmin, so GetDefineItem must keep a case for ctlLdapDefaultServer.
                .ctlLdapDefaultServer.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlLdapDefaultServer), Utility.CAdmin.GetLdapDefaultServerItemList(), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            End With
        End Sub

        '''<summary>
        '''定義情報を取得する
        '''</summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' Looks items up in the LDAP definition table. Only DefaultServer is mapped, so
            ' ctlLdapEnable or any other type yields Nothing; InitControl never asks for those.
            Dim objDefine = Define.Validater.DefDeviceInfoDetail_Ldap
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlLdapDefaultServer
                    Return objDefine.DefaultServer
            End Select
            Return Nothing
        End Function

#End Region

    End Class
End Namespace
