Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    '''<summary>
    ''' NetWare設定部品へのインターフェースクラス
    '''</summary>
    Public Class CNetwereSetting

#Region "プライベートメソッド"

        '''<summary>
        '''引数の型変換メソッド
        '''</summary>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpNetwereSetting
            ' Casts the generic control to the NetWare panel type. A control of another type
            ' throws InvalidCastException. A Nothing argument is returned as Nothing and fails at
            ' the first member access in the caller.
            Return DirectCast(objControl, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpNetwereSetting)
        End Function

#End Region

#Region "パブリックメソッド"

        '''<summary>
        '''表示データの取得
        '''</summary>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, _
                                              ByVal enmType As CConst.TypeAdminSetting) As String
            ' Empty by default, so an item type that belongs to another panel matches no case
            ' below and returns "".
            Dim strDisplayData As String = ""
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpNetwereSetting = GetControlType(objControl)
            ' All thirteen NetWare items map one to one to the child control of the same name, and
            ' each reads that control's GetValue. For example, ctlPServerMode returns
            ' ctlPServerMode.GetValue.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPXSettingEnable
                    strDisplayData = CtlMfp.ctlIPXSettingEnable.GetValue
                Case CConst.TypeAdminSetting.ctlNetworkSettingFrameType
                    strDisplayData = CtlMfp.ctlNetworkSettingFrameType.GetValue
                Case CConst.TypeAdminSetting.ctlUserAuthenticationSetting
                    strDisplayData = CtlMfp.ctlUserAuthenticationSetting.GetValue
                Case CConst.TypeAdminSetting.ctlNetWarePrintMode
                    strDisplayData = CtlMfp.ctlNetWarePrintMode.GetValue
                Case CConst.TypeAdminSetting.ctlPServerServerName
                    strDisplayData = CtlMfp.ctlPServerServerName.GetValue
                Case CConst.TypeAdminSetting.ctlPServerPassword
                    ' The password item is set up as a Password input in InitControl, but it is
                    ' read through the same GetValue call as every other item.
                    strDisplayData = CtlMfp.ctlPServerPassword.GetValue
                Case CConst.TypeAdminSetting.ctlPServerQueueScanRate
                    strDisplayData = CtlMfp.ctlPServerQueueScanRate.GetValue
                Case CConst.TypeAdminSetting.ctlPServerMode
                    strDisplayData = CtlMfp.ctlPServerMode.GetValue
                Case CConst.TypeAdminSetting.ctlPServerFileServer
                    strDisplayData = CtlMfp.ctlPServerFileServer.GetValue
                Case CConst.TypeAdminSetting.ctlPServerNdsContext
                    strDisplayData = CtlMfp.ctlPServerNdsContext.GetValue
                Case CConst.TypeAdminSetting.ctlPServerNdsTree
                    strDisplayData = CtlMfp.ctlPServerNdsTree.GetValue
                Case CConst.TypeAdminSetting.ctlNPrinterPrinterName
                    strDisplayData = CtlMfp.ctlNPrinterPrinterName.GetValue
                Case CConst.TypeAdminSetting.ctlNPrinterPrinterNo
                    strDisplayData = CtlMfp.ctlNPrinterPrinterNo.GetValue
            End Select
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''表示データの取得
        '''</summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, _
                                               ByVal enmType As CConst.TypeAdminSetting) As String
            ' Uses the same thirteen cases as GetDisplayData but reads GetText. For
            ' ctlPServerMode, for example, this returns ctlPServerMode.GetText while
            ' GetDisplayData returns ctlPServerMode.GetValue, so the two results can differ for
            ' one control.
            Dim strDisplayData As String = ""
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpNetwereSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPXSettingEnable
                    strDisplayData = CtlMfp.ctlIPXSettingEnable.GetText
                Case CConst.TypeAdminSetting.ctlNetworkSettingFrameType
                    strDisplayData = CtlMfp.ctlNetworkSettingFrameType.GetText
                Case CConst.TypeAdminSetting.ctlUserAuthenticationSetting
                    strDisplayData = CtlMfp.ctlUserAuthenticationSetting.GetText
                Case CConst.TypeAdminSetting.ctlNetWarePrintMode
                    strDisplayData = CtlMfp.ctlNetWarePrintMode.GetText
                Case CConst.TypeAdminSetting.ctlPServerServerName
                    strDisplayData = CtlMfp.ctlPServerServerName.GetText
                Case CConst.TypeAdminSetting.ctlPServerPassword
                    ' For the password item, whatever GetText yields on the Password input is what
                    ' the caller receives.
                    strDisplayData = CtlMfp.ctlPServerPassword.GetText
                Case CConst.TypeAdminSetting.ctlPServerQueueScanRate
                    strDisplayData = CtlMfp.ctlPServerQueueScanRate.GetText
                Case CConst.TypeAdminSetting.ctlPServerMode
                    strDisplayData = CtlMfp.ctlPServerMode.GetText
                Case CConst.TypeAdminSetting.ctlPServerFileServer
                    strDisplayData = CtlMfp.ctlPServerFileServer.GetText
                Case CConst.TypeAdminSetting.ctlPServerNdsContext
                    strDisplayData = CtlMfp.ctlPServerNdsContext.GetText
                Case CConst.TypeAdminSetting.ctlPServerNdsTree
                    strDisplayData = CtlMfp.ctlPServerNdsTree.GetText
                Case CConst.TypeAdminSetting.ctlNPrinterPrinterName
                    strDisplayData = CtlMfp.ctlNPrinterPrinterName.GetText
                Case CConst.TypeAdminSetting.ctlNPrinterPrinterNo
                    strDisplayData = CtlMfp.ctlNPrinterPrinterNo.GetText
            End Select
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''部品取得
        '''</summary>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
            ' Returns the child control itself, not its value. Every enmType outside the thirteen
            ' cases falls through to Nothing, so callers must allow for a Nothing result.
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpNetwereSetting = GetControlType(objControl)
            ' This case list matches GetDisplayData, GetDisplayValue and VisibleTargetPanel item
            ' for item. A new NetWare item has to be added to each of them, and to InitControl and
            ' GetDefineItem where it needs a definition.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPXSettingEnable
                    Return CtlMfp.ctlIPXSettingEnable
                Case CConst.TypeAdminSetting.ctlNetworkSettingFrameType
                    Return CtlMfp.ctlNetworkSettingFrameType
                Case CConst.TypeAdminSetting.ctlUserAuthenticationSetting
                    Return CtlMfp.ctlUserAuthenticationSetting
                Case CConst.TypeAdminSetting.ctlNetWarePrintMode
                    Return CtlMfp.ctlNetWarePrintMode
                Case CConst.TypeAdminSetting.ctlPServerServerName
                    Return CtlMfp.ctlPServerServerName
                Case CConst.TypeAdminSetting.ctlPServerPassword
                    Return CtlMfp.ctlPServerPassword
                Case CConst.TypeAdminSetting.ctlPServerQueueScanRate
                    Return CtlMfp.ctlPServerQueueScanRate
                Case CConst.TypeAdminSetting.ctlPServerMode
                    Return CtlMfp.ctlPServerMode
                Case CConst.TypeAdminSetting.ctlPServerFileServer
                    Return CtlMfp.ctlPServerFileServer
                Case CConst.TypeAdminSetting.ctlPServerNdsContext
                    Return CtlMfp.ctlPServerNdsContext
                Case CConst.TypeAdminSetting.ctlPServerNdsTree
                    Return CtlMfp.ctlPServerNdsTree
                Case CConst.TypeAdminSetting.ctlNPrinterPrinterName
                    Return CtlMfp.ctlNPrinterPrinterName
                Case CConst.TypeAdminSetting.ctlNPrinterPrinterNo
                    Return CtlMfp.ctlNPrinterPrinterNo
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
            ' Starts empty, so item types not listed below give "" as their default.
            Dim strDefaultData As String = ""
            ' Defaults come from NetworkSetting.NetWare of the original setting object, not from
            ' the panel. That object and both nested properties must be non-Nothing, or this line
            ' throws NullReferenceException.
            With objOriginalDeviceAdminSetting.NetworkSetting.NetWare
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlIPXSettingEnable
                        ' The two flags, IPX enable and user authentication, are turned into text
                        ' with ToString. The other fields are assigned directly to the String
                        ' result.
                        strDefaultData = .IsEnableIpx.ToString
                    Case CConst.TypeAdminSetting.ctlNetworkSettingFrameType
                        ' Frame type and print mode are copied as stored, with no lookup against
                        ' the list items the matching controls were given.
                        strDefaultData = .FrameType
                    Case CConst.TypeAdminSetting.ctlUserAuthenticationSetting
                        strDefaultData = .IsEnableAuthenticationSystem.ToString
                    Case CConst.TypeAdminSetting.ctlNetWarePrintMode
                        strDefaultData = .PrintMode
                    Case CConst.TypeAdminSetting.ctlPServerServerName
                        ' All seven print-server items read PServerList(0), so only the first
                        ' print-server entry supplies defaults. For example,
                        ' ctlPServerQueueScanRate returns PServerList(0).QueueScanRate.
                        strDefaultData = .PServerList(0).Name
                    Case CConst.TypeAdminSetting.ctlPServerPassword
                        strDefaultData = .PServerList(0).Password
                    Case CConst.TypeAdminSetting.ctlPServerQueueScanRate
                        strDefaultData = .PServerList(0).QueueScanRate
                    Case CConst.TypeAdminSetting.ctlPServerMode
                        strDefaultData = .PServerList(0).Mode
                    Case CConst.TypeAdminSetting.ctlPServerFileServer
                        strDefaultData = .PServerList(0).FileServer
                    Case CConst.TypeAdminSetting.ctlPServerNdsContext
                        strDefaultData = .PServerList(0).Context
                    Case CConst.TypeAdminSetting.ctlPServerNdsTree
                        strDefaultData = .PServerList(0).Tree
                    Case CConst.TypeAdminSetting.ctlNPrinterPrinterName
                        ' The two printer items likewise read only the first entry,
                        ' NPrinterList(0), for its Name and Number.
                        strDefaultData = .NPrinterList(0).Name
                    Case CConst.TypeAdminSetting.ctlNPrinterPrinterNo
                        strDefaultData = .NPrinterList(0).Number
                End Select
            End With
            Return strDefaultData
        End Function

        '''<summary>
        ''' 指定した項目の表示制御を行う
        '''</summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)
            ' Only makes the chosen control visible. It never sets Visible to False, so controls
            ' shown by earlier calls stay shown, and an unmatched type changes nothing.
            Dim objParts As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpNetwereSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPXSettingEnable
                    objParts.ctlIPXSettingEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlNetworkSettingFrameType
                    objParts.ctlNetworkSettingFrameType.Visible = True
                Case CConst.TypeAdminSetting.ctlUserAuthenticationSetting
                    objParts.ctlUserAuthenticationSetting.Visible = True
                Case CConst.TypeAdminSetting.ctlNetWarePrintMode
                    objParts.ctlNetWarePrintMode.Visible = True
                Case CConst.TypeAdminSetting.ctlPServerServerName
                    objParts.ctlPServerServerName.Visible = True
                Case CConst.TypeAdminSetting.ctlPServerPassword
                    objParts.ctlPServerPassword.Visible = True
                Case CConst.TypeAdminSetting.ctlPServerQueueScanRate
                    objParts.ctlPServerQueueScanRate.Visible = True
                Case CConst.TypeAdminSetting.ctlPServerMode
                    objParts.ctlPServerMode.Visible = True
                Case CConst.TypeAdminSetting.ctlPServerFileServer
                    objParts.ctlPServerFileServer.Visible = True
                Case CConst.TypeAdminSetting.ctlPServerNdsContext
                    objParts.ctlPServerNdsContext.Visible = True
                Case CConst.TypeAdminSetting.ctlPServerNdsTree
                    objParts.ctlPServerNdsTree.Visible = True
                Case CConst.TypeAdminSetting.ctlNPrinterPrinterName
                    objParts.ctlNPrinterPrinterName.Visible = True
                Case CConst.TypeAdminSetting.ctlNPrinterPrinterNo
                    objParts.ctlNPrinterPrinterNo.Visible = True
            End Select
            objParts = Nothing
        End Sub

        '''<summary>
        ''' GUIからオブジェクトへの展開
        '''</summary>
        Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
            ' Delegates to the panel's own GUIToObject, which writes the panel's values into the
            ' setting object. The reference is passed on as this method received it.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        '''<summary>
        '''コントロールの初期化処理
        '''</summary>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control, _
                                      ByVal objParameterInfo As CParameterInfo)
            ' Every control gets the panel's shared ToolTip1, objParameterInfo and
            ' DoDispValueOnSpread.Yes. Only the leading arguments differ by kind of control.
            With GetControlType(objControl)
                ' The IPX on/off control takes OnMessage and OffMessage from objParameterInfo and
                ' no definition item. That is why GetDefineItem has no case for
                ' ctlIPXSettingEnable.
                .ctlIPXSettingEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' The frame type list control takes its definition from GetDefineItem and its
                ' choices from Utility.CAdmin. Print mode and print-server mode follow the same
                ' pattern.
                .ctlNetworkSettingFrameType.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNetworkSettingFrameType), Utility.CAdmin.GetNetworkSettingFrameTypeItemList(), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' User authentication is the second on/off control and, like IPX, has no
                ' definition item.
                .ctlUserAuthenticationSetting.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlNetWarePrintMode.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNetWarePrintMode), Utility.CAdmin.GetNetWarePrintModeItemList(), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' Text inputs take a definition item, an input kind and IsReadOnly.No. Server
                ' name, file server, context, tree and printer name all use the Normal kind.
                .ctlPServerServerName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPServerServerName), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' The print-server password uses the Password input kind. Otherwise it is set up
                ' like the Normal text inputs.
                .ctlPServerPassword.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPServerPassword), PsaInputText.ControlType.Password, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' Queue scan rate, and printer number further down, use OnlyNumeric as their input
                ' kind.
                .ctlPServerQueueScanRate.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPServerQueueScanRate), PsaInputText.ControlType.OnlyNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlPServerMode.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPServerMode), Utility.CAdmin.GetPServerModeItemList(), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlPServerFileServer.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPServerFileServer), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlPServerNdsContext.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPServerNdsContext), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlPServerNdsTree.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPServerNdsTree), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlNPrinterPrinterName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNPrinterPrinterName), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlNPrinterPrinterNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNPrinterPrinterNo), PsaInputText.ControlType.OnlyNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            End With
        End Sub

        '''<summary>
        '''定義情報を取得する
        '''</summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' Looks items up in the NetWare definition table. Print-server items resolve under
            ' PServerList.PServer and printer items under NPrinterList.NPrinter, a single
            ' definition each.
            Dim objDefine = Define.Validater.DefDeviceInfoDetail_NetWare
            ' Eleven items have a definition here. The two on/off items and any other type fall
            ' through to Nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlNetworkSettingFrameType
                    Return objDefine.FrameType
                Case CConst.TypeAdminSetting.ctlNetWarePrintMode
                    Return objDefine.PrintMode
                Case CConst.TypeAdminSetting.ctlPServerServerName
                    ' Each print-server field has its own definition under the one PServer entry.
                    ' For example, ctlPServerNdsTree resolves to PServerList.PServer.Tree.
                    Return objDefine.PServerList.PServer.Name
                Case CConst.TypeAdminSetting.ctlPServerPassword
                    Return objDefine.PServerList.PServer.Password
                Case CConst.TypeAdminSetting.ctlPServerQueueScanRate
                    Return objDefine.PServerList.PServer.QueueScanRate
                Case CConst.TypeAdminSetting.ctlPServerMode
                    Return objDefine.PServerList.PServer.Mode
                Case CConst.TypeAdminSetting.ctlPServerFileServer
                    Return objDefine.PServerList.PServer.FileServer
                Case CConst.TypeAdminSetting.ctlPServerNdsContext
                    Return objDefine.PServerList.PServer.Context
                Case CConst.TypeAdminSetting.ctlPServerNdsTree
                    Return objDefine.PServerList.PServer.Tree
                Case CConst.TypeAdminSetting.ctlNPrinterPrinterName
                    Return objDefine.NPrinterList.NPrinter.Name
                Case CConst.TypeAdminSetting.ctlNPrinterPrinterNo
                    Return objDefine.NPrinterList.NPrinter.Number
            End Select
            Return Nothing
        End Function

#End Region

    End Class
End Namespace
