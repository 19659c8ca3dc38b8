Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.AdminSetting.Common.Process.PowerManage
    '''<summary>
    ''' スリープ設定部品へのインターフェースクラス
    '''</summary>
    Public Class CSleepSetting

#Region "プライベートメソッド"

        '''<summary>
        '''引数の型変換メソッド
        '''</summary>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpSleepSetting
            ' DirectCast succeeds only when objControl is an MfpSleepSetting or derives from it.
            ' Any other control raises InvalidCastException. Nothing comes back as Nothing, and
            ' the member access in the caller then fails. Every public method here passes its
            ' control argument through this cast, except GetDefaultData, which needs it only for
            ' the sleep mode case.
            Return DirectCast(objControl, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpSleepSetting)
        End Function

#End Region

#Region "パブリックメソッド"

        '''<summary>
        '''表示データの取得
        '''</summary>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, _
                                              ByVal enmType As CConst.TypeAdminSetting) As String
            ' Stays empty when enmType names no item of this panel, so a caller asking for an item
            ' from another panel gets an empty string rather than an error.
            Dim strDisplayData As String = ""
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpSleepSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSavePowerKey
                    ' This method reads GetValue from each sub control, while GetDisplayValue
                    ' below reads GetText from the same three controls. Both must keep the same
                    ' case list so they answer for the same items.
                    strDisplayData = CtlMfp.ctlSavePowerKey.GetValue
                Case CConst.TypeAdminSetting.ctlLowPowerValue
                    strDisplayData = CtlMfp.ctlLowPowerValue.GetValue
                Case CConst.TypeAdminSetting.ctlSleepMode
                    strDisplayData = CtlMfp.ctlSleepMode.GetValue
            End Select
            ' Clearing the local reference has no effect on the form or its controls.
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''表示データの取得
        '''</summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, _
                                               ByVal enmType As CConst.TypeAdminSetting) As String
            ' Same dispatch as GetDisplayData, but it returns each control's GetText. An unmatched
            ' enmType again yields an empty string.
            Dim strDisplayData As String = ""
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpSleepSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSavePowerKey
                    strDisplayData = CtlMfp.ctlSavePowerKey.GetText
                Case CConst.TypeAdminSetting.ctlLowPowerValue
                    strDisplayData = CtlMfp.ctlLowPowerValue.GetText
                Case CConst.TypeAdminSetting.ctlSleepMode
                    strDisplayData = CtlMfp.ctlSleepMode.GetText
            End Select
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''部品取得
        '''</summary>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
            ' Each matching case returns straight out of the Select, so the reset below runs only
            ' when enmType matches none of the three items.
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpSleepSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSavePowerKey
                    Return CtlMfp.ctlSavePowerKey
                Case CConst.TypeAdminSetting.ctlLowPowerValue
                    Return CtlMfp.ctlLowPowerValue
                Case CConst.TypeAdminSetting.ctlSleepMode
                    Return CtlMfp.ctlSleepMode
            End Select
            CtlMfp = Nothing

            ' Nothing here means the item does not belong to the sleep panel, so callers have to
            ' test for it before using the control.
            Return Nothing
        End Function

        '''<summary>
        '''デフォルトで表示される文字を設定する
        '''</summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Windows.Forms.Control) As String
            ' The default text is taken from the original settings object, not from the controls,
            ' so it reflects the stored state rather than what is on screen. An unmatched enmType
            ' returns an empty string.
            Dim strDefaultData As String = ""
            With objOriginalDeviceAdminSetting.PermanentSetting.Power
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlSavePowerKey
                        strDefaultData = .SavePowerKey
                    Case CConst.TypeAdminSetting.ctlLowPowerValue
                        strDefaultData = .LowPower.Value
                    Case CConst.TypeAdminSetting.ctlSleepMode
                        ' Sleep mode carries both an enable flag and a value, so the sleep mode
                        ' control's own CreateValueList combines them into the same form that
                        ' control produces. This is the only case that needs objControl.
                        strDefaultData = GetControlType(objControl).ctlSleepMode.CreateValueList(.SleepMode.IsEnable, .SleepMode.Value)
                End Select
            End With
            Return strDefaultData
        End Function

        '''<summary>
        ''' 指定した項目の表示制御を行う
        '''</summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)
            ' Sets Visible to True only for the one requested item. Nothing here hides the others,
            ' so a caller that wants a single item shown must hide the rest first.
            Dim objParts As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.PowerManage.MfpSleepSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSavePowerKey
                    objParts.ctlSavePowerKey.Visible = True
                Case CConst.TypeAdminSetting.ctlLowPowerValue
                    objParts.ctlLowPowerValue.Visible = True
                Case CConst.TypeAdminSetting.ctlSleepMode
                    objParts.ctlSleepMode.Visible = True
            End Select
            objParts = Nothing
        End Sub

        '''<summary>
        ''' GUIからオブジェクトへの展開
        '''</summary>
        Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
            ' The panel's own GUIToObject does all the copying from the controls into
            ' objDeviceAdminSetting; this wrapper adds only the cast.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        '''<summary>
        '''コントロールの初期化処理
        '''</summary>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control, _
                                      ByVal objParameterInfo As CParameterInfo, _
                                      Optional ByVal objDevice As DataObjectV511s.CDevice = Nothing)
            ' Each sub control receives its definition item from GetDefineItem, the panel's shared
            ' ToolTip1 and objParameterInfo, and is set to show its value on the spread.
            With GetControlType(objControl)
                ' The save power key is filled from the list returned by
                ' CAdmin.GetPowerSaveKeyItemList. Low power and sleep mode are text inputs
                ' restricted to numbers, and sleep mode also gets the on/off messages and its
                ' column name resource.
                .ctlSavePowerKey.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSavePowerKey), Utility.CAdmin.GetPowerSaveKeyItemList(), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlLowPowerValue.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlLowPowerValue), PsaInputText.ControlType.OnlyNumeric, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlSleepMode.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSleepMode), PsaInputText.ControlType.OnlyNumeric, .ToolTip1, objParameterInfo, objParameterInfo.OnMessage, objParameterInfo.OffMessage, CResource.GetResource("ColumnName_SleepMode", "", ""), CConst.DoControlEnable.Yes, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            End With
        End Sub

        '''<summary>
        '''定義情報を取得する
        '''</summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' Definitions come from the power part of the permanent setting validator. Low power
            ' and sleep mode use the Value sub item, matching GetDefaultData, which reads
            ' .LowPower.Value and .SleepMode.Value. Any other enmType returns Nothing.
            Dim objDefine = Define.Validater.DefDevicePermanentSetting_Power
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSavePowerKey
                    Return objDefine.SavePowerKey
                Case CConst.TypeAdminSetting.ctlLowPowerValue
                    Return objDefine.LowPower.Value
                Case CConst.TypeAdminSetting.ctlSleepMode
                    Return objDefine.SleepMode.Value
            End Select
            Return Nothing
        End Function

#End Region

    End Class
End Namespace
