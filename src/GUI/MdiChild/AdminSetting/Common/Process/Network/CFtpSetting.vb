' Maps each FTP-related admin setting kind (proxy address, proxy port, FTP sending switch, FTP
' port, timeout, FTP server switch) onto the matching child control of an MfpFtpSetting form. This
' lets callers that hold only a Control and a CConst.TypeAdminSetting value read, locate, show,
' initialize or save that setting. Every control-facing method first runs the control through
' GetControlType, which casts it. GetDefaultData reads the supplied CDeviceAdminSetting instead of
' the form. InitControl gives each child control its define item or on/off captions, the shared
' ToolTip1 and the caller's parameter info, and GUIToObject leaves the copy back into the settings
' object to the form itself.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' Has no fields; every member is Shared and acts only on the control or settings object passed
    ''' in, so nothing is carried over between calls.
    ''' </summary>
    Public Class CFtpSetting

#Region "Private Methods"
        ''' <summary>
        ''' GetControlType
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpFtpSetting
            ' CType is a checked cast: a control that is not an MfpFtpSetting or a type derived
            ' from it raises InvalidCastException, and Nothing comes back as Nothing, so the With
            ' blocks in the callers would then fail on the first member access.
            Return CType(objControl, MfpFtpSetting)
        End Function
#End Region

#Region "Public Methods"
        ''' <summary>
        ''' GetDisplayData
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns>string</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Stays empty when enmType is none of the six FTP kinds, because the Select Case below
            ' has no Case Else, so callers get "" rather than an error.
            Dim strValue As String = ""

            With GetControlType(objControl)
                ' Each branch reads GetValue from one child control, so for example ctlProxyPortNo
                ' yields .ctlProxyPortNo.GetValue(); GetDisplayValue below walks the same six
                ' controls but calls GetText instead.
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlProxyServerAddress
                        strValue = .ctlProxyServerAddress.GetValue()

                    Case CConst.TypeAdminSetting.ctlProxyPortNo
                        strValue = .ctlProxyPortNo.GetValue()

                    Case CConst.TypeAdminSetting.ctlFtpSending
                        strValue = .ctlFtpSending.GetValue()

                    Case CConst.TypeAdminSetting.ctlFtpPortNo
                        strValue = .ctlFtpPortNo.GetValue()

                    Case CConst.TypeAdminSetting.ctlFtpTimeOut
                        strValue = .ctlFtpTimeOut.GetValue()

                    Case CConst.TypeAdminSetting.ctlFtpServer
                        strValue = .ctlFtpServer.GetValue()

                End Select
            End With
            Return strValue
        End Function

        ''' <summary>
        ''' GetDisplayValue
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns>string</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Same six-way mapping and the same "" fallback for unknown kinds as GetDisplayData,
            ' differing only in calling GetText on each control rather than GetValue.
            Dim strValue As String = ""

            With GetControlType(objControl)
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlProxyServerAddress
                        strValue = .ctlProxyServerAddress.GetText()

                    Case CConst.TypeAdminSetting.ctlProxyPortNo
                        strValue = .ctlProxyPortNo.GetText()

                    Case CConst.TypeAdminSetting.ctlFtpSending
                        strValue = .ctlFtpSending.GetText()

                    Case CConst.TypeAdminSetting.ctlFtpPortNo
                        strValue = .ctlFtpPortNo.GetText()

                    Case CConst.TypeAdminSetting.ctlFtpTimeOut
                        strValue = .ctlFtpTimeOut.GetText()

                    Case CConst.TypeAdminSetting.ctlFtpServer
                        strValue = .ctlFtpServer.GetText()

                End Select
            End With
            Return strValue
        End Function

        ''' <summary>
        ''' GetControl
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <returns>Control</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            ' Hands back the child control itself so the caller can act on it directly.
            With GetControlType(objControl)
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlProxyServerAddress
                        Return .ctlProxyServerAddress

                    Case CConst.TypeAdminSetting.ctlProxyPortNo
                        Return .ctlProxyPortNo

                    Case CConst.TypeAdminSetting.ctlFtpSending
                        Return .ctlFtpSending

                    Case CConst.TypeAdminSetting.ctlFtpPortNo
                        Return .ctlFtpPortNo

                    Case CConst.TypeAdminSetting.ctlFtpTimeOut
                        Return .ctlFtpTimeOut

                    Case CConst.TypeAdminSetting.ctlFtpServer
                        Return .ctlFtpServer

                    ' Any kind outside the six returns Nothing, so callers must check the result
                    ' before using it.
                    Case Else
                        Return Nothing
                End Select
            End With
        End Function

        ''' <summary>
        ''' GetDefaultData
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting"></param>
        ''' <param name="enmType"></param>
        ''' <param name="objControl"></param>
        ''' <returns>string</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
            ' The value comes from the supplied CDeviceAdminSetting rather than from the form's
            ' controls, and kinds outside the six return "".
            Dim strValue As String = ""
            ' Only the member path of the selected kind is read, so for example ctlProxyPortNo
            ' touches NetworkSetting.FtpClient.Proxy.PortNo and nothing else.
            With objOriginalDeviceAdminSetting.NetworkSetting
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlProxyServerAddress
                        strValue = .FtpClient.Proxy.ServerAddress

                    Case CConst.TypeAdminSetting.ctlProxyPortNo
                        strValue = .FtpClient.Proxy.PortNo

                    ' Both switch kinds are turned into text with ToString(): ctlFtpSending reads
                    ' FtpClient.IsEnable, while ctlFtpServer further down reads the separate Ftpd
                    ' section.
                    Case CConst.TypeAdminSetting.ctlFtpSending
                        strValue = .FtpClient.IsEnable.ToString()

                    Case CConst.TypeAdminSetting.ctlFtpPortNo
                        strValue = .FtpClient.PortNo

                    Case CConst.TypeAdminSetting.ctlFtpTimeOut
                        strValue = .FtpClient.TimeOut

                    Case CConst.TypeAdminSetting.ctlFtpServer
                        ' This is the only kind taken from Ftpd; the other five all come from
                        ' FtpClient or its Proxy.
                        strValue = .Ftpd.IsEnable.ToString()

                End Select
            End With
            Return strValue
        End Function

        ''' <summary>
        ''' VisibleTargetPanel
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            ' Only ever sets Visible to True for the chosen control. Nothing here hides a control,
            ' and an unknown kind leaves every control as it was.
            With GetControlType(objControl)
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlProxyServerAddress
                        .ctlProxyServerAddress.Visible = True

                    Case CConst.TypeAdminSetting.ctlProxyPortNo
                        .ctlProxyPortNo.Visible = True

                    Case CConst.TypeAdminSetting.ctlFtpSending
                        .ctlFtpSending.Visible = True

                    Case CConst.TypeAdminSetting.ctlFtpPortNo
                        .ctlFtpPortNo.Visible = True

                    Case CConst.TypeAdminSetting.ctlFtpTimeOut
                        .ctlFtpTimeOut.Visible = True

                    Case CConst.TypeAdminSetting.ctlFtpServer
                        .ctlFtpServer.Visible = True

                End Select
            End With
        End Sub

        ''' <summary>
        ''' GUIToObject
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="objDeviceAdminSetting"></param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            With GetControlType(objControl)
                ' The copy from controls into the settings object happens in the form's own
                ' GUIToObject; this method adds no per-kind work and simply forwards the caller's
                ' settings object.
                .GUIToObject(objDeviceAdminSetting)
            End With
        End Sub

        ''' <summary>
        ''' InitControl
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="objParameterInfo"></param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
            ' Every control here gets the same ToolTip1, the caller's parameter info and
            ' DoDispValueOnSpread.Yes. The four text inputs are also passed IsReadOnly.No, and
            ' their define items come from GetDefineItem.
            With GetControlType(objControl)
                .ctlProxyServerAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlProxyServerAddress), _
                                                   PsaInputText.ControlType.Normal, _
                                                   .ToolTip1, _
                                                   objParameterInfo, _
                                                   CConst.IsReadOnly.No, _
                                                   CConst.DoDispValueOnSpread.Yes)

                ' The two port numbers and the timeout use ControlType.TextNumber, while the proxy
                ' address above uses ControlType.Normal.
                .ctlProxyPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlProxyPortNo), _
                                            PsaInputText.ControlType.TextNumber, _
                                            .ToolTip1, _
                                            objParameterInfo, _
                                            CConst.IsReadOnly.No, _
                                            CConst.DoDispValueOnSpread.Yes)

                ' The two switch controls take their on/off captions from objParameterInfo instead
                ' of a define item, and GetDefineItem is not called for ctlFtpSending or
                ' ctlFtpServer here.
                .ctlFtpSending.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                                           .ToolTip1, _
                                           objParameterInfo, _
                                           CConst.DoDispValueOnSpread.Yes)

                .ctlFtpPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlFtpPortNo), _
                                          PsaInputText.ControlType.TextNumber, _
                                          .ToolTip1, _
                                          objParameterInfo, _
                                          CConst.IsReadOnly.No, _
                                          CConst.DoDispValueOnSpread.Yes)

                .ctlFtpTimeOut.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlFtpTimeOut), _
                                           PsaInputText.ControlType.TextNumber, _
                                           .ToolTip1, _
                                           objParameterInfo, _
                                           CConst.IsReadOnly.No, _
                                           CConst.DoDispValueOnSpread.Yes)

                ' ctlFtpServer is set up exactly like ctlFtpSending, with the same captions; this
                ' overload takes no read-only flag.
                .ctlFtpServer.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, _
                                          .ToolTip1, _
                                          objParameterInfo, _
                                          CConst.DoDispValueOnSpread.Yes)
            End With
        End Sub

        ''' <summary>
        ''' Get DefineItem
        ''' </summary>
        ''' <param name="enmType"></param>
        ''' <returns>CDefineItem</returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
            ' Looks the item up in DefDeviceInfoDetail_FtpClient. ctlFtpSending maps to its Enable
            ' item, while ctlFtpServer and any unknown kind return Nothing; InitControl only calls
            ' this for the four text inputs.
            With DefDeviceInfoDetail_FtpClient
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlProxyServerAddress
                        Return .Proxy.ServerAddress

                    Case CConst.TypeAdminSetting.ctlProxyPortNo
                        Return .Proxy.PortNo

                    Case CConst.TypeAdminSetting.ctlFtpSending
                        Return .Enable

                    Case CConst.TypeAdminSetting.ctlFtpPortNo
                        Return .PortNo

                    Case CConst.TypeAdminSetting.ctlFtpTimeOut
                        Return .TimeOut

                    Case CConst.TypeAdminSetting.ctlFtpServer
                        Return Nothing

                    Case Else
                        Return Nothing

                End Select
            End With
        End Function
#End Region

    End Class
End Namespace
