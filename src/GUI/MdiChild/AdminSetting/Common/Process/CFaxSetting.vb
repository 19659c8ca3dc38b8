' Adapts the fax settings panel (MfpFaxSetting) to a common admin-setting interface. Each Shared
' method takes the panel as a plain Control, casts it, and dispatches on a CConst.TypeAdminSetting
' value to one of fourteen child editors, from ctlFaxID through ctlSoundVolume. InitControl has to
' run first so that each child gets its definition item, choice list, shared tooltip and parameter
' info, all supplied through GetDefineItem. Afterwards, GetDisplayData and GetDisplayValue read a
' child's current value or text, and GetDefaultData reads the matching value from the original
' device settings. GUIToObject writes the whole panel back into a settings object. Adding a child
' editor means adding a case to every Select in this class, because each method lists the same
' fourteen types.
Namespace GUI.MdiChild.AdminSetting.Common.Process
    ''' <summary>
    ''' Holds no instance state: apart from the empty constructor, every member is Shared, and the
    ''' only fields are the private string constants used by GetDefineItem.
    ''' </summary>
    Public Class CFaxSetting

#Region "Constant Defines"

        ''' <summary>
        ''' Upper limits for the redial count, chosen by fax market area in GetDefineItem. They are
        ''' strings because they are assigned to the definition item's Max, which takes the same
        ''' string form.
        ''' </summary>
        Private Const DEF_NUMBEROFREDIAL_7 As String = "7"

        Private Const DEF_NUMBEROFREDIAL_2 As String = "2"

        Private Const DEF_NUMBEROFREDIAL_1 As String = "1"

        ''' <summary>
        ''' Upper limits for the receive count, chosen by fax market area in GetDefineItem, in the
        ''' same string form as the redial limits.
        ''' </summary>
        Private Const DEF_NUMBEROFRECIVE_15 As String = "15"

        Private Const DEF_NUMBEROFRECIVE_3 As String = "3"

        Private Const DEF_NUMBEROFRECIVE_2 As String = "2"

#End Region ' Constant Defines

#Region "Constructor"

        ''' <summary>
        ''' Nothing needs building here, because all work is done by the Shared methods on the panel
        ''' passed to them.
        ''' </summary>
        Public Sub New()
        End Sub

#End Region ' Constructor

#Region "Private Methods"

        ''' <summary>
        ''' Every public method except GetDefaultData goes through this cast. A Control that is not
        ''' an MfpFaxSetting (or derived from it) raises InvalidCastException. A Nothing argument
        ''' comes back as Nothing and then fails at the first child access.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpFaxSetting
            Return CType(objControl, MfpFaxSetting)
        End Function

#End Region ' Private Methods

#Region "Public Methods"

        ''' <summary>
        ''' Returns the selected child's GetValue() result. For example, ctlNumberOfRedial returns
        ''' ctlNumberOfRedial.GetValue(). Any type outside the fourteen handled here falls to Case
        ''' Else and yields "", not an exception, so an unsupported type cannot be told apart from
        ''' an empty value.
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strReturn As String = ""
            Dim ctrl As MfpFaxSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    strReturn = ctrl.ctlFaxID.GetValue()
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    strReturn = ctrl.ctlFaxIdName.GetValue()
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    strReturn = ctrl.ctlTtiInfo.GetValue()
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    strReturn = ctrl.ctlRtiInfo.GetValue()
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    strReturn = ctrl.ctlPrintReceiversName.GetValue()
                Case CConst.TypeAdminSetting.ctlDialType
                    strReturn = ctrl.ctlDialType.GetValue()
                Case CConst.TypeAdminSetting.ctlReceiveType
                    strReturn = ctrl.ctlReceiveType.GetValue()
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    strReturn = ctrl.ctlNumberOfReceive.GetValue()
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    strReturn = ctrl.ctlNumberOfRedial.GetValue()
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    strReturn = ctrl.ctlIntervalOfRedial.GetValue()
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    strReturn = ctrl.ctlAutoCircuitChange.GetValue()
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    strReturn = ctrl.ctlAnsweringDevice.GetValue()
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    strReturn = ctrl.ctlSoundEnable.GetValue()
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    strReturn = ctrl.ctlSoundVolume.GetValue()
                Case Else
                    Exit Select
            End Select
            ctrl = Nothing
            Return strReturn
        End Function

        ''' <summary>
        ''' Mirrors GetDisplayData case for case but calls GetText() instead of GetValue(). Both
        ''' methods must list the same types so that every setting has both forms available. An
        ''' unhandled type again returns "".
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strReturn As String = ""
            Dim ctrl As MfpFaxSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    strReturn = ctrl.ctlFaxID.GetText()
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    strReturn = ctrl.ctlFaxIdName.GetText()
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    strReturn = ctrl.ctlTtiInfo.GetText()
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    strReturn = ctrl.ctlRtiInfo.GetText()
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    strReturn = ctrl.ctlPrintReceiversName.GetText()
                Case CConst.TypeAdminSetting.ctlDialType
                    strReturn = ctrl.ctlDialType.GetText()
                Case CConst.TypeAdminSetting.ctlReceiveType
                    strReturn = ctrl.ctlReceiveType.GetText()
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    strReturn = ctrl.ctlNumberOfReceive.GetText()
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    strReturn = ctrl.ctlNumberOfRedial.GetText()
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    strReturn = ctrl.ctlIntervalOfRedial.GetText()
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    strReturn = ctrl.ctlAutoCircuitChange.GetText()
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    strReturn = ctrl.ctlAnsweringDevice.GetText()
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    strReturn = ctrl.ctlSoundEnable.GetText()
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    strReturn = ctrl.ctlSoundVolume.GetText()
                Case Else
                    Exit Select
            End Select
            ctrl = Nothing
            Return strReturn
        End Function

        ''' <summary>
        ''' Hands back the child editor itself so callers can work on it directly. An unhandled type
        ''' returns Nothing, so callers have to check the result before using it.
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            Dim ctrl As MfpFaxSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    Return ctrl.ctlFaxID
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    Return ctrl.ctlFaxIdName
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    Return ctrl.ctlTtiInfo
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    Return ctrl.ctlRtiInfo
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    Return ctrl.ctlPrintReceiversName
                Case CConst.TypeAdminSetting.ctlDialType
                    Return ctrl.ctlDialType
                Case CConst.TypeAdminSetting.ctlReceiveType
                    Return ctrl.ctlReceiveType
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    Return ctrl.ctlNumberOfReceive
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    Return ctrl.ctlNumberOfRedial
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    Return ctrl.ctlIntervalOfRedial
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    Return ctrl.ctlAutoCircuitChange
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    Return ctrl.ctlAnsweringDevice
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    Return ctrl.ctlSoundEnable
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    Return ctrl.ctlSoundVolume
                Case Else
                    Return Nothing
            End Select
        End Function

        ''' <summary>
        ''' The With expression is evaluated before the Select, so
        ''' objOriginalDeviceAdminSetting.PermanentSetting.Fax must be reachable for any enmType,
        ''' including types that end in Case Else and return "". Most cases ignore objControl.
        ''' </summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
            Dim strReturn As String = ""
            With objOriginalDeviceAdminSetting.PermanentSetting.Fax
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlFaxID
                        strReturn = .FaxID.ID
                    Case CConst.TypeAdminSetting.ctlFaxIdName
                        ' The FaxIdName default is taken from the child's GetOriginalValue rather
                        ' than from the settings object, so for this type objControl must be the
                        ' fax panel.
                        strReturn = GetControlType(objControl).ctlFaxIdName.GetOriginalValue()
                    Case CConst.TypeAdminSetting.ctlTtiInfo
                        strReturn = .Information.Tti
                    Case CConst.TypeAdminSetting.ctlRtiInfo
                        strReturn = .Information.Rti
                    Case CConst.TypeAdminSetting.ctlPrintReceiversName
                        strReturn = .Information.IsPrintReceiversName
                    Case CConst.TypeAdminSetting.ctlDialType
                        strReturn = .CircuitParameter.DialType
                    Case CConst.TypeAdminSetting.ctlReceiveType
                        strReturn = .CircuitParameter.ReceiveType
                    Case CConst.TypeAdminSetting.ctlNumberOfReceive
                        strReturn = .CircuitParameter.NumberOfReceive
                    Case CConst.TypeAdminSetting.ctlNumberOfRedial
                        strReturn = .CircuitParameter.NumberOfReDial
                    Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                        strReturn = .CircuitParameter.IntervalOfReDial
                    Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                        ' Three settings (auto circuit change, outer telephone sound and call
                        ' time) are merged into one string by the child's CreateValueList. The
                        ' default therefore comes out as a single string built by the same control
                        ' from these three values.
                        With .CircuitParameter
                            strReturn = GetControlType(objControl).ctlAutoCircuitChange.CreateValueList(.IsAutoCircuitChange, _
                                                                                                        .OuterTelephone.IsSound, _
                                                                                                        .OuterTelephone.CallTime)
                        End With
                    Case CConst.TypeAdminSetting.ctlAnsweringDevice
                        ' The answering-device and monitor-sound enable defaults are converted
                        ' with an explicit ToString. The other cases assign the property straight
                        ' to strReturn.
                        strReturn = .CircuitParameter.IsAnsweringDevice.ToString
                    Case CConst.TypeAdminSetting.ctlSoundEnable
                        strReturn = .CircuitParameter.CircuitMonitorSound.IsEnable.ToString
                    Case CConst.TypeAdminSetting.ctlSoundVolume
                        strReturn = .CircuitParameter.CircuitMonitorSound.Volume
                    Case Else
                        Exit Select
                End Select
            End With
            Return strReturn
        End Function

        ''' <summary>
        ''' Only ever sets Visible to True on the one selected child. No child is hidden here, so
        ''' children made visible by earlier calls stay visible. An unhandled type changes nothing.
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim ctrl As MfpFaxSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    ctrl.ctlFaxID.Visible = True
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    ctrl.ctlFaxIdName.Visible = True
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    ctrl.ctlTtiInfo.Visible = True
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    ctrl.ctlRtiInfo.Visible = True
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    ctrl.ctlPrintReceiversName.Visible = True
                Case CConst.TypeAdminSetting.ctlDialType
                    ctrl.ctlDialType.Visible = True
                Case CConst.TypeAdminSetting.ctlReceiveType
                    ctrl.ctlReceiveType.Visible = True
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    ctrl.ctlNumberOfReceive.Visible = True
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    ctrl.ctlNumberOfRedial.Visible = True
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    ctrl.ctlIntervalOfRedial.Visible = True
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    ctrl.ctlAutoCircuitChange.Visible = True
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    ctrl.ctlAnsweringDevice.Visible = True
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    ctrl.ctlSoundEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    ctrl.ctlSoundVolume.Visible = True
                Case Else
                    Exit Select
            End Select
            ctrl = Nothing
        End Sub

        ''' <summary>
        ''' Ignores any setting type and lets the panel write all of its values at once. The
        ''' settings object is passed ByRef straight through, so the panel's GUIToObject can replace
        ''' the caller's reference.
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' Each child receives the same objParameterInfo, the panel's shared ToolTip1 and
        ''' DoDispValueOnSpread.Yes. The children differ in how they are set up: numeric and hex
        ''' inputs get a definition item and an input type, list choices get a definition item and a
        ''' device-dependent item list, and on/off switches get the on and off messages.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DataObjectV511s.CDevice)
            Dim ctrl As MfpFaxSetting = GetControlType(objControl)
            With ctrl
                ' The fax ID is entered as hexadecimal digits (CtlHexaNumber), while the other
                ' text inputs below use CtlNumber.
                .ctlFaxID.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlFaxID), UserComponent.PsaInputText.ControlType.CtlHexaNumber, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                ' No definition item is passed here, even though GetDefineItem has a case for
                ' ctlFaxIdName; this child takes only the tooltip, parameter info and display
                ' flag.
                .ctlFaxIdName.InitControl(.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlTtiInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlTtiInfo), Utility.CAdmin.GetTtiInfoItemList(objDevice), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlRtiInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRtiInfo), Utility.CAdmin.GetRtiInfoItemList(objDevice), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' An on/off switch: its two captions come from objParameterInfo rather than from a
                ' definition item. The answering-device and sound-enable switches below follow the
                ' same pattern.
                .ctlPrintReceiversName.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlDialType.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDialType), Utility.CAdmin.GetDialTypeItemList(objDevice), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' The receive-type choices are built without objDevice, unlike the TTI, RTI and
                ' dial-type lists, so they do not vary by device.
                .ctlReceiveType.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReceiveType), Utility.CAdmin.GetReceiveTypeItemList(), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' This call and the next are the only ones that pass objDevice to GetDefineItem.
                ' That is what makes the receive and redial Max depend on the device's fax market
                ' area before the input is initialised.
                .ctlNumberOfReceive.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNumberOfReceive, objDevice), UserComponent.PsaInputText.ControlType.CtlNumber, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlNumberOfRedial.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNumberOfRedial, objDevice), UserComponent.PsaInputText.ControlType.CtlNumber, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlIntervalOfRedial.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIntervalOfRedial), UserComponent.PsaInputText.ControlType.CtlNumber, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlAutoCircuitChange.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAutoCircuitChange), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlAnsweringDevice.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlSoundEnable.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlSoundVolume.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSoundVolume), UserComponent.PsaInputText.ControlType.CtlNumber, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            End With
            ctrl = Nothing
        End Sub

        ''' <summary>
        ''' Looks up the definition item for one setting in
        ''' Define.Validater.DefDevicePermanentSetting_Fax. objDevice only matters for
        ''' ctlNumberOfReceive and ctlNumberOfRedial, where it rewrites Max on the item before
        ''' returning it; every other case returns the item untouched. An unhandled type returns
        ''' Nothing.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, Optional ByVal objDevice As DataObjectV511s.CDevice = Nothing) As Define.Objects.Defines.Parameter.CDefineItem
            Dim defAdmin As Define.Objects.DevicePermanentSetting.CFax = Define.Validater.DefDevicePermanentSetting_Fax
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    Return defAdmin.FaxID.ID
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    Return defAdmin.FaxSender.FaxSenderInfoList.FaxSenderInfo.Name
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    Return defAdmin.Information.Tti
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    Return defAdmin.Information.Rti
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    Return defAdmin.Information.PrintReceiversName
                Case CConst.TypeAdminSetting.ctlDialType
                    Return defAdmin.CircuitParameter.DialType
                Case CConst.TypeAdminSetting.ctlReceiveType
                    Return defAdmin.CircuitParameter.ReceiveType
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    ' Max is written for every region, and regions other than Taiwan and ChinaPRC get
                    ' "15". When objDevice is Nothing, the item keeps whatever Max it already holds. Example:
                    ' a Taiwan device gets a receive count Max of "3", and a ChinaPRC device gets
                    ' "2".
                    If objDevice IsNot Nothing Then
                        ' The market area is asked for only when a device was supplied; the
                        ' Nothing check above guards this call.
                        Dim objFaxMarketType As DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType = _
                        objDevice.WhatIsMyFaxMarketArea()

                        Select Case objFaxMarketType
                            Case DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.Taiwan
                                defAdmin.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_3
                            Case DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.ChinaPRC
                                defAdmin.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_2
                            Case Else
                                ' A NorthAmerica device falls through to here and gets receive Max
                                ' "15". In the redial branch, the same device gets Max "2".
                                defAdmin.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_15
                        End Select
                    End If
                    Return defAdmin.CircuitParameter.NumberOfReceive
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    ' As with the receive count, passing no device skips the region lookup, and
                    ' the redial item is returned with whatever Max it already holds.
                    If objDevice IsNot Nothing Then
                        Dim objFaxMarketType As DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType = _
                        objDevice.WhatIsMyFaxMarketArea()

                        ' NorthAmerica, ChinaPRC and Taiwan get a redial Max of "2". Australia,
                        ' Thailand, NewZealand and NorthChina get "1". Other regions get Max
                        ' "7". So a Taiwan device ends with receive Max "3" and redial Max
                        ' "2".
                        Select Case objFaxMarketType
                            Case DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.NorthAmerica, _
                                 DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.ChinaPRC, _
                                 DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.Taiwan
                                defAdmin.CircuitParameter.NumberOfReDial.Max = DEF_NUMBEROFREDIAL_2
                            Case DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.Australia, _
                                 DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.Thailand, _
                                 DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.NewZealand, _
                                 DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.NorthChina
                                defAdmin.CircuitParameter.NumberOfReDial.Max = DEF_NUMBEROFREDIAL_1
                            Case Else
                                defAdmin.CircuitParameter.NumberOfReDial.Max = DEF_NUMBEROFREDIAL_7
                        End Select
                    End If
                    Return defAdmin.CircuitParameter.NumberOfReDial
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    Return defAdmin.CircuitParameter.IntervalOfReDial
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    Return defAdmin.CircuitParameter.AutoCircuitChange

                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    Return defAdmin.CircuitParameter.AnsweringDevice

                Case CConst.TypeAdminSetting.ctlSoundEnable
                    Return defAdmin.CircuitParameter.CircuitMonitorSound.Enable

                Case CConst.TypeAdminSetting.ctlSoundVolume
                    Return defAdmin.CircuitParameter.CircuitMonitorSound.Volume

                Case Else
                    ' Unknown types clear the local reference and return Nothing. InitControl
                    ' never asks for such a type, so this case is only reached through other
                    ' callers passing an unhandled value.
                    defAdmin = Nothing
                    Return Nothing
            End Select
        End Function

#End Region ' Public Methods

    End Class
End Namespace
