' Links generic admin-setting logic to the TCP socket page. Each public Shared method takes the
' page as a plain Control, casts it to MfpTcpSocketSetting through GetControlType, and chooses a
' child control by the CConst.TypeAdminSetting value. Callers can read a setting's value or shown
' text, get or show its control, or read the same setting from the device's CDeviceAdminSetting.
' InitControl prepares the children from CParameterInfo messages and from definition items picked
' by GetDefineItem. ASCII mode and its port number share one combined control. Writing the page
' back into the settings object is left to the page's own GUIToObject.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Logic
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network

''' <summary>
''' The class has no fields and no instance members. Everything is Shared and works only on the page
''' passed in, so two pages never share state through this class.
''' </summary>
Public Class CTcpSocketSetting
    ''' <summary>
    ''' 超过后戻り控件转换器
    ''' </summary>
    ''' <param name="objControl">控件</param>
    ''' <returns>转换控件</returns>
    ''' <remarks></remarks>
    Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As MfpTcpSocketSetting
        ' DirectCast does no conversion, so any other control type throws InvalidCastException
        ' here. Nothing passes through unchanged and fails later, on the caller's first member
        ' access.
        Return DirectCast(objControl, MfpTcpSocketSetting)
    End Function

    ''' <summary>
    ''' 画面显示设定值取得
    ''' </summary>
    ''' <param name="objControl">设定画面</param>
    ''' <param name="enmType">类型 </param>
    ''' <returns>画面设定值</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As String
        ' Starts empty so that an unmatched type, including the ASCII mode port number, yields an
        ' empty string rather than Nothing.
        Dim strValue As String = ""
        Dim objCtl As MfpTcpSocketSetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlTcpSocketEnable
                ' GetValue is read here, while GetDisplayValue reads GetText from the same
                ' controls. The two Select blocks list the same types and need to be kept in step.
                strValue = objCtl.ctlTcpSocketEnable.GetValue
            Case CConst.TypeAdminSetting.ctlTcpSocketPortNo
                strValue = objCtl.ctlTcpSocketPortNo.GetValue
            Case CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl
                strValue = objCtl.ctlTcpSocketUserSslTsl.GetValue
            Case CConst.TypeAdminSetting.ctlTcpSocketSslPortNo
                strValue = objCtl.ctlTcpSocketSslPortNo.GetValue
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiMode
                strValue = objCtl.ctlTcpSocketAsciiMode.GetValue
            ' The port number lives inside the combined ctlTcpSocketAsciiMode control, so asking
            ' for it alone leaves the result empty.
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo

            Case Else
                ' 无处理
        End Select
        ' Clears only the local reference; the page and its controls are not touched.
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
        Dim objCtl As MfpTcpSocketSetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlTcpSocketEnable
                ' Same dispatch as GetDisplayData, but GetText returns the text the control shows,
                ' so the result can differ from GetDisplayData for the same setting.
                strValue = objCtl.ctlTcpSocketEnable.GetText
            Case CConst.TypeAdminSetting.ctlTcpSocketPortNo
                strValue = objCtl.ctlTcpSocketPortNo.GetText
            Case CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl
                strValue = objCtl.ctlTcpSocketUserSslTsl.GetText
            Case CConst.TypeAdminSetting.ctlTcpSocketSslPortNo
                strValue = objCtl.ctlTcpSocketSslPortNo.GetText
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiMode
                strValue = objCtl.ctlTcpSocketAsciiMode.GetText
            Case CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo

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
        ' Each matching case returns from inside the With block. Every other type, including the
        ' ASCII mode port number, falls through to Return Nothing, so callers must allow for
        ' Nothing.
        With GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlTcpSocketEnable
                    Return .ctlTcpSocketEnable
                Case CConst.TypeAdminSetting.ctlTcpSocketPortNo
                    Return .ctlTcpSocketPortNo
                Case CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl
                    Return .ctlTcpSocketUserSslTsl
                Case CConst.TypeAdminSetting.ctlTcpSocketSslPortNo
                    Return .ctlTcpSocketSslPortNo
                Case CConst.TypeAdminSetting.ctlTcpSocketAsciiMode
                    Return .ctlTcpSocketAsciiMode
                Case CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo

                Case Else
                    ' 无处理
            End Select
        End With

        Return Nothing
    End Function

    ''' <summary>
    ''' 设备设定值获取
    ''' </summary>
    ''' <param name="objOriginalDeviceAdminSetting">设定objection</param>
    ''' <param name="enmType">类型</param>
    ''' <param name="objControl">设定画面</param>
    ''' <returns>设备设定值</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                          ByVal enmType As CConst.TypeAdminSetting, _
                                          ByVal objControl As System.Windows.Forms.Control) As String
        ' Reads the device's stored settings, not the page. objControl is needed only for the
        ' ASCII mode case, whose combined value is built by the page's control.
        Dim strValue As String = ""
        ' The With expression is evaluated before the Select, so a setting object whose
        ' NetworkSetting is Nothing throws even for a type that would return an empty string.
        With objOriginalDeviceAdminSetting.NetworkSetting.TcpSocket
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlTcpSocketEnable
                    ' Flags are turned into text with ToString, while the port numbers are
                    ' assigned to the String result as they are.
                    strValue = .IsEnable.ToString
                Case CConst.TypeAdminSetting.ctlTcpSocketPortNo
                    strValue = .PortNo
                Case CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl
                    strValue = .IsUserSslTsl.ToString
                Case CConst.TypeAdminSetting.ctlTcpSocketSslPortNo
                    strValue = .SslPortNo
                Case CConst.TypeAdminSetting.ctlTcpSocketAsciiMode
                    ' ASCII模式和ASCII模式端口号的组合生成功能
                    strValue = GetControlType(objControl).ctlTcpSocketAsciiMode.CreateValueList(.IsAsciiMode, _
                                                                                                .AsciiModePortNo)
                ' There is no separate value: the port number is already folded into the ASCII
                ' mode value built above, so this case returns an empty string.
                Case CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo

                Case Else
                    ' 无处理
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
        ' Only sets Visible to True on the one matching control. Nothing here hides any control,
        ' and an unmatched type changes nothing.
        With GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlTcpSocketEnable
                    .ctlTcpSocketEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlTcpSocketPortNo
                    .ctlTcpSocketPortNo.Visible = True
                Case CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl
                    .ctlTcpSocketUserSslTsl.Visible = True
                Case CConst.TypeAdminSetting.ctlTcpSocketSslPortNo
                    .ctlTcpSocketSslPortNo.Visible = True
                Case CConst.TypeAdminSetting.ctlTcpSocketAsciiMode
                    .ctlTcpSocketAsciiMode.Visible = True
                Case CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo

                Case Else
                    ' 无处理
            End Select
        End With
    End Sub

    '拡張項目対応のため追加
    ''' <summary>
    ''' ObjectへParameterを設定する()
    ''' </summary>
    ''' <param name="objControl">設定値格納先オブジェクト</param>
    ''' <param name="objDeviceAdminSetting">設定値格納先オブジェクト</param>
    ''' <remarks></remarks>
    Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, _
                                  ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)

        ' This class maps no fields itself; the page's own GUIToObject moves its values into
        ' objDeviceAdminSetting, which is passed on ByRef.
        With GetControlType(objControl)
            .GUIToObject(objDeviceAdminSetting)
        End With

    End Sub

    ''' <summary>
    ''' 画面控件显示
    ''' </summary>
    ''' <param name="objControl">设定画面</param>
    ''' <param name="objParameterInfo">画面控件显示情报object</param>
    ''' <remarks></remarks>
    Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, _
                                  ByVal objParameterInfo As CParameterInfo)
        ' All five children share ToolTip1, objParameterInfo and DoDispValueOnSpread.Yes. The
        ' enable control uses OnMessage and OffMessage, while the UserSslTsl control uses the
        ' Manage messages. The port field is editable. The SSL port field is read-only, uses
        ' TextNumber10, and gets a definition whose Necessary flag GetDefineItem has cleared. The
        ' combined ASCII mode control gets the port-number definition, the Manage messages and the
        ' ColumnName_AsciiModePortNo resource text, so its input is set up from the port-number
        ' item.
        Dim objCtl As MfpTcpSocketSetting = GetControlType(objControl)

        '显示标签获取
        objCtl.ctlTcpSocketEnable.InitControl(objParameterInfo.OnMessage, _
                                              objParameterInfo.OffMessage, _
                                              objCtl.ToolTip1, _
                                              objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        ' 端口号文本输入框控件初期化
        objCtl.ctlTcpSocketPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlTcpSocketPortNo), _
                                              PsaInputText.ControlType.TextNumberWidth, _
                                              objCtl.ToolTip1, _
                                              objParameterInfo, _
                                              CConst.IsReadOnly.No, _
                                              CConst.DoDispValueOnSpread.Yes)

        ' SSL/TSL许可/随时端口文本输入框控件初期化
        objCtl.ctlTcpSocketUserSslTsl.InitControl(objParameterInfo.ManageOnMessage, _
                                                  objParameterInfo.ManageOffMessage, _
                                                  objCtl.ToolTip1, _
                                                  objParameterInfo, _
                                                  CConst.DoDispValueOnSpread.Yes)

        ' SSL/TSL端口号文本输入框控件初期化
        objCtl.ctlTcpSocketSslPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlTcpSocketSslPortNo), _
                                                 PsaInputText.ControlType.TextNumber10, _
                                                 objCtl.ToolTip1, _
                                                 objParameterInfo, CConst.IsReadOnly.Yes, CConst.DoDispValueOnSpread.Yes)


        ' ASCII模式/端口号1初期化(文本/コ输入框控件初期化)
        objCtl.ctlTcpSocketAsciiMode.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo), _
                                                 PsaInputText.ControlType.TextNumberWidth, _
                                                 objCtl.ToolTip1, _
                                                 objParameterInfo, _
                                                 objParameterInfo.ManageOnMessage, _
                                                 objParameterInfo.ManageOffMessage, _
                                                 CResource.GetResource("ColumnName_AsciiModePortNo", "", ""), _
                                                 CConst.DoControlEnable.Yes, _
                                                 CConst.IsReadOnly.No, _
                                                 CConst.DoDispValueOnSpread.Yes)

        ' Only the local reference is cleared; the initialised controls stay with the page.
        objCtl = Nothing

    End Sub

    '''<summary>
    '''项目取得
    '''</summary>
    '''<param name="enmType">TCP Socket</param> 
    '''<returns>项目情报Object</returns>
    '''<remarks></remarks>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
        ' These two locals hold adjusted copies; all other listed types return the
        ' DefDeviceInfoDetail_TcpSocket items as they are.
        Dim objUserSslTsl, objSslPortNo As CDefineItem
        With Define.Validater.DefDeviceInfoDetail_TcpSocket
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlTcpSocketEnable
                    Return .Enable
                Case CConst.TypeAdminSetting.ctlTcpSocketPortNo
                    Return .PortNo
                Case CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl
                    ' Necessary is cleared on the object returned by Copy, not on .UserSslTsl
                    ' itself, so the item handed back is marked not required.
                    objUserSslTsl = .UserSslTsl.Copy
                    With objUserSslTsl
                        .Necessary = False
                    End With
                    Return objUserSslTsl
                Case CConst.TypeAdminSetting.ctlTcpSocketSslPortNo
                    ' The SSL port gets the same treatment. For example, InitControl's call with
                    ' ctlTcpSocketSslPortNo receives the copy with Necessary = False for its
                    ' read-only field.
                    objSslPortNo = .SslPortNo.Copy
                    With objSslPortNo
                        .Necessary = False
                    End With
                    Return objSslPortNo
                Case CConst.TypeAdminSetting.ctlTcpSocketAsciiMode
                    Return .AsciiMode
                Case CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo
                    ' InitControl passes this port-number item, not .AsciiMode, to the combined
                    ' ASCII mode control.
                    Return .AsciiModePortNo

                ' The certificate types from here down have no item in this class. Like any
                ' unlisted type, they end at Return Nothing.
                Case CConst.TypeAdminSetting.ctlTcpSocketCheckCertificate

                Case CConst.TypeAdminSetting.ctlTcpSocketCN

                Case CConst.TypeAdminSetting.ctlTcpSocketKeyDirections

                Case CConst.TypeAdminSetting.ctlTcpSocketChain

                Case CConst.TypeAdminSetting.ctlTcpSocketLapseConfirmation

                Case Else

            End Select
        End With
        ' Each type InitControl asks for (port, SSL port, ASCII mode port) has its own Return
        ' above, so that call never gets Nothing.
        Return Nothing
    End Function

End Class
End Namespace
