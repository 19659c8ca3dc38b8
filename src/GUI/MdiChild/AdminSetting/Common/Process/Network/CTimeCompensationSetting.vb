' Gives the shared admin-setting code access to the time compensation (NTP) page. Each public
' Shared method casts the given Control to MfpTimeCompensationSetting through GetControlType, then
' branches on the CConst.TypeAdminSetting value to pick one child control. Callers can read a
' value or shown text, get or show a control, or read the matching field from the
' NetworkSetting.Ntp part of the device's CDeviceAdminSetting. InitControl sets the children up
' from CParameterInfo messages and GetDefineItem definitions. Automatic time setting and polling
' time share one combined control, and copying the page into the settings object is the page's own
' GUIToObject's job.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network

''' <summary>
''' Stateless: all members are Shared and act only on the page they are given.
''' </summary>
Public Class CTimeCompensationSetting

    ''' <summary>
    ''' 超过后戻り控件转换器
    ''' </summary>
    ''' <param name="objControl">控件</param>
    ''' <returns>转换控件</returns>
    ''' <remarks></remarks>
    Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As MfpTimeCompensationSetting
        ' A Control of any other type throws InvalidCastException at this cast. Nothing is
        ' returned unchanged, and the caller then fails when it reads a child control.
        Return DirectCast(objControl, MfpTimeCompensationSetting)
    End Function

    ''' <summary>
    ''' 画面显示设定值取得
    ''' </summary>
    ''' <param name="objControl">设定画面</param>
    ''' <param name="enmType">类型</param>
    ''' <returns>画面设定值</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As String
        ' Empty by default, so ctlNtpPollingTime and any unlisted type return an empty string.
        Dim strValue As String = ""
        Dim objCtl As MfpTimeCompensationSetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlNtpEnable
                ' Uses GetValue on each control. GetDisplayValue walks the same cases with
                ' GetText, so a new setting type needs a case in both.
                strValue = objCtl.ctlNtpEnable.GetValue
            Case CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain
                strValue = objCtl.ctlNtpIpv6ServerAddressAutoObtain.GetValue
            Case CConst.TypeAdminSetting.ctlNtpServerAddress
                strValue = objCtl.ctlNtpServerAddress.GetValue
            Case CConst.TypeAdminSetting.ctlNtpPortNo
                strValue = objCtl.ctlNtpPortNo.GetValue
            Case CConst.TypeAdminSetting.ctlNtpAutoTimeSetting
                strValue = objCtl.ctlNtpAutoTimeSetting.GetValue
            ' Polling time has no control of its own on this page. It is part of
            ' ctlNtpAutoTimeSetting, so the result stays empty here.
            Case CConst.TypeAdminSetting.ctlNtpPollingTime

            Case Else
                ' 无处理
        End Select

        ' Releases only the local variable; the page is unaffected.
        objCtl = Nothing

        Return strValue
    End Function

    ''' <summary>
    ''' 画面表示値取得
    ''' </summary>
    ''' <param name="objControl">设定画面</param>
    ''' <param name="enmType">类型</param>
    ''' <returns>画面的表示值</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, _
                                           ByVal enmType As CConst.TypeAdminSetting) As String
        Dim strValue As String = ""
        Dim objCtl As MfpTimeCompensationSetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlNtpEnable
                ' Reads GetText, the shown text, where GetDisplayData reads GetValue from the same
                ' control.
                strValue = objCtl.ctlNtpEnable.GetText

            Case CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain
                strValue = objCtl.ctlNtpIpv6ServerAddressAutoObtain.GetText

            Case CConst.TypeAdminSetting.ctlNtpServerAddress
                strValue = objCtl.ctlNtpServerAddress.GetText

            Case CConst.TypeAdminSetting.ctlNtpPortNo
                strValue = objCtl.ctlNtpPortNo.GetText

            Case CConst.TypeAdminSetting.ctlNtpAutoTimeSetting
                strValue = objCtl.ctlNtpAutoTimeSetting.GetText()

            ' As in GetDisplayData, polling time is only reachable through the combined automatic
            ' time setting control.
            Case CConst.TypeAdminSetting.ctlNtpPollingTime

            Case Else
                ' 无处理
        End Select

        objCtl = Nothing

        Return strValue
    End Function

    ''' <summary>
    ''' Control的取得
    ''' </summary>
    ''' <param name="objControl">设定画面</param>
    ''' <param name="enmType">类型</param>
    ''' <returns>Control</returns>
    ''' <remarks></remarks>
    Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, _
                                      ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control

        ' Matching cases return from inside the With block; ctlNtpPollingTime and unlisted types
        ' drop to Return Nothing below.
        With GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlNtpEnable
                    Return .ctlNtpEnable

                Case CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain
                    Return .ctlNtpIpv6ServerAddressAutoObtain

                Case CConst.TypeAdminSetting.ctlNtpServerAddress
                    Return .ctlNtpServerAddress

                Case CConst.TypeAdminSetting.ctlNtpPortNo
                    Return .ctlNtpPortNo

                Case CConst.TypeAdminSetting.ctlNtpAutoTimeSetting
                    Return .ctlNtpAutoTimeSetting

                Case CConst.TypeAdminSetting.ctlNtpPollingTime

                Case Else
                    '无处理
            End Select
        End With

        ' Callers get Nothing for any type without a control here and must check before using the
        ' result.
        Return Nothing
    End Function

    ''' <summary>
    ''' 设备设定值获取
    ''' </summary>
    ''' <param name="objOriginalDeviceAdminSetting">管理设定object</param>
    ''' <param name="enmType">类型</param>
    ''' <param name="objControl">设定画面</param>
    ''' <returns>设备设定值</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                          ByVal enmType As CConst.TypeAdminSetting, _
                                          ByVal objControl As System.Windows.Forms.Control) _
                                          As String
        ' Comes from the device's stored NTP settings rather than the page; objControl matters
        ' only for the automatic time case.
        Dim strValue As String = ""
        ' 时间补正设定
        With objOriginalDeviceAdminSetting.NetworkSetting.Ntp
            ' NetworkSetting.Ntp is evaluated once by the With before this Select, so a missing
            ' Ntp part throws for every enmType, not just the listed ones.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlNtpEnable
                    ' Enable
                    strValue = .IsEnable.ToString

                Case CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain
                    ' IPv6地址信息自动获得
                    strValue = .IsIpv6ServerAddressAutoObtain.ToString()

                Case CConst.TypeAdminSetting.ctlNtpServerAddress
                    ' 服务器地址
                    strValue = .ServerAddress

                Case CConst.TypeAdminSetting.ctlNtpPortNo
                    ' 端口号
                    strValue = .PortNo

                ' IsAutoTimeSetting and PollingTime both go to the page control's CreateValueList,
                ' and the one string it returns becomes this setting's value. The polling time is
                ' never returned on its own.
                Case CConst.TypeAdminSetting.ctlNtpAutoTimeSetting
                    ' 自动时间设定和自动补偿时间的合成
                    strValue = GetControlType(objControl).ctlNtpAutoTimeSetting.CreateValueList(.IsAutoTimeSetting, _
                                                                                                .PollingTime)

                ' Its value is already inside the combined string above, so this case returns an
                ' empty string.
                Case CConst.TypeAdminSetting.ctlNtpPollingTime

                Case Else
                    '无处理
            End Select
        End With

        Return strValue
    End Function

    ''' <summary>
    ''' 设定画面の再表示
    ''' </summary>
    ''' <param name="objControl">设定画面</param>
    ''' <param name="enmType">类型</param>
    ''' <remarks></remarks>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, _
                                         ByVal enmType As CConst.TypeAdminSetting)
        ' Sets only the one matching control visible. No control is hidden here, and polling time
        ' or an unlisted type leaves the page unchanged.
        With GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlNtpEnable
                    .ctlNtpEnable.Visible = True

                Case CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain
                    .ctlNtpIpv6ServerAddressAutoObtain.Visible = True

                Case CConst.TypeAdminSetting.ctlNtpServerAddress
                    .ctlNtpServerAddress.Visible = True

                Case CConst.TypeAdminSetting.ctlNtpPortNo
                    .ctlNtpPortNo.Visible = True

                Case CConst.TypeAdminSetting.ctlNtpAutoTimeSetting
                    .ctlNtpAutoTimeSetting.Visible = True

                Case CConst.TypeAdminSetting.ctlNtpPollingTime

                Case Else
                    ' 无处理
            End Select
        End With
    End Sub

    ''' <summary>
    ''' ObjectへParameterを設定する
    ''' </summary>
    ''' <param name="objControl">设定值object</param>
    ''' <param name="objDeviceAdminSetting">设定值object</param>
    ''' <remarks></remarks>
    Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, _
                                  ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)

        ' Delegates the whole transfer to the page's GUIToObject, passing objDeviceAdminSetting
        ' along; this class writes no field itself.
        With GetControlType(objControl)
            .GUIToObject(objDeviceAdminSetting)
        End With

    End Sub

    ''' <summary>
    ''' 画面控件初期化
    ''' </summary>
    ''' <param name="objControl">设定画面</param>
    ''' <param name="objParameterInfo">画面控件显示情报object</param>
    ''' <remarks></remarks>
    Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, _
                                  ByVal objParameterInfo As CParameterInfo)
        ' Every child gets ToolTip1, objParameterInfo and DoDispValueOnSpread.Yes. The NTP enable
        ' control uses OnMessage and OffMessage, and the IPv6 auto-obtain control uses the Manage
        ' messages. The server address is an editable TextWord field and the port an editable
        ' TextNumberWidth field. The combined automatic time control takes the polling-time
        ' definition item, a TextNumberTime input, the plain On and Off messages and the
        ' ColumnName_NtpPollingTime resource text, so its text input is set up from the
        ' polling-time item rather than .AutoTimeSetting.
        Dim objCtl As MfpTimeCompensationSetting = GetControlType(objControl)

        ' 显示标签获取
        objCtl.ctlNtpEnable.InitControl(objParameterInfo.OnMessage, _
                                        objParameterInfo.OffMessage, _
                                        objCtl.ToolTip1, _
                                        objParameterInfo, _
                                        CConst.DoDispValueOnSpread.Yes)

        '' Enable(ctlNtpIpv6ServerAddressAutoObtain)
        objCtl.ctlNtpIpv6ServerAddressAutoObtain.InitControl(objParameterInfo.ManageOnMessage, _
                                        objParameterInfo.ManageOffMessage, _
                                        objCtl.ToolTip1, _
                                        objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        '' 服务器地址(ctlNtpServerAddress)
        objCtl.ctlNtpServerAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNtpServerAddress), _
                                               PsaInputText.ControlType.TextWord, _
                                               objCtl.ToolTip1, _
                                               objParameterInfo, _
                                               CConst.IsReadOnly.No, _
                                               CConst.DoDispValueOnSpread.Yes)

        '' 端口号
        objCtl.ctlNtpPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNtpPortNo), _
                                               PsaInputText.ControlType.TextNumberWidth, _
                                               objCtl.ToolTip1, _
                                               objParameterInfo, _
                                               CConst.IsReadOnly.No, _
                                               CConst.DoDispValueOnSpread.Yes)


        '' 自动时间设定/自动补正时间(ctlNtpAutoTimeSetting)
        objCtl.ctlNtpAutoTimeSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNtpPollingTime), _
                                                 PsaInputText.ControlType.TextNumberTime, _
                                                 objCtl.ToolTip1, _
                                                 objParameterInfo, _
                                                 objParameterInfo.OnMessage, _
                                                 objParameterInfo.OffMessage, _
                                                 CResource.GetResource("ColumnName_NtpPollingTime", "", ""), _
                                                 CConst.DoControlEnable.Yes, _
                                                 CConst.IsReadOnly.No, _
                                                 CConst.DoDispValueOnSpread.Yes)


        ' Only the local reference is dropped; the prepared controls remain on the page.
        objCtl = Nothing

    End Sub

    ''' <summary>
    ''' 项目定数取得
    ''' </summary>
    ''' <param name="enmType">时间补正</param>
    ''' <returns>项目情报object</returns>
    ''' <remarks></remarks>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
        ' Unlike the TCP socket version, every case returns the DefDeviceInfoDetail_Ntp item
        ' directly, with no copy and no change to Necessary.
        With Define.Validater.DefDeviceInfoDetail_Ntp
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlNtpEnable
                    Return .Enable

                Case CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain
                    Return .Ipv6ServerAddressAutoObtain

                Case CConst.TypeAdminSetting.ctlNtpServerAddress
                    Return .ServerAddress

                Case CConst.TypeAdminSetting.ctlNtpPortNo
                    Return .PortNo

                Case CConst.TypeAdminSetting.ctlNtpAutoTimeSetting
                    Return .AutoTimeSetting

                Case CConst.TypeAdminSetting.ctlNtpPollingTime
                    ' This is the item InitControl hands to the combined automatic time control;
                    ' for example, GetDefineItem(ctlNtpPollingTime) returns .PollingTime.
                    Return .PollingTime

                Case Else

            End Select
        End With
        ' Reached only for types outside the six NTP cases. The three types InitControl requests
        ' all have a Return above.
        Return Nothing
    End Function

End Class
End Namespace
