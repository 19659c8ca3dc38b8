' Reads, shows and seeds the five IPv6 address settings: the auto flag, the global address, the
' prefix length, the link-local address and the gateway. Each public method casts the screen
' through GetControlType and switches on enmType, and an unlisted type yields "" or Nothing, or
' has no effect. GetDefaultData reads only the Ipv6Address section of the original device setting
' and never uses objControl. InitControl sets up all five children in one pass: the auto toggle
' from the on and off messages, the three addresses as IPV6 inputs and the prefix length as a
' NUMERIC input. Each of those four inputs is bound to a define item taken from GetDefineItem.
Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' Adapter between an admin-setting type and the matching control on the MfpIpV6AddressInfo
    ''' screen. All public methods assume objControl is that screen.
    ''' </summary>
    Public Class CIpV6AddressSetting

#Region " <<< Private Method >>> "
        ''' <summary>
        ''' CType throws InvalidCastException for any other control type, and passes Nothing through
        ''' unchanged.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressInfo
            Return CType(objControl, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressInfo)
        End Function
#End Region

#Region " <<< Public Method >>> "
        ''' <summary>
        ''' Returns the GetValue result of the matched child; an unlisted type gives "".
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strRet As String = ""
            Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressInfo = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpv6Auto
                    strRet = ctl.ctlIpv6Auto.GetValue()
                Case CConst.TypeAdminSetting.ctlIpv6GlobalAddress
                    strRet = ctl.ctlIpv6GlobalAddress.GetValue()
                Case CConst.TypeAdminSetting.ctlIpv6PrefixLength
                    strRet = ctl.ctlIpv6PrefixLength.GetValue()
                Case CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress
                    strRet = ctl.ctlIpv6LinkLocalAddress.GetValue()
                Case CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    strRet = ctl.ctlIpv6GatewayAddress.GetValue()
            End Select
            ' Only the local reference is cleared; the screen is not affected.
            ctl = Nothing
            Return strRet
        End Function

        ''' <summary>
        ''' Same dispatch as GetDisplayData, but it reads GetText instead of GetValue.
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strRet As String = ""
            Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressInfo = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpv6Auto
                    strRet = ctl.ctlIpv6Auto.GetText()
                Case CConst.TypeAdminSetting.ctlIpv6GlobalAddress
                    strRet = ctl.ctlIpv6GlobalAddress.GetText()
                Case CConst.TypeAdminSetting.ctlIpv6PrefixLength
                    strRet = ctl.ctlIpv6PrefixLength.GetText()
                Case CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress
                    strRet = ctl.ctlIpv6LinkLocalAddress.GetText()
                Case CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    strRet = ctl.ctlIpv6GatewayAddress.GetText()
            End Select
            ctl = Nothing
            Return strRet
        End Function

        ''' <summary>
        ''' Returns the matched child control, or Nothing for any type outside the five listed.
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
            Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressInfo = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpv6Auto
                    Return ctl.ctlIpv6Auto
                Case CConst.TypeAdminSetting.ctlIpv6GlobalAddress
                    Return ctl.ctlIpv6GlobalAddress
                Case CConst.TypeAdminSetting.ctlIpv6PrefixLength
                    Return ctl.ctlIpv6PrefixLength
                Case CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress
                    Return ctl.ctlIpv6LinkLocalAddress
                Case CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    Return ctl.ctlIpv6GatewayAddress
            End Select
            ctl = Nothing
            Return Nothing
        End Function

        ''' <summary>
        ''' objControl is accepted but never read here, so callers may pass any control for these
        ''' types.
        ''' </summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As System.Windows.Forms.Control) As String
            Dim strRet As String = ""
            ' The whole chain from NetworkSetting to Ipv6Address is dereferenced before the
            ' Select, so every link must be non-Nothing even for an unlisted type.
            Dim objIpv6Address As DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpv6Address = objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpv6Auto
                    ' The auto flag is converted with ToString, while the other four values are
                    ' assigned to the result directly.
                    strRet = objIpv6Address.IsAuto.ToString()
                Case CConst.TypeAdminSetting.ctlIpv6GlobalAddress
                    strRet = objIpv6Address.GlobalAddress
                Case CConst.TypeAdminSetting.ctlIpv6PrefixLength
                    strRet = objIpv6Address.PrefixLength
                Case CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress
                    strRet = objIpv6Address.LinkLocalAddress
                Case CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    strRet = objIpv6Address.GatewayAddress
            End Select
            objIpv6Address = Nothing
            Return strRet
        End Function

        ''' <summary>
        ''' Only shows the matched child and never hides the others; an unlisted type leaves the
        ''' screen as it is.
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressInfo = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpv6Auto
                    ctl.ctlIpv6Auto.Visible = True
                Case CConst.TypeAdminSetting.ctlIpv6GlobalAddress
                    ctl.ctlIpv6GlobalAddress.Visible = True
                Case CConst.TypeAdminSetting.ctlIpv6PrefixLength
                    ctl.ctlIpv6PrefixLength.Visible = True
                Case CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress
                    ctl.ctlIpv6LinkLocalAddress.Visible = True
                Case CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    ctl.ctlIpv6GatewayAddress.Visible = True
            End Select
            ctl = Nothing
        End Sub

        ''' <summary>
        ''' Delegates to the screen, which writes all five settings into objDeviceAdminSetting
        ''' through the ByRef parameter.
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' Configures every child regardless of type, sharing ToolTip1 and objParameterInfo across
        ''' all five.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)
            Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressInfo = GetControlType(objControl)
            ' The auto toggle takes the on and off messages instead of a define item.
            ctl.ctlIpv6Auto.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' The global, link-local and gateway addresses are writable IPV6 inputs.
            ctl.ctlIpv6GlobalAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIpv6GlobalAddress), GUI.UserComponent.PsaInputText.ControlType.IPV6, ctl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ' The prefix length is the only NUMERIC input on this screen.
            ctl.ctlIpv6PrefixLength.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIpv6PrefixLength), GUI.UserComponent.PsaInputText.ControlType.NUMERIC, ctl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ctl.ctlIpv6LinkLocalAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress), GUI.UserComponent.PsaInputText.ControlType.IPV6, ctl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ctl.ctlIpv6GatewayAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIpv6GatewayAddress), GUI.UserComponent.PsaInputText.ControlType.IPV6, ctl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ctl = Nothing
        End Sub
#End Region

#Region " <<< Private Method >>> "
        ''' <summary>
        ''' Returns the define item for a setting from the validator's TcpipGeneral.Ipv6Address
        ''' definitions; any type outside the five listed returns Nothing.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            Dim defineTcpIpGeneral As Define.Objects.DeviceInfoDetail.CTcpipGeneral = Define.Validater.DefDeviceInfoDetail_TcpipGeneral
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpv6Auto
                    Return defineTcpIpGeneral.Ipv6Address.AutoInfo
                Case CConst.TypeAdminSetting.ctlIpv6GlobalAddress
                    Return defineTcpIpGeneral.Ipv6Address.GlobalAddress
                Case CConst.TypeAdminSetting.ctlIpv6PrefixLength
                    Return defineTcpIpGeneral.Ipv6Address.PrefixLength
                Case CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress
                    Return defineTcpIpGeneral.Ipv6Address.LinkLocalAddress
                Case CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    Return defineTcpIpGeneral.Ipv6Address.GatewayAddress
            End Select
            ' Clearing the local has no effect on the shared validator definitions.
            defineTcpIpGeneral = Nothing
            Return Nothing
        End Function
#End Region

    End Class
End Namespace
