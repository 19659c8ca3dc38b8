' Two static adapter classes let shared admin-setting code work with a concrete settings panel
' through a plain Windows.Forms.Control and a CConst.TypeAdminSetting selector. Each public method
' first casts the control with GetControlType, then a Select Case maps the setting kind to the
' matching child input control, a field of the original device data, or a validation definition
' item. COnlineSupportSetting handles six kinds: site name, site info, product URL, corporate URL,
' supply info and online URL; any other kind falls through to an empty string, Nothing or no
' action. CPawerManageInfo has the same method set, but its Select Case blocks have no branches
' and its GUIToObject has no body, so its getters return "" or Nothing and its other methods do
' nothing beyond the cast.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects

Namespace GUI.MdiChild.AdminSetting.Common.Process
    '''<summary>
    ''' オンラインサポート設定部品へのインターフェースクラス
    '''</summary>
    Public Class COnlineSupportSetting

#Region "プライベートメソッド"

        '''<summary>
        '''引数の型変換メソッド
        '''</summary>
        '''<param name="objControl">変換元のオンラインサポート設定クラス</param>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As MfpOnlineSupportSetting
            ' DirectCast throws InvalidCastException when objControl is not an
            ' MfpOnlineSupportSetting or a subclass of it. A Nothing argument passes through as
            ' Nothing, so the caller then fails with NullReferenceException on its first member
            ' access.
            Return DirectCast(objControl, MfpOnlineSupportSetting)
        End Function

#End Region

#Region "パブリックメソッド"

        '''<summary>
        '''表示データの取得
        '''</summary>
        '''<param name="objControl">部品格納オブジェクト</param>
        '''<param name="enmType">設定種別</param>
        '''<remarks>このメソッドを利用するタイミングはXMLの入力チェック時のチェックルールのパラメータ取得時</remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, _
                                              ByVal enmType As CConst.TypeAdminSetting) As String
            ' Kinds outside the six handled below leave this empty string as the result.
            Dim strDisplayData As String = ""

            Dim CtlMfp As MfpOnlineSupportSetting = GetControlType(objControl)
            ' Each branch reads the child through GetValue, while GetDisplayValue reads the same
            ' child through GetText, so the caller's choice of method decides which of the two
            ' readings it gets.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSiteName
                    strDisplayData = CtlMfp.ctlSiteName.GetValue
                Case CConst.TypeAdminSetting.ctlSiteInfo
                    strDisplayData = CtlMfp.ctlSiteInfo.GetValue
                Case CConst.TypeAdminSetting.ctlProductURL
                    strDisplayData = CtlMfp.ctlProductURL.GetValue
                Case CConst.TypeAdminSetting.ctlCorpURL
                    strDisplayData = CtlMfp.ctlCorpURL.GetValue
                Case CConst.TypeAdminSetting.ctlSupplyInfo
                    strDisplayData = CtlMfp.ctlSupplyInfo.GetValue
                Case CConst.TypeAdminSetting.ctlOnlineURL
                    strDisplayData = CtlMfp.ctlOnlineURL.GetValue
            End Select
            ' Clearing the local reference does not affect the panel or its child controls.
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''表示データの取得
        '''</summary>
        '''<param name="objControl">部品格納オブジェクト</param>
        '''<param name="enmType">設定種別</param>
        '''<remarks>このメソッドを利用するタイミングは証明書プログレスバー表示時</remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, _
                                               ByVal enmType As CConst.TypeAdminSetting) As String
            ' Unhandled kinds return this empty string, as in GetDisplayData.
            Dim strDisplayData As String = ""

            Dim CtlMfp As MfpOnlineSupportSetting = GetControlType(objControl)
            ' For example, ctlCorpURL returns ctlCorpURL.GetText. The branches are otherwise
            ' identical to GetDisplayData apart from the accessor called.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSiteName
                    strDisplayData = CtlMfp.ctlSiteName.GetText
                Case CConst.TypeAdminSetting.ctlSiteInfo
                    strDisplayData = CtlMfp.ctlSiteInfo.GetText
                Case CConst.TypeAdminSetting.ctlProductURL
                    strDisplayData = CtlMfp.ctlProductURL.GetText
                Case CConst.TypeAdminSetting.ctlCorpURL
                    strDisplayData = CtlMfp.ctlCorpURL.GetText
                Case CConst.TypeAdminSetting.ctlSupplyInfo
                    strDisplayData = CtlMfp.ctlSupplyInfo.GetText
                Case CConst.TypeAdminSetting.ctlOnlineURL
                    strDisplayData = CtlMfp.ctlOnlineURL.GetText
            End Select
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''部品取得
        '''</summary>
        '''<param name="objControl">部品格納オブジェクト</param>
        '''<param name="enmType">設定種別</param>
        '''<remarks>コントロールを取得する為、呼び出し元はメソッド呼び出し後の部品に対し直接処理を行う事</remarks>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
            Dim strDisplayData As String = ""

            Dim CtlMfp As MfpOnlineSupportSetting = GetControlType(objControl)
            ' The child control itself is returned, so any change the caller makes to it shows at
            ' once on the live panel. Each Case returns immediately, so the lines after End Select
            ' run only for an unhandled kind.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSiteName
                    Return CtlMfp.ctlSiteName
                Case CConst.TypeAdminSetting.ctlSiteInfo
                    Return CtlMfp.ctlSiteInfo
                Case CConst.TypeAdminSetting.ctlProductURL
                    Return CtlMfp.ctlProductURL
                Case CConst.TypeAdminSetting.ctlCorpURL
                    Return CtlMfp.ctlCorpURL
                Case CConst.TypeAdminSetting.ctlSupplyInfo
                    Return CtlMfp.ctlSupplyInfo
                Case CConst.TypeAdminSetting.ctlOnlineURL
                    Return CtlMfp.ctlOnlineURL
            End Select
            CtlMfp = Nothing

            ' Unhandled kinds yield Nothing, so callers that might pass another kind must check
            ' for it before use.
            Return Nothing
        End Function

        '''<summary>
        '''デフォルトで表示される文字を設定する
        '''</summary>
        '''<param name="objOriginalDeviceAdminSetting">原本データ格納オブジェクト</param>
        '''<param name="enmType">設定種別</param>
        '''<param name="objControl">部品オブジェクト</param>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, _
                                             ByVal enmType As CConst.TypeAdminSetting, _
                                             ByVal objControl As Windows.Forms.Control) As String

            ' Unhandled kinds return this empty string.
            Dim strDefaultData As String = ""
            ' Every step of the DeviceDetailInfo.DeviceGeneralInfo.GeneralContact chain must be
            ' non-Nothing, or a NullReferenceException is thrown before the kind is examined.
            Dim objParts As DataObjectV511s.Device.AdminSetting.DetailInfo.CGeneralContact = objOriginalDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact
            ' Field names differ from the kind names in three cases: ctlSiteInfo reads Info,
            ' ctlProductURL reads ProductHelpUrl and ctlOnlineURL reads OnlineHelpUrl.
            ' GetDefineItem uses the same pairing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSiteName
                    strDefaultData = objParts.SiteName
                Case CConst.TypeAdminSetting.ctlSiteInfo
                    strDefaultData = objParts.Info
                Case CConst.TypeAdminSetting.ctlProductURL
                    strDefaultData = objParts.ProductHelpUrl
                Case CConst.TypeAdminSetting.ctlCorpURL
                    strDefaultData = objParts.CorpUrl
                Case CConst.TypeAdminSetting.ctlSupplyInfo
                    strDefaultData = objParts.SupplyInfo
                Case CConst.TypeAdminSetting.ctlOnlineURL
                    strDefaultData = objParts.OnlineHelpUrl
            End Select
            ' Only the local reference is dropped; the original data object is left untouched.
            objParts = Nothing
            Return strDefaultData
        End Function

        '''<summary>
        ''' 指定した項目の表示制御を行う
        '''</summary>
        '''<param name="objControl">表示制御対象パネル</param>
        '''<param name="enmType">設定種別</param>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)
            ' The cast fails the same way as in the other methods if a different panel type is
            ' passed.
            Dim objParts As MfpOnlineSupportSetting = GetControlType(objControl)
            ' Each branch only sets Visible to True and nothing here hides a child. Calling with
            ' ctlSiteName and then ctlCorpURL leaves both shown, and any other child keeps
            ' whatever visibility it already had.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSiteName
                    objParts.ctlSiteName.Visible = True
                Case CConst.TypeAdminSetting.ctlSiteInfo
                    objParts.ctlSiteInfo.Visible = True
                Case CConst.TypeAdminSetting.ctlProductURL
                    objParts.ctlProductURL.Visible = True
                Case CConst.TypeAdminSetting.ctlCorpURL
                    objParts.ctlCorpURL.Visible = True
                Case CConst.TypeAdminSetting.ctlSupplyInfo
                    objParts.ctlSupplyInfo.Visible = True
                Case CConst.TypeAdminSetting.ctlOnlineURL
                    objParts.ctlOnlineURL.Visible = True
            End Select
            objParts = Nothing
        End Sub

        '''<summary>
        ''' GUIからオブジェクトへの展開
        '''</summary>
        '''<param name="objControl">設定値取得元部品</param>
        '''<param name="objDeviceAdminSetting">設定値格納先オブジェクト</param>
        Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
            Dim objParts As MfpOnlineSupportSetting = GetControlType(objControl)
            ' The panel's own GUIToObject copies the values into the data object. No setting kind
            ' is passed, so the copy is not limited to one field. The ByRef argument is handed on
            ' unchanged.
            objParts.GUIToObject(objDeviceAdminSetting)
            objParts = Nothing
        End Sub

        '''<summary>
        '''コントロールの初期化処理
        '''</summary>
        '''<param name="objControl">初期化対象パネル</param>
        '''<param name="objParameterInfo">パラメータ格納クラス</param>
        ''' <remarks>このメソッドを利用するタイミングは画面の初期化時のみであり、確定チェックボックスの値は常にTrueにすること</remarks>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control, _
                                      ByVal objParameterInfo As CParameterInfo)
            ' Initialization always covers all six children, whichever of them are later made
            ' visible.
            Dim objOnlineSupportSetting As MfpOnlineSupportSetting = GetControlType(objControl)

            ' Each of the six calls below passes the child's definition item from GetDefineItem,
            ' the Normal input type, the panel's shared ToolTip1, the same parameter info, an
            ' editable state (IsReadOnly.No) and DoDispValueOnSpread.Yes. Only the child and its
            ' kind change between calls. Adding a field means adding a call here and a Case in
            ' every Select Case of this class.
            objOnlineSupportSetting.ctlSiteName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSiteName), _
                                                            GUI.UserComponent.PsaInputText.ControlType.Normal, objOnlineSupportSetting.ToolTip1, _
                                                            objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            ' Site info is set up with the same options as the site name field.
            objOnlineSupportSetting.ctlSiteInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSiteInfo), _
                                                            GUI.UserComponent.PsaInputText.ControlType.Normal, objOnlineSupportSetting.ToolTip1, _
                                                            objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            ' The product URL child uses the ProductHelpUrl definition.
            objOnlineSupportSetting.ctlProductURL.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlProductURL), _
                                                              GUI.UserComponent.PsaInputText.ControlType.Normal, objOnlineSupportSetting.ToolTip1, _
                                                              objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            ' The corporate URL child uses the CorpUrl definition.
            objOnlineSupportSetting.ctlCorpURL.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlCorpURL), _
                                                         GUI.UserComponent.PsaInputText.ControlType.Normal, objOnlineSupportSetting.ToolTip1, _
                                                         objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            ' The supply info child uses the SupplyInfo definition.
            objOnlineSupportSetting.ctlSupplyInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSupplyInfo), _
                                                              GUI.UserComponent.PsaInputText.ControlType.Normal, objOnlineSupportSetting.ToolTip1, _
                                                              objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            ' The online URL child uses the OnlineHelpUrl definition.
            objOnlineSupportSetting.ctlOnlineURL.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlOnlineURL), _
                                                             GUI.UserComponent.PsaInputText.ControlType.Normal, objOnlineSupportSetting.ToolTip1, _
                                                             objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            objOnlineSupportSetting = Nothing
        End Sub

        '''<summary>
        '''定義情報を取得する
        '''</summary>
        '''<param name="enmType">設定種別</param>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' Definitions come from the shared DefDeviceInfoDetail_System.GeneralContact object,
            ' not from the panel or the device data. This is why the method needs no control
            ' argument.
            Dim objDefine As Define.Objects.DeviceInfoDetail.Parameter.System.CGeneralContact = Define.Validater.DefDeviceInfoDetail_System.GeneralContact
            ' The mapping mirrors GetDefaultData, so a kind's default value and its definition
            ' item refer to the same field.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSiteName
                    Return objDefine.SiteName
                Case CConst.TypeAdminSetting.ctlSiteInfo
                    Return objDefine.Info
                Case CConst.TypeAdminSetting.ctlProductURL
                    Return objDefine.ProductHelpUrl
                Case CConst.TypeAdminSetting.ctlCorpURL
                    Return objDefine.CorpUrl
                Case CConst.TypeAdminSetting.ctlSupplyInfo
                    Return objDefine.SupplyInfo
                Case CConst.TypeAdminSetting.ctlOnlineURL
                    Return objDefine.OnlineHelpUrl
            End Select

            objDefine = Nothing
            ' This is reached only for a kind outside the six. InitControl passes only those six,
            ' so it never receives Nothing from here.
            Return Nothing
        End Function
#End Region

    End Class

    '''<summary>
    ''' 省電力管理情報部品へのインターフェースクラス
    '''</summary>
    Public Class CPawerManageInfo
#Region "プライベートメソッド"

        '''<summary>
        '''引数の型変換メソッド
        '''</summary>
        '''<param name="objControl">変換元の省電力管理情報クラス</param>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As MfpPawerManageInfo
            ' The cast throws InvalidCastException unless objControl is an MfpPawerManageInfo, so
            ' a wrong panel type still fails even though the methods below read nothing from it.
            Return DirectCast(objControl, MfpPawerManageInfo)
        End Function

#End Region

#Region "パブリックメソッド"

        '''<summary>
        '''表示データの取得
        '''</summary>
        '''<param name="objControl">部品格納オブジェクト</param>
        '''<param name="enmType">設定種別</param>
        '''<remarks>このメソッドを利用するタイミングはXMLの入力チェック時のチェックルールのパラメータ取得時</remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, _
                                              ByVal enmType As CConst.TypeAdminSetting) As String
            ' The Select Case below has no branches, so every kind returns this empty string once
            ' the cast succeeds.
            Dim strDisplayData As String = ""
            Dim CtlMfp As MfpPawerManageInfo = GetControlType(objControl)

            Select Case enmType
            End Select

            CtlMfp = Nothing
            Return strDisplayData
        End Function

        '''<summary>
        '''表示データの取得
        '''</summary>
        '''<param name="objControl">部品格納オブジェクト</param>
        '''<param name="enmType">設定種別</param>
        '''<remarks>このメソッドを利用するタイミングは証明書プログレスバー表示時</remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, _
                                               ByVal enmType As CConst.TypeAdminSetting) As String
            ' As in GetDisplayData, every kind yields the empty string here.
            Dim strDisplayData As String = ""
            Dim CtlMfp As MfpPawerManageInfo = GetControlType(objControl)

            Select Case enmType
            End Select

            CtlMfp = Nothing
            Return strDisplayData
        End Function

        '''<summary>
        '''部品取得
        '''</summary>
        '''<param name="objControl">部品格納オブジェクト</param>
        '''<param name="enmType">設定種別</param>
        '''<remarks>コントロールを取得する為、呼び出し元はメソッド呼び出し後の部品に対し直接処理を行う事</remarks>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
            ' The cast still validates the control type, but no kind selects a child, so the
            ' result is always Nothing.
            Dim CtlMfp As MfpPawerManageInfo = GetControlType(objControl)

            Select Case enmType
            End Select

            CtlMfp = Nothing

            ' Callers of this class always receive Nothing and must not dereference the result.
            Return Nothing
        End Function

        '''<summary>
        '''デフォルトで表示される文字を設定する
        '''</summary>
        '''<param name="objOriginalDeviceAdminSetting">原本データ格納オブジェクト</param>
        '''<param name="enmType">設定種別</param>
        '''<param name="objControl">部品オブジェクト</param>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Windows.Forms.Control) As String

            ' No field is read from the original data, so every kind returns this empty string.
            Dim strDefaultData As String = ""
            ' This only aliases the argument; nothing is read from it, so a Nothing argument does
            ' not fail here.
            Dim objParts As DataObjectV511s.Device.CDeviceAdminSetting = objOriginalDeviceAdminSetting
            Select Case enmType
            End Select

            objParts = Nothing
            Return strDefaultData
        End Function

        '''<summary>
        ''' 指定した項目の表示制御を行う
        '''</summary>
        '''<param name="objControl">表示制御対象パネル</param>
        '''<param name="enmType">設定種別</param>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)
            ' With no branches below, no child is made visible for any kind. Only the type check
            ' from the cast has an effect.
            Dim objParts As MfpPawerManageInfo = GetControlType(objControl)
            Select Case enmType
            End Select

            objParts = Nothing
        End Sub

        '''<summary>
        ''' GUIからオブジェクトへの展開
        '''</summary>
        '''<param name="objControl">設定値取得元部品</param>
        '''<param name="objDeviceAdminSetting">設定値格納先オブジェクト</param>
        Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
        End Sub

        '''<summary>
        '''コントロールの初期化処理
        '''</summary>
        '''<param name="objControl">初期化対象パネル</param>
        '''<param name="objParameterInfo">パラメータ格納クラス</param>
        ''' <remarks>このメソッドを利用するタイミングは画面の初期化時のみであり、確定チェックボックスの値は常にTrueにすること</remarks>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control, _
                                      ByVal objParameterInfo As CParameterInfo)
            ' Only the cast runs here, so no child control is initialized and objParameterInfo is
            ' not used.
            Dim objPawerManageInfo As MfpPawerManageInfo = GetControlType(objControl)

            objPawerManageInfo = Nothing
        End Sub

        '''<summary>
        '''定義情報を取得する
        '''</summary>
        '''<param name="enmType">設定種別</param>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' No kind is matched, so every call falls through to the Nothing below.
            Select Case enmType
            End Select

            ' Every call ends here, so any caller of this method always receives Nothing.
            Return Nothing
        End Function

#End Region

    End Class


End Namespace
