Imports System.Drawing
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.IPSec
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.LDAP
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Smime
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.PrivatePrint
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.FunctionCommon
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.FunctionCommon.InvestigateInfo
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Fax
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.IPFiltering
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.LDAP
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.SupportSetting
Imports DataAdmin = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting

Namespace GUI
Partial Public Class CParameterInfo

#Region "輸入チェック"

#Region "Administrator Setting Sheet"

#Region "Administrator Setting Sheet Flag Update"
    ''' <summary>
    ''' Administrator Setting Sheetの各タブの再編集に必要なノードを更新します。
    ''' </summary>
    ''' <param name="enmEditFlag"></param>
    ''' <param name="objDevice"></param>
    ''' <remarks></remarks>
    Private Sub UpdateAdminNode(ByVal enmEditFlag() As CEnumDefine.EEditFlag, ByVal objDevice As CDevice)
        ' The caller receives the results through enmEditFlag. The array is passed ByVal, but an
        ' array is a reference, so each write to enmEditFlag(i) is seen outside. It must be at
        ' least as long as FunctionValueArray. myAbstractMfpView is read with the same index, so
        ' the three arrays are parallel.
        For i As Integer = 0 To UBound(FunctionValueArray)
            ' Every slot starts at All, so a node type that has no Case below keeps All.
            enmEditFlag(i) = CEnumDefine.EEditFlag.All
            ' UBound is read once, when the loop starts. An empty FunctionValueArray gives -1, so
            ' no pass runs and enmEditFlag is left as it was. Inside each pass, Select Case runs
            ' only the first Case that matches and never falls through, so each slot is handled by
            ' one block. For example, take the array { AdminDnsType, AdminRawType } with no open
            ' views. The error list is asked twice, and Dns and RawPort are read only for a slot
            ' whose flag came back Edit.
            Select Case FunctionValueArray(i)
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType
                    ' The Nothing test on myAbstractMfpView(i) alone chooses the source of the
                    ' flag. When a view exists for the slot, myAdminErrorList is not consulted at
                    ' all, and the view's result is used even if the error list holds a different
                    ' flag for this node type.
                    If myAbstractMfpView(i) IsNot Nothing Then
                        ' When the section's view is open, its ReviewSubItem result is final and
                        ' no data comparison is made. The view held in this slot must be of the
                        ' type named in the cast for this node type, or CType throws
                        ' InvalidCastException.
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpAdminSetting).ReviewSubItem()
                    Else
                        ' With no open view, the root node takes the error list's flag as it
                        ' stands; no data is compared for it.
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                        End If
                    End If
                ' With no open view, the online support check walks
                ' DeviceDetailInfo.DeviceGeneralInfo on both objDevice.DeviceData and
                ' objDevice.DeviceDataB02. Every object along both chains must exist whenever the
                ' error list returns Edit, or the property access throws before Equals is reached.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOnLineSupportType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        ' ReviewSubItem is called here without parentheses, which Visual Basic
                        ' treats as the same call. The flag it returns replaces the All written at
                        ' the top of this pass.
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpOnlineSupportSetting).ReviewSubItem
                    Else
                        ' With no open view, the flag starts from the error list, and the current
                        ' data is compared with the B02 copy only when that flag is Edit. Any
                        ' other flag is kept unchanged.
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            ' Only GeneralContact is compared, so a change elsewhere in the detail
                            ' info never turns Edit into Add for this node.
                            Dim infoCmp As DataAdmin.DetailInfo.CGeneralContact = objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact) = False) Then
                                ' Add marks a section whose current DeviceData differs from the
                                ' DeviceDataB02 copy. Edit remains only when the two compare
                                ' equal.
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            ' Clearing the local drops only this reference; the device data it
                            ' pointed to is unchanged.
                            infoCmp = Nothing
                        End If
                    End If

                ' The Scan comparisons reach three depths of CScan. PanelLockTimeOut sits under
                ' ScanFunction.RealTwainDefault. The mono, JPEG and compact PDF settings sit
                ' directly on CScan. IsEnable sits under ScanToUsb. Each of those intermediate
                ' objects must exist in both DeviceData and DeviceDataB02 whenever the flag is
                ' Edit.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpScannerSetting).ReviewSubItem()
                    Else
                        ' GetEditFlag receives only the node type, not the index i, so it has no
                        ' way to tell apart two slots that hold the same node type.
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            ' The Scan section is judged on five items only: panel lock timeout,
                            ' mono compression, JPEG compression, compact PDF quality and the Scan
                            ' to USB switch. A difference in any other Scan setting never raises
                            ' the flag to Add.
                            Dim infoCmp As DataAdmin.Permanent.CScan = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan
                            ' The current PanelLockTimeOut is the receiver of Equals, so it must
                            ' not be Nothing on this path.
                            Dim strinfoB02 As String = infoCmp.ScanFunction.RealTwainDefault.PanelLockTimeOut
                            ' String.Equals compares ordinally and is case-sensitive. So two
                            ' timeout texts that differ only in letter case or in surrounding
                            ' spaces count as different and raise Add. A B02 value of Nothing
                            ' simply compares unequal and also gives Add.
                            If (strinfoB02.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ScanFunction.RealTwainDefault.PanelLockTimeOut) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            strinfoB02 = Nothing
                            ' Each check below can only set Add, never reset it, so the order of
                            ' the checks does not change the result. For example, if only
                            ' CompressJpeg differs, the flag is still Add after the remaining
                            ' checks.
                            If (infoCmp.CompressMono.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.CompressMono) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            ' CompressJpeg is read from CScan itself, not from ScanFunction.
                            ' Equals is called on the current object, so that object must be
                            ' present on the DeviceData side for this check to run.
                            If (infoCmp.CompressJpeg.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.CompressJpeg) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            ' This section has no Continue For, so every comparison runs even
                            ' after an earlier one has set Add. A missing member later in the list
                            ' therefore still throws, even when a difference was already found.
                            If (infoCmp.CompactPdfQuality.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.CompactPdfQuality) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            ' Only the IsEnable switch of ScanToUsb is compared, not the rest of
                            ' that object.
                            If (infoCmp.ScanToUsb.IsEnable.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ScanToUsb.IsEnable) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' The Box node judges only three members of UsbList: ScanToUsb, UsbPrint and
                ' UsbToBox. Box settings outside UsbList never raise this node to Add. For
                ' example, if the error list returns Edit and only UsbToBox differs, the first two
                ' checks leave Edit and the third sets Add.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBoxSettingType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpBoxSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            ' As in the other sections, the USB list is compared only when the error
                            ' list returned Edit; any other flag is kept unchanged.
                            Dim listCmp As DataAdmin.Permanent.Parameter.CUsbList = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Box.UsbList
                            If (listCmp.ScanToUsb.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Box.UsbList.ScanToUsb) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            ' Like the Scan checks, the three USB comparisons run one after
                            ' another with no early exit. Each can only raise the slot to Add, so
                            ' their order does not change the outcome.
                            If (listCmp.UsbPrint.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Box.UsbList.UsbPrint) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            If (listCmp.UsbToBox.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Box.UsbList.UsbToBox) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            listCmp = Nothing
                        End If
                    End If
                ' The fax root compares four members of CPermanentFax. MultiLinesSetting is not
                ' among them; it has its own node type below, so a change only in the multi-line
                ' settings leaves the fax root at the error list's Edit. The local is named
                ' listCmp but holds the whole CPermanentFax.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpFaxSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim listCmp As DataAdmin.Permanent.CPermanentFax = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax
                            ' Only the ID inside FaxID is compared, not the whole FaxID object.
                            If (listCmp.FaxID.ID.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FaxID.ID) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                                ' A later check can never lower Add, so Continue For skips the
                                ' remaining comparisons. The first difference found, in the order
                                ' FaxID, sender, information, circuit parameter, decides the
                                ' result, and the later items are not evaluated.
                                Continue For
                            End If
                            ' FaxSender is compared only when FaxID.ID matched. For example, if
                            ' both the ID and the sender differ, only the ID comparison runs
                            ' before Continue For moves on to the next slot.
                            If (listCmp.FaxSender.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FaxSender) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                                Continue For
                            End If
                            If (listCmp.Information.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.Information) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                                Continue For
                            End If
                            ' When CircuitParameter differs, Continue For also passes over the
                            ' release of listCmp. This has no effect, because listCmp is assigned
                            ' afresh whenever this block runs again.
                            If (listCmp.CircuitParameter.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.CircuitParameter) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                                Continue For
                            End If
                            ' This is reached only when all four fax items matched, because every
                            ' mismatch leaves the iteration early.
                            listCmp = Nothing
                        End If
                    End If
                ' The multi-line node reads MultiLinesSetting from under PermanentSetting.Fax on
                ' both sides. The Fax object must therefore exist, even though no other fax member
                ' is compared for this node.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxMultiLineType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpMultiLineSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Permanent.Parameter.CMultiLinesSetting = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting
                            ' The whole MultiLinesSetting is compared through its own Equals, so
                            ' any difference it reports raises Edit to Add.
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' Unlike most nodes, the security root never asks myAdminErrorList for a flag. An
                ' entry recorded there for this node type does not change the Edit this slot
                ' receives.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSecurityRootType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        ' The return value is discarded. The call is made only for what
                        ' ReviewSubItem does inside the view; the flag for this node never comes
                        ' from it.
                        CType(myAbstractMfpView(i), MfpSecurityInfo).ReviewSubItem()
                    End If
                    ' The security root is always marked Edit, whether or not its view is open,
                    ' and no data is compared for it.
                    enmEditFlag(i) = CEnumDefine.EEditFlag.Edit
                ' The view is cast to MfpPawerManageInfo before the call, so an open view of
                ' another type throws InvalidCastException even though the result is not used. The
                ' Sleep, Weekly and OperatingDay node types are handled by their own Cases below
                ' and get their own flags.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPowerManageRootType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        CType(myAbstractMfpView(i), MfpPawerManageInfo).ReviewSubItem()
                    End If
                    ' Like the security root, the power management root is always Edit and its
                    ' data is never compared.
                    enmEditFlag(i) = CEnumDefine.EEditFlag.Edit

                ' The Sleep node compares the whole CPower object through CPower's own Equals. For
                ' example, if the error list returns Edit and that Equals reports the two Power
                ' objects equal, the slot stays Edit. If it reports them unequal, the slot becomes
                ' Add.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpSleepSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Permanent.CPower = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Power
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Power) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' The weekly timer node compares PermanentSetting.WeeklyTimer as one CWeeklyTimer.
                ' Whatever that type's Equals examines decides the node, so a change it does not
                ' examine leaves Edit in place.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpWeeklyTimerSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Permanent.CWeeklyTimer = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.WeeklyTimer) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' The view for this node is an MfpRunSetting, while the data compared is
                ' PermanentSetting.WorkingDaySetting on both sides.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpRunSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Permanent.CWorkingDaySetting = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.WorkingDaySetting) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' The network root neither reads the error list nor compares data. The network
                ' nodes that follow each work out their own flag, so the root's Edit tells the
                ' caller nothing about whether any of them changed.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetworkRootType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        CType(myAbstractMfpView(i), MfpNetworkInfo).ReviewSubItem()
                    End If
                    ' The network root is always Edit, whatever its view reports.
                    enmEditFlag(i) = CEnumDefine.EEditFlag.Edit

                ' DNS is read from NetworkSetting.TcpipGeneral.Dns, one level deeper than most
                ' network nodes. TcpipGeneral must therefore exist on both sides whenever this
                ' node's flag is Edit.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpDnsSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.Parameter.CDns = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' The raw port node compares NetworkSetting.RawPort as a whole, so CRawPort's
                ' Equals alone decides between Edit and Add.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType

                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpRawSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CRawPort = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.RawPort
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.RawPort) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRootType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        CType(myAbstractMfpView(i), MfpIPFilteringInfo).ReviewSubItem()
                    End If
                    ' The IP filtering root is always Edit; its admission and rejection lists are
                    ' judged by their own nodes below.
                    enmEditFlag(i) = CEnumDefine.EEditFlag.Edit

                ' Admission and Rejection are compared by separate nodes. If only the Rejection
                ' list differs, this slot keeps the error list's Edit, while the rejection slot
                ' becomes Add.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpAdmissionSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.Parameter.CAdmission = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Admission
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.Admission) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpRejectionSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.Parameter.CRejection = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.IPFiltering.Rejection
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering.Rejection) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' The NetWare view type is MfpNetwereSetting. Its data comes from
                ' NetworkSetting.NetWare on both sides, compared through CNetWare's Equals.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetWareType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpNetwereSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CNetWare = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.NetWare
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.NetWare) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If
                    ' This runs after both branches, so myModifiedNetware follows the final flag
                    ' whether it came from the view or from the data comparison. Only Add sets it
                    ' to True; Edit, All or any other flag sets it to False. If FunctionValueArray
                    ' holds this node type more than once, the last occurrence decides.
                    If (enmEditFlag(i) = CEnumDefine.EEditFlag.Add) Then
                        ' myModifiedNetware is written only in a pass that meets a NetWare node.
                        ' If FunctionValueArray holds no NetWare node, the field keeps whatever
                        ' value it had before this call.
                        myModifiedNetware = True
                    Else
                        myModifiedNetware = False
                    End If


                ' IPP compares NetworkSetting.Ipp through CIpp's Equals. Unlike NetWare and
                ' AppleTalk, this node sets no field of the class after its flag is decided.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType

                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpIppSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CIpp = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ipp) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' The FTP node compares the FtpClient object held in NetworkSetting. Other
                ' FTP-related settings stored elsewhere in NetworkSetting do not take part in this
                ' decision.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpFtpSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CFtpClient = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.FtpClient
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.FtpClient) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If

                    End If

                ' SNMP follows the plain pattern: the view result when a view is open, otherwise
                ' the error list's flag, raised to Add only if the Snmp objects compare unequal.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpSnmpSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CSnmp = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Snmp) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' The node type is the SMB one, but the data compared is
                ' NetworkSetting.WindowsNetwork, and the view is cast to MfpSmbSetting.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmbType

                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpSmbSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CWindowsNetwork = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WindowsNetwork) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' The AppleTalk view type is MfpAppleTalkSetting, and its data is
                ' NetworkSetting.AppleTalk on both sides.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAppleTalkType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpAppleTalkSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CAppleTalk = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.AppleTalk
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.AppleTalk) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If
                    ' Same rule as for NetWare: myModifiedAppleTalk is True only when the final
                    ' flag is Add, and a later occurrence of this node type overwrites an earlier
                    ' one.
                    If (enmEditFlag(i) = CEnumDefine.EEditFlag.Add) Then
                        ' As with NetWare, a call whose FunctionValueArray has no AppleTalk node
                        ' never writes myModifiedAppleTalk, so the field keeps its earlier value.
                        myModifiedAppleTalk = True
                    Else
                        myModifiedAppleTalk = False
                    End If

                ' Bonjour compares NetworkSetting.Bonjour as a whole through CBonjour's Equals. It
                ' sets no class field, whatever its final flag.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBonjourType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpBonjourSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CBonjour = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Bonjour
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Bonjour) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' The LDAP node and the five server nodes all read NetworkSetting.Ldap, but each
                ' compares a different part of it. For example, a change only in ServerList(2)
                ' raises the server 3 node to Add and leaves this node at Edit.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpLdapSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CLdap = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap
                            ' Only the default server and the enable switch are compared here. The
                            ' server entries themselves are judged by the five server nodes that
                            ' follow.
                            If (infoCmp.DefaultServer.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.DefaultServer) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                                ' As with the fax section, the first difference ends this node's
                                ' checks. The enable switch is compared only when the default
                                ' server matched.
                                Continue For
                            End If
                            ' IsEnable is reached only when DefaultServer matched. If IsEnable
                            ' then differs, this second check sets Add and Continue For ends the
                            ' node, so infoCmp is not cleared on that path.
                            If (infoCmp.IsEnable.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.IsEnable) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                                Continue For
                            End If
                            infoCmp = Nothing
                        End If
                    End If
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type
                    If myAbstractMfpView(i) IsNot Nothing Then
                        ' All five server nodes share the MfpServerSetting view type. They differ
                        ' only in which ServerList slot they compare when no view is open.
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpServerSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CLdap = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap
                            ' ServerList is indexed from 0: server 1 compares slot 0, and server 5
                            ' compares slot 4. Both the current list and the B02 list must hold
                            ' the slot being read.
                            If (infoCmp.ServerList(0).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(0)) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpServerSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CLdap = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap
                            ' Server 2 compares slot 1 only, so a change in another server's entry
                            ' does not affect this node.
                            If (infoCmp.ServerList(1).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(1)) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If
                ' Server 3 reads ServerList(2) on both sides. If only that entry differs, this
                ' node becomes Add, while servers 1, 2, 4 and 5 keep the flags the error list gave
                ' them.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer3Type
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpServerSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CLdap = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap
                            If (infoCmp.ServerList(2).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(2)) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer4Type
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpServerSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CLdap = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap
                            If (infoCmp.ServerList(3).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(3)) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If
                ' Server 5 reads the highest slot, ServerList(4). Both lists therefore need at
                ' least five entries whenever this node's flag is Edit.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer5Type
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpServerSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CLdap = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ldap
                            If (infoCmp.ServerList(4).Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ldap.ServerList(4)) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If
                ' The SMTP node compares NetworkSetting.MailSend, and the POP node below compares
                ' MailReceive. A change in one never marks the other as Add.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType

                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpEmailSmtpSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CMailSend = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.MailSend
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.MailSend) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailPopType

                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpEmailPopSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CMailReceive = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.MailReceive
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.MailReceive) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' The TCP socket node compares NetworkSetting.TcpSocket through CTcpSocket's
                ' Equals, and its view type is MfpTcpSocketSetting.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpTcpSocketSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CTcpSocket = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.TcpSocket
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpSocket) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If
                ' The time compensation node compares NetworkSetting.Ntp, and its view type is
                ' MfpTimeCompensationSetting.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTimeCompensationType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpTimeCompensationSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CNtp = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Ntp
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ntp) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' Only ReferLicenceGroupList under PermanentSetting.ReferLicenceSetting is
                ' compared, not the whole ReferLicenceSetting. Other members of
                ' ReferLicenceSetting never raise this node to Add.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpReferGroupSetting).ReviewSubItem()
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Permanent.Parameter.CReferLicenceGroupList = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' S/MIME compares NetworkSetting.Smime through CSmimeSetting's Equals, and its
                ' view type is MfpSmimeSetting.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmimeSettingType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpSmimeSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CSmimeSetting = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Smime
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Smime) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' The IPv6 address settings are never compared with DeviceDataB02 here. Without an
                ' open view, this slot carries exactly what myAdminErrorList reports, so an Edit
                ' from the list is never raised to Add.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpIpV6AddressInfo).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                    End If

                ' This node type is separate from the SMTP node that compares MailSend. Its view
                ' is cast to MfpMailReseiveSmtpSetting.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpMailReseiveSmtpSetting).ReviewSubItem
                    Else
                        ' No data comparison is made for this node; the error list's flag is used
                        ' as it stands.
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                    End If

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpIpSecSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            ' The IPsec settings are read from under TcpipGeneral on both sides,
                            ' the same path as DNS above.
                            Dim infoCmp As DataAdmin.Network.Parameter.CIpsec = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' The WebDAV server node reads WebDavServerSetting from under NetworkSetting.Http,
                ' while the WebDAV node below reads NetworkSetting.WebDav directly. The two nodes
                ' compare different objects.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpWebDavServerSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.Parameter.CWebDavServerSetting = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType

                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpWebDavSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.CWebDavSetting = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebDav) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpWebServiceSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            ' WebService, PrintService and ScanService are separate children of
                            ' the same WebService group. Each node compares only its own child, so
                            ' a change in one never marks the others as Add.
                            Dim infoCmp As DataAdmin.Network.Parameter.CWebService = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.WebService
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.WebService) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If

                ' Print service compares WebService.PrintService only. For example, if only
                ' ScanService differs, this node keeps Edit and the scan service node becomes Add.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpPrintServiceSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.Parameter.CPrintService = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.PrintService
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.PrintService) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If
                ' Scan service is the last Case. A node type that matches none of the Cases leaves
                ' Select Case untouched, and its slot keeps the All set at the top of the pass.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType
                    If myAbstractMfpView(i) IsNot Nothing Then
                        enmEditFlag(i) = CType(myAbstractMfpView(i), MfpScanServiceSetting).ReviewSubItem
                    Else
                        enmEditFlag(i) = myAdminErrorList.GetEditFlag(FunctionValueArray(i))
                        If (enmEditFlag(i) = CEnumDefine.EEditFlag.Edit) Then
                            Dim infoCmp As DataAdmin.Network.Parameter.CScanService = objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.WebService.ScanService
                            If (infoCmp.Equals(objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.ScanService) = False) Then
                                enmEditFlag(i) = CEnumDefine.EEditFlag.Add
                            End If
                            infoCmp = Nothing
                        End If
                    End If
            End Select

        Next i
    End Sub


#End Region

#End Region

#End Region


End Class
End Namespace
