' Reads, shows and seeds the IPsec settings on the MfpIpSecSetting screen, one setting at a time,
' chosen by a CConst.TypeAdminSetting value. Every public method receives the screen as a plain
' Control, casts it through GetControlType and switches on enmType across seven settings. Any type
' outside that set falls through and yields "" or Nothing, or has no effect. GetDefaultData reads
' from a device-setting object instead of the screen; only the Ike, Sa and Pfs lists also need the
' screen, to build their text from the TcpipGeneral section. InitControl configures all seven
' child controls at once, and GUIToObject leaves writing back to the screen.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    Public Class CIpSecSetting

#Region " <<< Private Method >>> "
        ''' <summary>
        ''' CType throws InvalidCastException when objControl is neither MfpIpSecSetting nor a type
        ''' derived from it; a Nothing argument comes back as Nothing, so the failure then appears
        ''' at the caller's first member access.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting
            Return CType(objControl, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting)
        End Function
#End Region

#Region " <<< Public Method >>> "
        ''' <summary>
        ''' Returns the matched child's GetValue result, while GetDisplayValue returns GetText for
        ''' the same child; the two methods differ only in that accessor. Any type not listed,
        ''' including the numbered Ike and Sa variants, leaves the result as "".
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strRet As String = ""
            Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpsecEnable
                    strRet = ctl.ctlIpsecEnable.GetValue()
                Case CConst.TypeAdminSetting.ctlIpsecEffectiveTime
                    strRet = ctl.ctlIpsecEffectiveTime.GetValue()
                Case CConst.TypeAdminSetting.ctlIpsecDiffieHellmanGroup
                    strRet = ctl.ctlIpsecDiffieHellmanGroup.GetValue()
                Case CConst.TypeAdminSetting.ctlIpsecScrapTime
                    strRet = ctl.ctlIpsecScrapTime.GetValue()
                Case CConst.TypeAdminSetting.ctlIpsecIke
                    strRet = ctl.ctlIpsecIke.GetValue()
                Case CConst.TypeAdminSetting.ctlIpsecSa
                    strRet = ctl.ctlIpsecSa.GetValue()
                Case CConst.TypeAdminSetting.ctlIpsecPfs
                    strRet = ctl.ctlIpsecPfs.GetValue()
            End Select
            ' Clearing the local only drops this method's reference; the screen and its children
            ' stay as they were.
            ctl = Nothing
            Return strRet
        End Function

        ''' <summary>
        ''' GetText counterpart of GetDisplayData, with the same seven cases and the same "" result
        ''' for every other type.
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strRet As String = ""
            Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpsecEnable
                    strRet = ctl.ctlIpsecEnable.GetText()
                Case CConst.TypeAdminSetting.ctlIpsecEffectiveTime
                    strRet = ctl.ctlIpsecEffectiveTime.GetText()
                Case CConst.TypeAdminSetting.ctlIpsecDiffieHellmanGroup
                    strRet = ctl.ctlIpsecDiffieHellmanGroup.GetText()
                Case CConst.TypeAdminSetting.ctlIpsecScrapTime
                    strRet = ctl.ctlIpsecScrapTime.GetText()
                Case CConst.TypeAdminSetting.ctlIpsecIke
                    strRet = ctl.ctlIpsecIke.GetText()
                Case CConst.TypeAdminSetting.ctlIpsecSa
                    strRet = ctl.ctlIpsecSa.GetText()
                Case CConst.TypeAdminSetting.ctlIpsecPfs
                    strRet = ctl.ctlIpsecPfs.GetText()
            End Select
            ctl = Nothing
            Return strRet
        End Function

        ''' <summary>
        ''' Returns the child control itself, so callers can act on it directly; unhandled types
        ''' give Nothing.
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
            Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpsecEnable
                    Return ctl.ctlIpsecEnable
                Case CConst.TypeAdminSetting.ctlIpsecEffectiveTime
                    Return ctl.ctlIpsecEffectiveTime
                Case CConst.TypeAdminSetting.ctlIpsecDiffieHellmanGroup
                    Return ctl.ctlIpsecDiffieHellmanGroup
                Case CConst.TypeAdminSetting.ctlIpsecScrapTime
                    Return ctl.ctlIpsecScrapTime
                Case CConst.TypeAdminSetting.ctlIpsecIke
                    Return ctl.ctlIpsecIke
                Case CConst.TypeAdminSetting.ctlIpsecSa
                    Return ctl.ctlIpsecSa
                Case CConst.TypeAdminSetting.ctlIpsecPfs
                    Return ctl.ctlIpsecPfs
                ' These cases have empty bodies, so these types leave the Select and reach Return
                ' Nothing, just like a type with no case.
                Case CConst.TypeAdminSetting.ctlIpsecIke1, CConst.TypeAdminSetting.ctlIpsecIke3, CConst.TypeAdminSetting.ctlIpsecIke4
                Case CConst.TypeAdminSetting.ctlIpsecSa1, CConst.TypeAdminSetting.ctlIpsecSa3, CConst.TypeAdminSetting.ctlIpsecSa4, CConst.TypeAdminSetting.ctlIpsecSa5
                Case CConst.TypeAdminSetting.ctlIpsecSa6, CConst.TypeAdminSetting.ctlIpsecSa7, CConst.TypeAdminSetting.ctlIpsecSa8
            End Select
            ctl = Nothing
            Return Nothing
        End Function

        ''' <summary>
        ''' Returns the stored value of the original device setting for enmType as text, independent
        ''' of what the screen currently holds.
        ''' </summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As System.Windows.Forms.Control) As String
            Dim strRet As String = ""
            ' NetworkSetting is read before the Select, so objOriginalDeviceAdminSetting must not
            ' be Nothing even for a type that ends up returning "".
            Dim objNetWorkSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDeviceNetworkSetting = objOriginalDeviceAdminSetting.NetworkSetting
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpsecEnable
                    strRet = objNetWorkSetting.TcpipGeneral.Ipsec.IsEnable.ToString()
                Case CConst.TypeAdminSetting.ctlIpsecEffectiveTime
                    strRet = objNetWorkSetting.TcpipGeneral.Ipsec.Ike.EffectiveTime
                Case CConst.TypeAdminSetting.ctlIpsecDiffieHellmanGroup
                    strRet = objNetWorkSetting.TcpipGeneral.Ipsec.Ike.DiffieHellmanGroup
                Case CConst.TypeAdminSetting.ctlIpsecScrapTime
                    strRet = objNetWorkSetting.TcpipGeneral.Ipsec.IpsecSa.ScrapTime
                Case CConst.TypeAdminSetting.ctlIpsecIke
                    ' Only these three list cases call GetControlType, so objControl must be the
                    ' IPsec screen for Ike, Sa and Pfs; for the other types it is never touched.
                    ' Each list builds its text from the whole TcpipGeneral section, not from a
                    ' single property.
                    strRet = GetControlType(objControl).ctlIpsecIke.CreateValueList(objNetWorkSetting.TcpipGeneral)
                Case CConst.TypeAdminSetting.ctlIpsecSa
                    strRet = GetControlType(objControl).ctlIpsecSa.CreateValueList(objNetWorkSetting.TcpipGeneral)
                Case CConst.TypeAdminSetting.ctlIpsecPfs
                    strRet = GetControlType(objControl).ctlIpsecPfs.CreateValueList(objNetWorkSetting.TcpipGeneral)
            End Select
            objNetWorkSetting = Nothing
            Return strRet
        End Function

        ''' <summary>
        ''' Only sets the matched child to visible and never hides the others, so calling it once
        ''' per type shows each of those controls; unlisted types change nothing.
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpsecEnable
                    ctl.ctlIpsecEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlIpsecEffectiveTime
                    ctl.ctlIpsecEffectiveTime.Visible = True
                Case CConst.TypeAdminSetting.ctlIpsecDiffieHellmanGroup
                    ctl.ctlIpsecDiffieHellmanGroup.Visible = True
                Case CConst.TypeAdminSetting.ctlIpsecScrapTime
                    ctl.ctlIpsecScrapTime.Visible = True
                Case CConst.TypeAdminSetting.ctlIpsecIke
                    ctl.ctlIpsecIke.Visible = True
                Case CConst.TypeAdminSetting.ctlIpsecSa
                    ctl.ctlIpsecSa.Visible = True
                Case CConst.TypeAdminSetting.ctlIpsecPfs
                    ctl.ctlIpsecPfs.Visible = True
            End Select
            ctl = Nothing
        End Sub

        ''' <summary>
        ''' The screen writes all of its settings into objDeviceAdminSetting in a single call; no
        ''' type is chosen here, and the ByRef parameter is handed on unchanged.
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' Sets up all seven children regardless of type, giving each the screen's shared ToolTip1
        ''' and the same objParameterInfo.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)
            Dim ctl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting = GetControlType(objControl)
            ' The enable toggle uses the on and off messages from the parameter info instead of a
            ' define item.
            ctl.ctlIpsecEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, ctl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' The two time settings are writable NUMERIC inputs, and each one gets its define item
            ' from GetDefineItem.
            ctl.ctlIpsecEffectiveTime.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIpsecEffectiveTime), GUI.UserComponent.PsaInputText.ControlType.NUMERIC, ctl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ' The group selector is filled with the list from
            ' CAdmin.GetIpsecDiffieHellmanGroupItemList, and its value is not shown on the spread.
            ctl.ctlIpsecDiffieHellmanGroup.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIpsecDiffieHellmanGroup), Utility.CAdmin.GetIpsecDiffieHellmanGroupItemList(), ctl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.No)
            ctl.ctlIpsecScrapTime.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIpsecScrapTime), GUI.UserComponent.PsaInputText.ControlType.NUMERIC, ctl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ' The three list controls get no define item; their content comes later through
            ' CreateValueList in GetDefaultData.
            ctl.ctlIpsecIke.InitControl(ctl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.No)
            ctl.ctlIpsecSa.InitControl(ctl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.No)
            ctl.ctlIpsecPfs.InitControl(ctl.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.No)
            ctl = Nothing
        End Sub
#End Region

#Region " <<< Private Method >>> "
        ''' <summary>
        ''' Looks up the define item for a setting in the validator's TcpipGeneral.Ipsec
        ''' definitions. Only four types have one, and any other type returns Nothing.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            Dim defineIPSec As Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CTcpipIpsec = Define.Validater.DefDeviceInfoDetail_TcpipGeneral.Ipsec
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpsecEnable
                    Return defineIPSec.Enable
                Case CConst.TypeAdminSetting.ctlIpsecEffectiveTime
                    Return defineIPSec.Ike.EffectiveTime
                Case CConst.TypeAdminSetting.ctlIpsecDiffieHellmanGroup
                    Return defineIPSec.Ike.DiffieHellmanGroup
                Case CConst.TypeAdminSetting.ctlIpsecScrapTime
                    Return defineIPSec.IpsecSa.ScrapTime
            End Select
            defineIPSec = Nothing
            Return Nothing
        End Function
#End Region

    End Class
End Namespace
