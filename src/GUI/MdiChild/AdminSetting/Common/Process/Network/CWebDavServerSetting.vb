' Maps the three WebDAV server admin settings (enable, SSL and counter password) to the child
' controls of an MfpWebDavServerSetting panel and to the stored device configuration. Callers pass
' the panel as a plain Control. Each method casts it through GetControlType and then selects on
' the setting type, so one enum value picks both the control and the stored field. GetDisplayData
' builds a string from the on-screen controls, and GetDefaultData builds one in the same shape
' from the original device settings. InitControl binds each control to its definition item and
' messages, and GUIToObject hands saving back to the panel itself.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
Public Class CWebDavServerSetting


#Region " GetControl "
    ''' <summary>
    ''' CType throws InvalidCastException when any other control type is passed, so every public
    ''' method here needs the MfpWebDavServerSetting panel itself and not one of its children.
    ''' </summary>
    Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As AdminSetting.Network.MfpWebDavServerSetting
        Return CType(objControl, AdminSetting.Network.MfpWebDavServerSetting)
    End Function
    ''' <summary>
    ''' 表示・印刷用文字列生成
    ''' </summary>
    ''' <param name="objControl"></param>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control _
                                         , ByVal enmType As CConst.TypeAdminSetting) As String

        ' Stays empty when enmType is not one of the three server settings, so an unrelated type
        ' gives an empty string instead of an error.
        Dim strValue As String = ""
        Dim objDetailControl As AdminSetting.Network.MfpWebDavServerSetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebDavSvrEnable
                ' Lowercased so its case lines up with GetDefaultData, which lowercases
                ' CStr(IsEnable) to "true" or "false".
                strValue = objDetailControl.ctlWebDavSvrEnable.GetValue.ToLower()
            Case CConst.TypeAdminSetting.ctlWebDavSvrSSL
                strValue = objDetailControl.ctlWebDavSvrSSL.GetValue()
            Case CConst.TypeAdminSetting.ctlWebDavSvrPassword
                ' The password entry joins the checkbox state and the text. Checked with text abc
                ' gives "Trueabc". Unchecked gives "False" and ignores whatever text remains.
                ' GetDefaultData builds the same shape from IsCounterPasswordWrite and
                ' CounterPassword.
                If GetControlType(objControl).ctlWebDavSvrPassword.chkData_Acs.Checked() Then
                    strValue = GetControlType(objControl).ctlWebDavSvrPassword.chkData_Acs.Checked().ToString() & objDetailControl.ctlWebDavSvrPassword.txtItem.Text()
                Else
                    strValue = GetControlType(objControl).ctlWebDavSvrPassword.chkData_Acs.Checked().ToString()
                End If
        End Select
        objDetailControl = Nothing
        Return strValue
    End Function
    ''' <summary>
    ''' 画面表示用文字列生成
    ''' </summary>
    ''' <param name="objControl"></param>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control _
                                   , ByVal enmType As CConst.TypeAdminSetting) As String

        Dim strValue As String = ""
        Dim objDetailControl As AdminSetting.Network.MfpWebDavServerSetting = GetControlType(objControl)

        ' Differs from GetDisplayData by reading each control's GetText instead of GetValue, and
        ' by taking the password control's text as a whole instead of joining checkbox state and
        ' text here.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebDavSvrEnable
                strValue = objDetailControl.ctlWebDavSvrEnable.GetText()
            Case CConst.TypeAdminSetting.ctlWebDavSvrSSL
                strValue = objDetailControl.ctlWebDavSvrSSL.GetText()
            Case CConst.TypeAdminSetting.ctlWebDavSvrPassword
                strValue = objDetailControl.ctlWebDavSvrPassword.GetText()
        End Select
        objDetailControl = Nothing
        Return strValue
    End Function
    ''' <summary>
    ''' 設定項目からコントロールを取得する
    ''' </summary>
    ''' <param name="objControl"></param>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control _
                                    , ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
        Dim objDetailControl As AdminSetting.Network.MfpWebDavServerSetting = GetControlType(objControl)
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebDavSvrEnable
                Return objDetailControl.ctlWebDavSvrEnable
            Case CConst.TypeAdminSetting.ctlWebDavSvrSSL
                Return objDetailControl.ctlWebDavSvrSSL
            Case CConst.TypeAdminSetting.ctlWebDavSvrPassword
                Return objDetailControl.ctlWebDavSvrPassword
            ' Any setting type outside the three handled ones returns Nothing, so callers must
            ' check the result before using it.
            Case Else
                objDetailControl = Nothing
                Return Nothing
        End Select
    End Function
#End Region

#Region " 設定値取得処理 "
    ''' <summary>
    ''' 指定された設定項目のデフォルト値を返す
    ''' </summary>
    ''' <param name="objOriginalDeviceAdminSetting">構成情報のオリジナルの設定値</param>
    ''' <param name="enmType">設定項目</param>
    ''' <param name="objControl">表示対象の項目[項目単位を示すパネル]</param>
    ''' <returns>デフォルト値</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting _
                                        , ByVal enmType As CConst.TypeAdminSetting _
                                        , ByVal objControl As Windows.Forms.Control) As String
        ' Returns an empty string for unhandled types, as GetDisplayData does.
        Dim strValue As String = ""
        Dim objOriginalDeviceNetworkSetting As DataObjectV511s.Device.AdminSetting.Network.Parameter.CWebDavServerSetting
        ' Reads the original values through NetworkSetting.Http, so the admin setting, its
        ' NetworkSetting and its Http member must all be non-null.
        objOriginalDeviceNetworkSetting = objOriginalDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebDavSvrEnable
                ' CStr of a Boolean gives "True" or "False". Lowercasing turns this into "true" or
                ' "false" to match GetDisplayData.
                strValue = CStr(objOriginalDeviceNetworkSetting.IsEnable).ToLower()
            Case CConst.TypeAdminSetting.ctlWebDavSvrSSL
                strValue = objOriginalDeviceNetworkSetting.Ssl
            Case CConst.TypeAdminSetting.ctlWebDavSvrPassword
                ' Same format as the password case in GetDisplayData: the flag text, then the
                ' password only when the flag is set. For example, True with password abc gives
                ' "Trueabc", and False gives just "False".
                If objOriginalDeviceNetworkSetting.IsCounterPasswordWrite() Then
                    strValue = objOriginalDeviceNetworkSetting.IsCounterPasswordWrite().ToString() & objOriginalDeviceNetworkSetting.CounterPassword
                Else
                    strValue = objOriginalDeviceNetworkSetting.IsCounterPasswordWrite().ToString()
                End If
        End Select
        objOriginalDeviceNetworkSetting = Nothing
        Return strValue
    End Function

    Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control _
                                         , ByVal enmType As CConst.TypeAdminSetting)

        Dim objDetailControl As AdminSetting.Network.MfpWebDavServerSetting = GetControlType(objControl)

        ' Only ever sets the matching control visible. Controls for other items keep whatever
        ' visibility they already had.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebDavSvrEnable
                objDetailControl.ctlWebDavSvrEnable.Visible = True
            Case CConst.TypeAdminSetting.ctlWebDavSvrSSL
                objDetailControl.ctlWebDavSvrSSL.Visible = True
            Case CConst.TypeAdminSetting.ctlWebDavSvrPassword
                objDetailControl.ctlWebDavSvrPassword.Visible = True
        End Select

        objDetailControl = Nothing
    End Sub
#End Region

#Region " オブジェクト設定処理 "
    Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control _
                                , ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
        ' All copying from the controls into the settings object happens in the panel's own
        ' GUIToObject. The ByRef argument is passed straight through, so a replacement made by the
        ' panel reaches the caller.
        GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
    End Sub

#End Region

#Region " 初期化処理 "

    Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control _
                                     , ByVal objParameterInfo As CParameterInfo)

        Dim objDetailControl As AdminSetting.Network.MfpWebDavServerSetting = GetControlType(objControl)

        'WebDAVサーバー機能可否 OnOff
        With objDetailControl.ctlWebDavSvrEnable
            ' Enable is an on/off control. It takes the shared on/off messages from
            ' objParameterInfo instead of a definition item.
            .InitControl(objParameterInfo.OnMessage _
                       , objParameterInfo.OffMessage _
                       , objDetailControl.ToolTip1 _
                       , objParameterInfo _
                       , CConst.DoDispValueOnSpread.Yes)
        End With

        'SSL
        With objDetailControl.ctlWebDavSvrSSL
            ' SSL is a choice control whose entries come from Utility.CAdmin.GetWebDavSslItemList,
            ' paired with the SSL definition item from GetDefineItem.
            .InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavSvrSSL) _
                          , Utility.CAdmin.GetWebDavSslItemList _
                          , objDetailControl.ToolTip1 _
                          , objParameterInfo _
                          , CConst.DoDispValueOnSpread.Yes)
        End With

        'Counterパスワード設定
        With objDetailControl.ctlWebDavSvrPassword
            ' The counter password is created as an enabled, editable text box. It has its own
            ' manage on/off messages and takes its column title from the resource key
            ' ColumnName_WebDavServerPassword.
            .InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavSvrPassword) _
                        , CConst.ControlType.TextBox _
                        , objDetailControl.ToolTip1 _
                        , objParameterInfo _
                        , objParameterInfo.ManageOnMessage _
                        , objParameterInfo.ManageOffMessage _
                        , Library.CResource.GetResource("ColumnName_WebDavServerPassword", "", "") _
                        , CConst.DoControlEnable.Yes _
                        , CConst.IsReadOnly.No _
                        , CConst.DoDispValueOnSpread.Yes)
        End With

        objDetailControl = Nothing

    End Sub
    ''' <summary>
    ''' デバイス定義情報を取得する
    ''' </summary>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
        Dim objDefineItems As Define.Objects.DeviceInfoDetail.CWebDavServerSetting
        ' Definitions are fetched from Define.Validater.DefDeviceInfoDetail_WebDavServer on every
        ' call.
        objDefineItems = Define.Validater.DefDeviceInfoDetail_WebDavServer

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebDavSvrEnable
                Return objDefineItems.Enable
            Case CConst.TypeAdminSetting.ctlWebDavSvrSSL
                Return objDefineItems.Ssl
            Case CConst.TypeAdminSetting.ctlWebDavSvrPassword
                Return objDefineItems.CounterPassword
        End Select
        objDefineItems = Nothing
        ' Types with no case above return Nothing. InitControl only asks for the SSL and password
        ' entries, both of which have cases.
        Return Nothing
    End Function
#End Region

End Class
End Namespace
