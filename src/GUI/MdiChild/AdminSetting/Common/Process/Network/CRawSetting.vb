' Connects six RAW port items of an MfpRawSetting panel to the admin-setting screen through Shared
' methods keyed by CConst.TypeAdminSetting. Each item pairs an enable state with a port number in
' one child control. Every public method casts the given Control to the panel, and GetDefaultData
' does too, because the port defaults are turned into a string by the child's own CreateValueList.
' InitControl gives all six children one shared port-number definition, and GUIToObject leaves
' writing back to the panel. Types outside the six ports give an empty string, Nothing or no
' change.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.CParameterInfo
Imports DataClass = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.ToolTipValidation
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Properties

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
	''' <summary>
	''' No fields and only Shared members, so each call works only on the panel passed in.
	''' </summary>
	Public Class CRawSetting

        ''' <summary>
        ''' Controlをキャストで変換
        ''' </summary>
        ''' <param name="objControl">指定コントロール</param>
        ''' <returns>変換Control</returns>
        ''' <remarks></remarks>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As MfpRawSetting
            ' CType raises InvalidCastException when the control is not an MfpRawSetting. Nothing
            ' passes through unchanged and fails at the first member access in the caller.
            Return CType(objControl, MfpRawSetting)
        End Function

        ''' <summary>
        ''' Control上の現在の表示値を取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">取得値タイプ</param>
        ''' <returns>現在表示値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim ReturnValue As String = ""
            ' Each port item is read with its child's GetValue, and GetDisplayValue reads the same
            ' child with GetText. A type outside ctlRawPort1 to ctlRawPort6 keeps the empty
            ' string, which looks the same as an empty field.
            Dim obj As MfpRawSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlRawPort1
                    ReturnValue = obj.ctlRawPort1.GetValue()
                Case CConst.TypeAdminSetting.ctlRawPort2
                    ReturnValue = obj.ctlRawPort2.GetValue()
                Case CConst.TypeAdminSetting.ctlRawPort3
                    ReturnValue = obj.ctlRawPort3.GetValue()
                Case CConst.TypeAdminSetting.ctlRawPort4
                    ReturnValue = obj.ctlRawPort4.GetValue()
                Case CConst.TypeAdminSetting.ctlRawPort5
                    ReturnValue = obj.ctlRawPort5.GetValue()
                Case CConst.TypeAdminSetting.ctlRawPort6
                    ReturnValue = obj.ctlRawPort6.GetValue()
            End Select

            obj = Nothing
            Return ReturnValue
        End Function

        ''' <summary>
        ''' Control上の現在の表示値を取得
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">取得値タイプ</param>
        ''' <returns>現在表示値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim ReturnValue As String = ""
            Dim obj As MfpRawSetting = GetControlType(objControl)

            ' Same port mapping as GetDisplayData, but each child is read through GetText.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlRawPort1
                    ReturnValue = obj.ctlRawPort1.GetText()
                Case CConst.TypeAdminSetting.ctlRawPort2
                    ReturnValue = obj.ctlRawPort2.GetText()
                Case CConst.TypeAdminSetting.ctlRawPort3
                    ReturnValue = obj.ctlRawPort3.GetText()
                Case CConst.TypeAdminSetting.ctlRawPort4
                    ReturnValue = obj.ctlRawPort4.GetText()
                Case CConst.TypeAdminSetting.ctlRawPort5
                    ReturnValue = obj.ctlRawPort5.GetText()
                Case CConst.TypeAdminSetting.ctlRawPort6
                    ReturnValue = obj.ctlRawPort6.GetText()
            End Select

            obj = Nothing
            Return ReturnValue
        End Function

        ''' <summary>
        ''' Control上の項目コントロールを取得
        ''' </summary>
        ''' <param name="enmType">ColHeaderType</param>
        ''' <returns>Control</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
            ' The matching port child is returned as a plain Control, so callers cast it back to
            ' use the check-and-text members.
            Dim ReturnControl As MfpRawSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlRawPort1
                    Return ReturnControl.ctlRawPort1
                Case CConst.TypeAdminSetting.ctlRawPort2
                    Return ReturnControl.ctlRawPort2
                Case CConst.TypeAdminSetting.ctlRawPort3
                    Return ReturnControl.ctlRawPort3
                Case CConst.TypeAdminSetting.ctlRawPort4
                    Return ReturnControl.ctlRawPort4
                Case CConst.TypeAdminSetting.ctlRawPort5
                    Return ReturnControl.ctlRawPort5
                Case CConst.TypeAdminSetting.ctlRawPort6
                    Return ReturnControl.ctlRawPort6
                ' Types that are not RAW ports return Nothing; callers must check for it.
                Case Else
                    ReturnControl = Nothing
                    Return Nothing
            End Select

        End Function

        ''' <summary>
        ''' デフォルトデータを取得
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">CDeviceAdminSetting</param>
        ''' <param name="enmType">取得タイプ</param>
        ''' <returns>デフォルトデータ</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Windows.Forms.Control) As String
            Dim ReturnValue As String = ""
            ' This CRawPort is the data object from DataObjectV511s, taken from the original
            ' settings' NetworkSetting. The name is fully qualified because a different CRawPort
            ' definition class is also imported in this file.
            Dim obj As DataObjectV511s.Device.AdminSetting.Network.CRawPort = objOriginalDeviceAdminSetting.NetworkSetting.RawPort

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlRawPort1
                    ' Example for ctlRawPort3: the item with the string key "3" is looked up
                    ' twice, once for IsEnable and once for PortNo. Both values are then passed to
                    ' ctlRawPort3.CreateValueList, so the default string is built by the same
                    ' control that shows that port rather than being formatted here. Ports 1 to 6
                    ' map to keys "1" to "6" in the same way.
                    ReturnValue = GetControlType(objControl).ctlRawPort1.CreateValueList(obj.GetItemByIndex("1").IsEnable, obj.GetItemByIndex("1").PortNo)
                Case CConst.TypeAdminSetting.ctlRawPort2
                    ReturnValue = GetControlType(objControl).ctlRawPort2.CreateValueList(obj.GetItemByIndex("2").IsEnable, obj.GetItemByIndex("2").PortNo)
                Case CConst.TypeAdminSetting.ctlRawPort3
                    ReturnValue = GetControlType(objControl).ctlRawPort3.CreateValueList(obj.GetItemByIndex("3").IsEnable, obj.GetItemByIndex("3").PortNo)
                Case CConst.TypeAdminSetting.ctlRawPort4
                    ReturnValue = GetControlType(objControl).ctlRawPort4.CreateValueList(obj.GetItemByIndex("4").IsEnable, obj.GetItemByIndex("4").PortNo)
                Case CConst.TypeAdminSetting.ctlRawPort5
                    ReturnValue = GetControlType(objControl).ctlRawPort5.CreateValueList(obj.GetItemByIndex("5").IsEnable, obj.GetItemByIndex("5").PortNo)
                Case CConst.TypeAdminSetting.ctlRawPort6
                    ReturnValue = GetControlType(objControl).ctlRawPort6.CreateValueList(obj.GetItemByIndex("6").IsEnable, obj.GetItemByIndex("6").PortNo)
            End Select

            ' Dropping the local reference leaves the settings object itself untouched.
            obj = Nothing
            Return ReturnValue
        End Function

        ''' <summary>
        ''' visible true
        ''' </summary>
        ''' <param name="objControl">Control</param>
        ''' <param name="enmType">displaycategory</param>
        ''' <remarks>MultiMDIChildMng/CPrinterbind.vb</remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim ObjPanel As MfpRawSetting = GetControlType(objControl)

            ' Only the requested port child is set visible; the other ports keep whatever
            ' visibility they had, and no port is hidden here.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlRawPort1
                    ObjPanel.ctlRawPort1.Visible = True
                Case CConst.TypeAdminSetting.ctlRawPort2
                    ObjPanel.ctlRawPort2.Visible = True
                Case CConst.TypeAdminSetting.ctlRawPort3
                    ObjPanel.ctlRawPort3.Visible = True
                Case CConst.TypeAdminSetting.ctlRawPort4
                    ObjPanel.ctlRawPort4.Visible = True
                Case CConst.TypeAdminSetting.ctlRawPort5
                    ObjPanel.ctlRawPort5.Visible = True
                Case CConst.TypeAdminSetting.ctlRawPort6
                    ObjPanel.ctlRawPort6.Visible = True
            End Select

            ObjPanel = Nothing
        End Sub

        ''' <summary>GUI値をCDeviceAdminSettingに設定</summary>
		''' <param name="objControl">Control</param>
		''' <param name="objDeviceAdminSetting">CDeviceAdminSetting</param>
		''' <remarks></remarks>
		Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            ' Writing the six ports back into the settings object is done entirely by the panel's
            ' own GUIToObject; this method only casts and forwards.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' Controlを項目に合わせて初期化
        ''' </summary>
        ''' <param name="objControl">Control</param>
        ''' <param name="objParameterInfo"></param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control, _
                                      ByVal objParameterInfo As CParameterInfo)

            ' All six ports get the same arguments: the shared port-number definition from
            ' GetDefineItem, the EasyClearNumber input type and the panel's ToolTip1. They also
            ' get OnMessage and OffMessage from the parameter info (unlike the Manage texts used
            ' for the print-service enable check), an empty string, DoControlEnable.No, editable
            ' and shown on spread. A change to one port's setup therefore has to be repeated for
            ' the other five to keep them alike.
            Dim objPanel As MfpRawSetting = GetControlType(objControl)

            '**********************************************************************
            'ＲＡＷ　ポート1	    UCtlAdminCheckText
            'ＲＡＷ　ポート2	    UCtlAdminCheckText
            'ＲＡＷ　ポート3	    UCtlAdminCheckText
            'ＲＡＷ　ポート4	    UCtlAdminCheckText
            'ＲＡＷ　ポート5	    UCtlAdminCheckText
            'ＲＡＷ　ポート6	    UCtlAdminCheckText
            '**********************************************************************

            'ＲＡＷ　ポート1
            objPanel.ctlRawPort1.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRawPort1), PsaInputText.ControlType.EasyClearNumber, _
                                        objPanel.ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, "", CConst.DoControlEnable.No, _
                                        CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            'ＲＡＷ　ポート2
            objPanel.ctlRawPort2.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRawPort2), PsaInputText.ControlType.EasyClearNumber, _
                                        objPanel.ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, "", CConst.DoControlEnable.No, _
                                        CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            'ＲＡＷ　ポート3
            objPanel.ctlRawPort3.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRawPort3), PsaInputText.ControlType.EasyClearNumber, _
                                        objPanel.ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, "", CConst.DoControlEnable.No, _
                                        CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            'ＲＡＷ　ポート4
            objPanel.ctlRawPort4.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRawPort4), PsaInputText.ControlType.EasyClearNumber, _
                                        objPanel.ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, "", CConst.DoControlEnable.No, _
                                        CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            'ＲＡＷ　ポート5
            objPanel.ctlRawPort5.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRawPort5), PsaInputText.ControlType.EasyClearNumber, _
                                        objPanel.ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, "", CConst.DoControlEnable.No, _
                                        CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            'ＲＡＷ　ポート6
            objPanel.ctlRawPort6.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRawPort6), PsaInputText.ControlType.EasyClearNumber, _
                                        objPanel.ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, "", CConst.DoControlEnable.No, _
                                        CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            ' Only the local handle is cleared; the panel stays initialised.
            objPanel = Nothing
        End Sub

        ''' <summary>
        ''' DefineItemを取得
        ''' PsaInputTextコントロール初期化に使う
        ''' </summary>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As DataClass.CDefineItem
            ' DefDeviceInfoDetail_RawPort is the definition-side CRawPort, as opposed to the
            ' device data CRawPort used in GetDefaultData.
            Dim objRawPort As Define.Objects.DeviceInfoDetail.CRawPort = DefDeviceInfoDetail_RawPort
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlRawPort1
                    ' Every port case returns the same PortInfoList.PortInfo.PortNo definition, so
                    ' all six ports share one set of port-number input rules, and a change to that
                    ' definition affects each of them.
                    Return objRawPort.PortInfoList.PortInfo.PortNo
                Case CConst.TypeAdminSetting.ctlRawPort2
                    Return objRawPort.PortInfoList.PortInfo.PortNo
                Case CConst.TypeAdminSetting.ctlRawPort3
                    Return objRawPort.PortInfoList.PortInfo.PortNo
                Case CConst.TypeAdminSetting.ctlRawPort4
                    Return objRawPort.PortInfoList.PortInfo.PortNo
                Case CConst.TypeAdminSetting.ctlRawPort5
                    Return objRawPort.PortInfoList.PortInfo.PortNo
                Case CConst.TypeAdminSetting.ctlRawPort6
                    Return objRawPort.PortInfoList.PortInfo.PortNo
                ' Non-port types return Nothing after clearing the local reference.
                Case Else
                    objRawPort = Nothing
                    Return Nothing
            End Select
        End Function

    End Class

End Namespace
