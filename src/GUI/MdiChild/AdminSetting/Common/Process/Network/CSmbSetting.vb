' Maps each SMB and WINS key of CConst.TypeAdminSetting onto the matching child control of an
' MfpSmbSetting panel, so shared admin-screen code can read, locate, show and set up those
' controls without knowing the panel type. Most public members first narrow the passed control
' through GetControlType and then pick one child with a Select Case over the key. GetDefaultData
' instead reads the same keys from the Windows network section of a device admin setting, and
' GetDefineItem finds the definition item for a key in a shared definition tree. InitControl
' passes those definition items, input restrictions, on/off messages and the panel's tooltip to
' each child control, and GUIToObject hands the copy of panel values into a device admin setting
' to the panel itself. The class holds no state: every member is Shared and works only through
' locals and its arguments.
Option Explicit On

Imports DRADEVIO.PsLibrary.Utility.Info
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
#Region "Class CSmbSetting"
    ''' <summary>
    ''' Class CSmbSetting
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CSmbSetting

#Region "Public Method"

#Region "Get Control Type"

        ''' <summary>
        ''' アドミン設定画面(SMB設定）のコントロールタイプを取得します。
        ''' </summary>
        ''' <param name="objControl">対象コントロール</param>
        ''' <returns>アドミン設定画面(SMB設定）のコントロールタイプ</returns>
        ''' <remarks></remarks>
        Private Shared Function GetControlType( _
                       ByVal objControl As Windows.Forms.Control) As MfpSmbSetting
            ' CType here is a checked cast, so a control that is neither an MfpSmbSetting nor
            ' derived from one throws InvalidCastException, while Nothing passes through as
            ' Nothing. Callers must therefore pass the SMB settings panel itself, not one of its
            ' children or another admin page.
            Return CType(objControl, MfpSmbSetting)

        End Function

#End Region

#Region "Get / Set Display Value"
        ''' <summary>
        ''' コントロールから表示単位の値を取得します。
        ''' </summary>
        ''' <param name="objControl">入力元となるコントロール</param>
        ''' <param name="enmType">アドミン設定画面(SMB設定）のコントロールタイプ</param>
        ''' <returns>アドミン設定画面(SMB設定）の値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Starts as an empty string so a key with no matching case below comes back as ""
            ' rather than Nothing.
            Dim strResult As String = ""
            ' The cast happens before the key is checked, so a control of the wrong type fails
            ' even when the key has no case here.
            Dim objMfpSmbSetting As MfpSmbSetting = GetControlType(objControl)
            ' Each case reads its value through the child's GetValue; GetDisplayValue has the same
            ' shape but calls GetText, so the two methods differ only in which accessor they use
            ' for the same key.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable
                    strResult = objMfpSmbSetting.ctlPrintFunctionEnable.GetValue()
                Case CConst.TypeAdminSetting.ctlNetBiosName
                    strResult = objMfpSmbSetting.ctlNetBiosName.GetValue()
                Case CConst.TypeAdminSetting.ctlPrintServiceName
                    strResult = objMfpSmbSetting.ctlPrintServiceName.GetValue()
                Case CConst.TypeAdminSetting.ctlWorkGroup
                    strResult = objMfpSmbSetting.ctlWorkGroup.GetValue()
                Case CConst.TypeAdminSetting.ctlWinsEnable
                    strResult = objMfpSmbSetting.ctlWinsEnable.GetValue()
                Case CConst.TypeAdminSetting.ctlWinsAutoObtainSetting
                    strResult = objMfpSmbSetting.ctlWinsAutoObtainSetting.GetValue()
                Case CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress
                    strResult = objMfpSmbSetting.ctlPrimaryWinsServerIpAddress.GetValue()
                Case CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress
                    strResult = objMfpSmbSetting.ctlSecondaryWinsServerIpAddress.GetValue()
                Case CConst.TypeAdminSetting.ctlSmbSendingEnable
                    strResult = objMfpSmbSetting.ctlSmbSendingEnable.GetValue()
                Case CConst.TypeAdminSetting.ctlNtlmUserAuth
                    strResult = objMfpSmbSetting.ctlNtlmUserAuth.GetValue()
                Case CConst.TypeAdminSetting.ctlNtlmSetting
                    strResult = objMfpSmbSetting.ctlNtlmSetting.GetValue()
                Case CConst.TypeAdminSetting.ctlDfsSetting
                    strResult = objMfpSmbSetting.ctlDfsSetting.GetValue()
                Case CConst.TypeAdminSetting.ctlDirectHosting
                    strResult = objMfpSmbSetting.ctlDirectHosting.GetValue()
                Case CConst.TypeAdminSetting.ctlWinsNodeTypeSetting
                    strResult = objMfpSmbSetting.ctlWinsNodeTypeSetting.GetValue()
            End Select
            ' Clearing the local only drops this method's reference; the panel and its children
            ' are not changed or released.
            objMfpSmbSetting = Nothing
            Return strResult


        End Function

        ''' <summary>
        ''' コントロールから表示値を取得します。
        ''' </summary>
        ''' <param name="objControl">入力元となるコントロール</param>
        ''' <param name="enmType">アドミン設定画面(SMB設定）のコントロールタイプ</param>
        ''' <returns>アドミン設定画面(SMB設定）の値</returns>
        ''' <remarks></remarks>
        Public Shared Function _
            GetDisplayValue(ByVal objControl As Windows.Forms.Control, _
                                    ByVal enmType As CConst.TypeAdminSetting) As String
            ' Same empty-string fallback as GetDisplayData, so an unknown key returns "".
            Dim strResult As String = ""
            Dim objMfpSmbSetting As MfpSmbSetting = GetControlType(objControl)
            ' The case list is kept in the same order and set as GetDisplayData, so a key readable
            ' by one method is readable by the other.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable
                    strResult = objMfpSmbSetting.ctlPrintFunctionEnable.GetText()
                Case CConst.TypeAdminSetting.ctlNetBiosName
                    strResult = objMfpSmbSetting.ctlNetBiosName.GetText()
                Case CConst.TypeAdminSetting.ctlPrintServiceName
                    strResult = objMfpSmbSetting.ctlPrintServiceName.GetText()
                Case CConst.TypeAdminSetting.ctlWorkGroup
                    strResult = objMfpSmbSetting.ctlWorkGroup.GetText()
                Case CConst.TypeAdminSetting.ctlWinsEnable
                    strResult = objMfpSmbSetting.ctlWinsEnable.GetText()
                Case CConst.TypeAdminSetting.ctlWinsAutoObtainSetting
                    strResult = objMfpSmbSetting.ctlWinsAutoObtainSetting.GetText()
                Case CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress
                    strResult = objMfpSmbSetting.ctlPrimaryWinsServerIpAddress.GetText()
                Case CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress
                    strResult = objMfpSmbSetting.ctlSecondaryWinsServerIpAddress.GetText()
                Case CConst.TypeAdminSetting.ctlSmbSendingEnable
                    strResult = objMfpSmbSetting.ctlSmbSendingEnable.GetText()
                Case CConst.TypeAdminSetting.ctlNtlmUserAuth
                    strResult = objMfpSmbSetting.ctlNtlmUserAuth.GetText()
                Case CConst.TypeAdminSetting.ctlNtlmSetting
                    strResult = objMfpSmbSetting.ctlNtlmSetting.GetText()
                Case CConst.TypeAdminSetting.ctlDfsSetting
                    strResult = objMfpSmbSetting.ctlDfsSetting.GetText()
                Case CConst.TypeAdminSetting.ctlDirectHosting
                    strResult = objMfpSmbSetting.ctlDirectHosting.GetText()
                Case CConst.TypeAdminSetting.ctlWinsNodeTypeSetting
                    strResult = objMfpSmbSetting.ctlWinsNodeTypeSetting.GetText()
            End Select
            objMfpSmbSetting = Nothing
            Return strResult
        End Function

        ''' <summary>
        ''' アドミン設定画面(SMB設定）のコントロールを取得します。
        ''' </summary>
        ''' <param name="objControl">対象コントロール</param>
        ''' <param name="enmType">アドミン設定画面のコントロールタイプ</param>
        ''' <returns>コントロール</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, _
                               ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
            ' Narrowed once here, then returned as its child control; the child is returned as the
            ' base Control type, so callers cast it again to use its own members.
            Dim CSetting As MfpSmbSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable
                    Return CSetting.ctlPrintFunctionEnable
                Case CConst.TypeAdminSetting.ctlNetBiosName
                    Return CSetting.ctlNetBiosName
                Case CConst.TypeAdminSetting.ctlPrintServiceName
                    Return CSetting.ctlPrintServiceName
                Case CConst.TypeAdminSetting.ctlWorkGroup
                    Return CSetting.ctlWorkGroup
                Case CConst.TypeAdminSetting.ctlWinsEnable
                    Return CSetting.ctlWinsEnable
                Case CConst.TypeAdminSetting.ctlWinsAutoObtainSetting
                    Return CSetting.ctlWinsAutoObtainSetting
                Case CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress
                    Return CSetting.ctlPrimaryWinsServerIpAddress
                Case CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress
                    Return CSetting.ctlSecondaryWinsServerIpAddress
                Case CConst.TypeAdminSetting.ctlSmbSendingEnable
                    Return CSetting.ctlSmbSendingEnable
                Case CConst.TypeAdminSetting.ctlNtlmUserAuth
                    Return CSetting.ctlNtlmUserAuth
                Case CConst.TypeAdminSetting.ctlNtlmSetting
                    Return CSetting.ctlNtlmSetting
                Case CConst.TypeAdminSetting.ctlDfsSetting
                    Return CSetting.ctlDfsSetting
                Case CConst.TypeAdminSetting.ctlDirectHosting
                    Return CSetting.ctlDirectHosting
                Case CConst.TypeAdminSetting.ctlWinsNodeTypeSetting
                    Return CSetting.ctlWinsNodeTypeSetting
                ' Unlisted keys fall through to the shared Nothing return below; callers must
                ' expect Nothing for a key this panel does not own.
                Case Else
            End Select
            ' Only reached when no case returned, because every listed case leaves the function
            ' directly.
            CSetting = Nothing
            Return Nothing

        End Function
#End Region

#Region "Get Default Data"
        ''' <summary>
        ''' 初期設定値を取得します。
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">デフォルトのデバイス設定情報</param>
        ''' <param name="enmType">アドミン設定画面のコントロールタイプ</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function _
            GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, _
                           ByVal enmType As CConst.TypeAdminSetting) As String
            ' Empty default, so an unknown key yields "" here as well.
            Dim strDefault As String = ""
            ' NetworkSetting and WindowsNetwork are read before the key is checked, so both must
            ' be set on the passed object even for a key that has no case.
            Dim objCWindowsNetwork As CWindowsNetwork _
            = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable
                    ' Boolean-like flags are turned into strings with ToString, while name and
                    ' address fields below are assigned as they are held.
                    strDefault = objCWindowsNetwork.PrintFunction.IsEnable.ToString()
                Case CConst.TypeAdminSetting.ctlNetBiosName
                    strDefault = objCWindowsNetwork.Host
                Case CConst.TypeAdminSetting.ctlPrintServiceName
                    ' The print service name is taken from the first entry of the printer list
                    ' only, so the list needs at least one entry; other entries never affect this
                    ' value.
                    strDefault = objCWindowsNetwork.PrintFunction.SmbPrinterList(0).Name
                Case CConst.TypeAdminSetting.ctlWorkGroup
                    strDefault = objCWindowsNetwork.WorkGroup
                Case CConst.TypeAdminSetting.ctlWinsEnable
                    strDefault = objCWindowsNetwork.Wins.IsEnable.ToString()
                Case CConst.TypeAdminSetting.ctlWinsAutoObtainSetting
                    strDefault = objCWindowsNetwork.Wins.IsAutoObtainSetting.ToString()
                Case CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress
                    ' The primary and secondary WINS addresses are looked up by the priority
                    ' strings "Primary" and "Secondary" rather than by position, so the list order
                    ' does not matter, only the priority labels.
                    strDefault = objCWindowsNetwork.Wins.WinsServerList.GetItemByPriority("Primary").IpAddress
                Case CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress
                    ' This lookup differs from the one above only in its priority label; the two
                    ' keys share everything else.
                    strDefault = objCWindowsNetwork.Wins.WinsServerList.GetItemByPriority("Secondary").IpAddress
                Case CConst.TypeAdminSetting.ctlSmbSendingEnable
                    strDefault = objCWindowsNetwork.ScanFunction.IsEnable.ToString()
                Case CConst.TypeAdminSetting.ctlNtlmUserAuth
                    strDefault = objCWindowsNetwork.ScanFunction.IsNtlmUserAuthentication.ToString()
                Case CConst.TypeAdminSetting.ctlNtlmSetting
                    strDefault = objCWindowsNetwork.ScanFunction.NtlmSetting
                Case CConst.TypeAdminSetting.ctlDfsSetting
                    ' CStr is used here and on the next case instead of ToString; the result is
                    ' still the field value as a string.
                    strDefault = CStr(objCWindowsNetwork.ScanFunction.IsDfsSetting)
                Case CConst.TypeAdminSetting.ctlDirectHosting
                    strDefault = CStr(objCWindowsNetwork.IsEnableDirectHosting)
                Case CConst.TypeAdminSetting.ctlWinsNodeTypeSetting
                    strDefault = objCWindowsNetwork.Wins.NodeType
            End Select
            ' Clearing the local has no effect on the passed setting object.
            objCWindowsNetwork = Nothing
            Return strDefault
        End Function
#End Region

#Region "Visible Target Panel"
        ''' <summary>
        ''' コントロールの表示を行う
        ''' </summary>
        ''' <param name="enmType">アドミン設定画面(SMB設定）のコントロールタイプ</param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)
            ' Only the control for the given key is made visible; nothing here hides other
            ' controls, so any hiding has to be done before this is called.
            Dim objMfpSmbSetting As MfpSmbSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable
                    ' Each case sets Visible to True on a single child and leaves the rest of the
                    ' panel as it is.
                    objMfpSmbSetting.ctlPrintFunctionEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlNetBiosName
                    objMfpSmbSetting.ctlNetBiosName.Visible = True
                Case CConst.TypeAdminSetting.ctlPrintServiceName
                    objMfpSmbSetting.ctlPrintServiceName.Visible = True
                Case CConst.TypeAdminSetting.ctlWorkGroup
                    objMfpSmbSetting.ctlWorkGroup.Visible = True
                Case CConst.TypeAdminSetting.ctlWinsEnable
                    objMfpSmbSetting.ctlWinsEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlWinsAutoObtainSetting
                    objMfpSmbSetting.ctlWinsAutoObtainSetting.Visible = True
                Case CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress
                    objMfpSmbSetting.ctlPrimaryWinsServerIpAddress.Visible = True
                Case CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress
                    objMfpSmbSetting.ctlSecondaryWinsServerIpAddress.Visible = True
                Case CConst.TypeAdminSetting.ctlSmbSendingEnable
                    objMfpSmbSetting.ctlSmbSendingEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlNtlmUserAuth
                    objMfpSmbSetting.ctlNtlmUserAuth.Visible = True
                Case CConst.TypeAdminSetting.ctlNtlmSetting
                    objMfpSmbSetting.ctlNtlmSetting.Visible = True
                Case CConst.TypeAdminSetting.ctlDfsSetting
                    objMfpSmbSetting.ctlDfsSetting.Visible = True
                Case CConst.TypeAdminSetting.ctlDirectHosting
                    objMfpSmbSetting.ctlDirectHosting.Visible = True
                Case CConst.TypeAdminSetting.ctlWinsNodeTypeSetting
                    objMfpSmbSetting.ctlWinsNodeTypeSetting.Visible = True
            End Select
            ' An unknown key leaves the panel unchanged and raises no error.
            objMfpSmbSetting = Nothing
        End Sub
#End Region

#Region "GUI to object"
        ''' <summary>
        ''' GUIからオブジェクトへ変換処理を行います。
        ''' </summary>
        ''' <param name="objControl">対象コントロール</param>
        ''' <param name="objDeviceAdminSetting">出力先となるオブジェクト</param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
            ' The panel does the copying itself; this wrapper only narrows the type and passes the
            ' target on.
            Dim CSetting As MfpSmbSetting = GetControlType(objControl)
            ' The target is declared ByRef, so if the panel's method takes it ByRef too and swaps
            ' in a new object, the caller's variable ends up pointing at that new object.
            CSetting.GUIToObject(objDeviceAdminSetting)
            CSetting = Nothing
        End Sub
#End Region

#Region "Init Control"
        ''' <summary>
        ''' アドミン設定画面のコントロールを初期化します。
        ''' </summary>
        ''' <param name="objControl">対象コントロール</param>
        ''' <param name="objParameterInfo">パラメータ</param>
        ''' <remarks></remarks>
        Shared Sub InitControl(ByVal objControl As Windows.Forms.Control, _
                                ByVal objParameterInfo As CParameterInfo)
            ' All children are set up in one pass; each one receives the panel's own ToolTip1, so
            ' every tooltip on this page comes from one shared component.
            Dim objMfpSmbSetting As MfpSmbSetting = GetControlType(objControl)

            ' On/off style children get only the on and off message texts from the parameter info
            ' and no definition item.
            objMfpSmbSetting.ctlPrintFunctionEnable.InitControl( _
             objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
             objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' Text children get their definition item from GetDefineItem plus an input
            ' restriction; the name, service name and workgroup fields all use the upper-case
            ' letters, digits and hyphen restriction.
            objMfpSmbSetting.ctlNetBiosName.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlNetBiosName), _
                PsaInputText.ControlType.Upper_Alphabet_Number_Hyphen, _
                objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objMfpSmbSetting.ctlPrintServiceName.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlPrintServiceName), _
                PsaInputText.ControlType.Upper_Alphabet_Number_Hyphen, _
                objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objMfpSmbSetting.ctlWorkGroup.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlWorkGroup), _
                PsaInputText.ControlType.Upper_Alphabet_Number_Hyphen, _
                objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objMfpSmbSetting.ctlWinsEnable.InitControl( _
                objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpSmbSetting.ctlWinsAutoObtainSetting.InitControl( _
                objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' The two WINS server address fields use the IpAddress restriction instead of the text
            ' one, and both are set as editable.
            objMfpSmbSetting.ctlPrimaryWinsServerIpAddress.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress), _
                PsaInputText.ControlType.IpAddress, _
               objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objMfpSmbSetting.ctlSecondaryWinsServerIpAddress.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress), _
                PsaInputText.ControlType.IpAddress, _
               objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objMfpSmbSetting.ctlSmbSendingEnable.InitControl( _
                objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpSmbSetting.ctlNtlmUserAuth.InitControl( _
                objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' List-style children get a definition item and an item list built by CAdmin; for this
            ' key that list is the NTLM choices.
            objMfpSmbSetting.ctlNtlmSetting.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlNtlmSetting), _
                CAdmin.GetNtlmSettingItemList(), _
                objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpSmbSetting.ctlDfsSetting.InitControl( _
                objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' Direct hosting uses the Manage on/off message pair instead of the plain on/off
            ' messages used by the other toggles, so its two states show different wording.
            objMfpSmbSetting.ctlDirectHosting.InitControl( _
                objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, _
                objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' The WINS node type list is filled from CAdmin's node type list, in the same way as
            ' the NTLM list above.
            objMfpSmbSetting.ctlWinsNodeTypeSetting.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlWinsNodeTypeSetting), _
                CAdmin.GetWinsNodeTypeItemList(), _
                objMfpSmbSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpSmbSetting = Nothing

        End Sub
#End Region

#End Region

#Region "Private Mehod"
        ''' <summary>
        ''' アドミン設定画面 定義クラスを返します
        ''' </summary>
        ''' <param name="enmType">アドミン設定画面項目</param>
        ''' <returns>アドミン設定画面（SMB設定）定義クラス</returns>
        ''' <remarks></remarks>
        Private Shared Function _
           GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
            ' Every lookup starts from the shared Windows network definition held by
            ' Define.Validater, so all keys resolve against one definition tree.
            Dim objDef As Define.Objects.DeviceInfoDetail.CWindowsNetwork = Define.Validater.DefDeviceInfoDetail_WindowsNetwork
            Select Case enmType
                ' Each case walks the tree down to one leaf item that holds the rules for that
                ' setting.
                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable
                    Return objDef.PrintFunction.Enable
                Case CConst.TypeAdminSetting.ctlNetBiosName
                    Return objDef.Host
                Case CConst.TypeAdminSetting.ctlPrintServiceName
                    ' The print service name rule lives on the printer element of the printer
                    ' list, one level below the list itself.
                    Return objDef.PrintFunction.SmbPrinterList.SmbPrinter.Name
                Case CConst.TypeAdminSetting.ctlWorkGroup
                    Return objDef.WorkGroup
                Case CConst.TypeAdminSetting.ctlWinsEnable
                    Return objDef.Wins.Enable
                Case CConst.TypeAdminSetting.ctlWinsAutoObtainSetting
                    Return objDef.Wins.AutoObtainSetting
                Case CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress
                    ' The primary and secondary WINS address keys return the same server IpAddress
                    ' item, so both fields are set up with identical rules.
                    Return objDef.Wins.ServerList.Server.IpAddress
                Case CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress
                    Return objDef.Wins.ServerList.Server.IpAddress
                Case CConst.TypeAdminSetting.ctlSmbSendingEnable
                    Return objDef.ScanFunction.Enable
                Case CConst.TypeAdminSetting.ctlNtlmUserAuth
                    Return objDef.ScanFunction.NtlmUserAuthentication
                Case CConst.TypeAdminSetting.ctlNtlmSetting
                    Return objDef.ScanFunction.NtlmSetting
                Case CConst.TypeAdminSetting.ctlDfsSetting
                    Return objDef.ScanFunction.DfsSetting
                Case CConst.TypeAdminSetting.ctlDirectHosting
                    Return objDef.DirectHosting
                Case CConst.TypeAdminSetting.ctlWinsNodeTypeSetting
                    Return objDef.Wins.NodeType
            End Select
            ' A key with no case reaches here and the function returns Nothing; a caller that
            ' passes that result on receives Nothing as the definition item.
            objDef = Nothing
            Return Nothing
        End Function
#End Region

    End Class
#End Region
End Namespace
