' Ties eight WebDAV settings to the child controls of an MfpWebDavSetting panel: enable, host,
' port, user, timeout, character set, certificate checks and chunked sending. Each public method
' casts the incoming Control through GetControlType and selects on the setting type, so the enum
' value chooses both the control and the stored field. GetDisplayData reads the current control
' values. GetDefaultData builds the matching string from the original device settings, and for the
' two composite items it asks the panel's own controls to format the stored parts. InitControl
' binds each control to definition items from GetDefineItem, and GUIToObject delegates saving back
' to the panel.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
Public Class CWebDavSetting

#Region " GetControl "
    ''' <summary>
    ''' CType throws InvalidCastException unless the control really is an MfpWebDavSetting. This
    ''' includes the objControl passed to GetDefaultData for the user and certificate cases.
    ''' </summary>
    Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As AdminSetting.Network.MfpWebDavSetting
        Return CType(objControl, AdminSetting.Network.MfpWebDavSetting)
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

        ' Stays empty for any setting type not listed below, so unrelated types produce an empty
        ' string.
        Dim strValue As String = ""
        Dim objDetailControl As AdminSetting.Network.MfpWebDavSetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebDavEnable
                ' No lowercasing is applied here. GetDefaultData also leaves CStr(IsEnable) as
                ' "True" or "False", so both sides keep the same case.
                strValue = objDetailControl.ctlWebDavEnable.GetValue()
            Case CConst.TypeAdminSetting.ctlWebDavHost
                strValue = objDetailControl.ctlWebDavHost.GetValue()
            Case CConst.TypeAdminSetting.ctlWebDavPort
                strValue = objDetailControl.ctlWebDavPort.GetValue()
            Case CConst.TypeAdminSetting.ctlWebDavUser
                ' The user control is a composite, so its single value string covers several
                ' stored fields. GetDefaultData builds the stored equivalent through this same
                ' control's CreateValueList.
                strValue = objDetailControl.ctlWebDavUser.GetValue()
            Case CConst.TypeAdminSetting.ctlWebDavTimeout
                strValue = objDetailControl.ctlWebDavTimeout.GetValue()
            Case CConst.TypeAdminSetting.ctlWebDavCharSet
                strValue = objDetailControl.ctlWebDavCharSet.GetValue()
            Case CConst.TypeAdminSetting.ctlWebDavCheckCertificate
                ' Also a composite control: one value string stands for the five certificate
                ' verification flags.
                strValue = objDetailControl.ctlWebDavCheckCertificate.GetValue()
            Case CConst.TypeAdminSetting.ctlWebDavChunkSend
                strValue = objDetailControl.ctlWebDavChunkSend.GetValue()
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
        Dim objDetailControl As AdminSetting.Network.MfpWebDavSetting = GetControlType(objControl)

        ' Same mapping as GetDisplayData, but each control's GetText is read instead of GetValue.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebDavEnable
                strValue = objDetailControl.ctlWebDavEnable.GetText()
            Case CConst.TypeAdminSetting.ctlWebDavHost
                strValue = objDetailControl.ctlWebDavHost.GetText()
            Case CConst.TypeAdminSetting.ctlWebDavPort
                strValue = objDetailControl.ctlWebDavPort.GetText()
            Case CConst.TypeAdminSetting.ctlWebDavUser
                strValue = objDetailControl.ctlWebDavUser.GetText()
            Case CConst.TypeAdminSetting.ctlWebDavTimeout
                strValue = objDetailControl.ctlWebDavTimeout.GetText()
            Case CConst.TypeAdminSetting.ctlWebDavCharSet
                strValue = objDetailControl.ctlWebDavCharSet.GetText()
            Case CConst.TypeAdminSetting.ctlWebDavCheckCertificate
                strValue = objDetailControl.ctlWebDavCheckCertificate.GetText()
            Case CConst.TypeAdminSetting.ctlWebDavChunkSend
                strValue = objDetailControl.ctlWebDavChunkSend.GetText()
        End Select
        objDetailControl = Nothing
        Return strValue
    End Function
    Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control _
                                    , ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
        ' Handles only the eight items that own a control. ctlWebDavPassword and the five
        ' verification sub-items fall to Case Else and return Nothing, because they live inside
        ' the user and certificate controls.
        Dim objDetailControl As AdminSetting.Network.MfpWebDavSetting = GetControlType(objControl)
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebDavEnable
                Return objDetailControl.ctlWebDavEnable
            Case CConst.TypeAdminSetting.ctlWebDavHost
                Return objDetailControl.ctlWebDavHost
            Case CConst.TypeAdminSetting.ctlWebDavPort
                Return objDetailControl.ctlWebDavPort
            Case CConst.TypeAdminSetting.ctlWebDavUser
                Return objDetailControl.ctlWebDavUser
            Case CConst.TypeAdminSetting.ctlWebDavTimeout
                Return objDetailControl.ctlWebDavTimeout
            Case CConst.TypeAdminSetting.ctlWebDavCharSet
                Return objDetailControl.ctlWebDavCharSet
            Case CConst.TypeAdminSetting.ctlWebDavCheckCertificate
                Return objDetailControl.ctlWebDavCheckCertificate
            Case CConst.TypeAdminSetting.ctlWebDavChunkSend
                Return objDetailControl.ctlWebDavChunkSend
            ' Returns Nothing for unhandled types, so callers must check the result before use.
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
        ' Returns an empty string when enmType matches no case below.
        Dim strValue As String = ""
        ' The original values are read from NetworkSetting.WebDav. Its Proxy and
        ' VerificationStrength members are dereferenced below, so they must be non-null for the
        ' cases that use them.
        Dim objOriginalDeviceNetworkSetting As DataObjectV511s.Device.AdminSetting.Network.CWebDavSetting = objOriginalDeviceAdminSetting.NetworkSetting.WebDav

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebDavEnable
                ' CStr of a Boolean gives "True" or "False" and is kept in that case, as
                ' GetDisplayData also does no lowercasing.
                strValue = CStr(objOriginalDeviceNetworkSetting.IsEnable)
            Case CConst.TypeAdminSetting.ctlWebDavHost
                ' Host and port come from the Proxy sub-object, not from the WebDAV object itself,
                ' matching how GetDefineItem maps the same two types.
                strValue = objOriginalDeviceNetworkSetting.Proxy.ServerAddress
            Case CConst.TypeAdminSetting.ctlWebDavPort
                strValue = objOriginalDeviceNetworkSetting.Proxy.PortNo
            Case CConst.TypeAdminSetting.ctlWebDavUser
                ' Lets the panel's user control build the combined string from user name, password
                ' flag and password, so the layout is decided by the control and not here. For
                ' this case objControl must be the MfpWebDavSetting panel, or the cast fails.
                strValue = GetControlType(objControl).ctlWebDavUser _
                            .CreateValueList(objOriginalDeviceNetworkSetting.Proxy.UserName _
                                            , objOriginalDeviceNetworkSetting.Proxy.IsPasswordEnable _
                                            , objOriginalDeviceNetworkSetting.Proxy.Password)
            Case CConst.TypeAdminSetting.ctlWebDavTimeout
                strValue = objOriginalDeviceNetworkSetting.TimeOut
            Case CConst.TypeAdminSetting.ctlWebDavCharSet
                strValue = objOriginalDeviceNetworkSetting.CertificationCharSet
            Case CConst.TypeAdminSetting.ctlWebDavCheckCertificate
                ' The five verification flags go in a fixed order: expiration date, CN, key
                ' directions, chain, lapse confirmation. InitControl passes their definition items
                ' in the same order, so keep both lists in step when adding or moving a flag.
                strValue = GetControlType(objControl).ctlWebDavCheckCertificate _
                    .CreateValueList(objOriginalDeviceNetworkSetting.VerificationStrength.IsExpirationDate _
                                    , objOriginalDeviceNetworkSetting.VerificationStrength.IsCN _
                                    , objOriginalDeviceNetworkSetting.VerificationStrength.IsKeyDirections _
                                    , objOriginalDeviceNetworkSetting.VerificationStrength.IsChain _
                                    , objOriginalDeviceNetworkSetting.VerificationStrength.IsLapseConfirmation)
            Case CConst.TypeAdminSetting.ctlWebDavChunkSend
                ' Chunked sending is shown with the same unlowercased Boolean text as the enable
                ' flag.
                strValue = CStr(objOriginalDeviceNetworkSetting.IsChunkSendEnable)
        End Select
        objOriginalDeviceNetworkSetting = Nothing
        Return strValue
    End Function

    Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control _
                                         , ByVal enmType As CConst.TypeAdminSetting)

        Dim objDetailControl As AdminSetting.Network.MfpWebDavSetting = GetControlType(objControl)

        ' Only ever sets the matching control visible. Controls for other items are left as they
        ' were.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebDavEnable
                objDetailControl.ctlWebDavEnable.Visible = True
            Case CConst.TypeAdminSetting.ctlWebDavHost
                objDetailControl.ctlWebDavHost.Visible = True
            Case CConst.TypeAdminSetting.ctlWebDavPort
                objDetailControl.ctlWebDavPort.Visible = True
            Case CConst.TypeAdminSetting.ctlWebDavUser
                objDetailControl.ctlWebDavUser.Visible = True
            Case CConst.TypeAdminSetting.ctlWebDavTimeout
                objDetailControl.ctlWebDavTimeout.Visible = True
            Case CConst.TypeAdminSetting.ctlWebDavCharSet
                objDetailControl.ctlWebDavCharSet.Visible = True
            Case CConst.TypeAdminSetting.ctlWebDavCheckCertificate
                objDetailControl.ctlWebDavCheckCertificate.Visible = True
            Case CConst.TypeAdminSetting.ctlWebDavChunkSend
                objDetailControl.ctlWebDavChunkSend.Visible = True
        End Select

        objDetailControl = Nothing
    End Sub
#End Region

#Region " オブジェクト設定処理 "
    Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control _
                                , ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
        ' The panel's own GUIToObject does all copying into the settings object. The ByRef
        ' reference is passed through unchanged, so a replacement made there reaches the caller.
        GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
    End Sub

#End Region

#Region " 初期化処理 "

    Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control _
                                     , ByVal objParameterInfo As CParameterInfo)

        Dim objDetailControl As AdminSetting.Network.MfpWebDavSetting = GetControlType(objControl)

        'WebDAV機能可否
        With objDetailControl.ctlWebDavEnable
            ' Enable and chunk send are both on/off controls built from the same shared on/off
            ' messages. Neither uses a definition item.
            .InitControl(objParameterInfo.OnMessage _
                       , objParameterInfo.OffMessage _
                       , objDetailControl.ToolTip1 _
                       , objParameterInfo _
                       , CConst.DoDispValueOnSpread.Yes)
        End With

        'WebDAVタイムアウト時間
        With objDetailControl.ctlWebDavTimeout
            ' Timeout, host and port are each editable text boxes, bound to their own definition
            ' item from GetDefineItem.
            .InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavTimeout) _
                         , CConst.ControlType.TextBox _
                         , objDetailControl.ToolTip1 _
                         , objParameterInfo _
                         , CConst.IsReadOnly.No _
                         , CConst.DoDispValueOnSpread.Yes)
        End With

        'Proxy
        With objDetailControl.ctlWebDavHost
            .InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavHost) _
                         , CConst.ControlType.TextBox _
                         , objDetailControl.ToolTip1 _
                         , objParameterInfo _
                         , CConst.IsReadOnly.No _
                         , CConst.DoDispValueOnSpread.Yes)
        End With

        'ポート番号
        With objDetailControl.ctlWebDavPort
            .InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavPort) _
                         , CConst.ControlType.TextBox _
                         , objDetailControl.ToolTip1 _
                         , objParameterInfo _
                         , CConst.IsReadOnly.No _
                         , CConst.DoDispValueOnSpread.Yes)
        End With

        'Proxy認証
        With objDetailControl.ctlWebDavUser
            ' Proxy authentication takes two definition items: one for the user name and one for
            ' the password, fetched through ctlWebDavPassword. It also takes the
            ' ListColumn_UserName resource as its column title. ctlWebDavPassword has no control
            ' of its own and is used only to fetch this definition.
            .InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavUser) _
                        , GetDefineItem(CConst.TypeAdminSetting.ctlWebDavPassword) _
                        , objDetailControl.ToolTip1 _
                        , objParameterInfo _
                        , Library.CResource.GetResource("ListColumn_UserName", "", "") _
                        , CConst.DoDispValueOnSpread.Yes)
        End With

        ' 文字コード 
        With objDetailControl.ctlWebDavCharSet
            ' Character set is a choice control whose entries come from
            ' Utility.CAdmin.GetCertificationCharSetItemList.
            .InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavCharSet) _
                        , Utility.CAdmin.GetCertificationCharSetItemList _
                        , objDetailControl.ToolTip1 _
                        , objParameterInfo _
                        , CConst.DoDispValueOnSpread.Yes)
        End With

        ' 証明書検証
        With objDetailControl.ctlWebDavCheckCertificate
            ' The certificate control receives one definition per verification flag, in the order
            ' that GetDefaultData passes the stored flags to CreateValueList.
            .InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWebDavExpirationDate) _
                         , GetDefineItem(CConst.TypeAdminSetting.ctlWebDavCN) _
                         , GetDefineItem(CConst.TypeAdminSetting.ctlWebDavKeyDirections) _
                         , GetDefineItem(CConst.TypeAdminSetting.ctlWebDavChain) _
                         , GetDefineItem(CConst.TypeAdminSetting.ctlWebDavLapseConfirmation) _
                         , objDetailControl.ToolTip1 _
                         , objParameterInfo _
                         , CConst.DoDispValueOnSpread.Yes)
        End With

        ' 分割送信
        With objDetailControl.ctlWebDavChunkSend
            .InitControl(objParameterInfo.OnMessage _
                       , objParameterInfo.OffMessage _
                       , objDetailControl.ToolTip1 _
                       , objParameterInfo _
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

        Dim objDefineItems As Define.Objects.DeviceInfoDetail.CWebDavSetting
        ' Definitions are fetched from Define.Validater.DefDeviceInfoDetail_WebDav on every call.
        objDefineItems = Define.Validater.DefDeviceInfoDetail_WebDav

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWebDavEnable
                Return objDefineItems.Enable
            Case CConst.TypeAdminSetting.ctlWebDavTimeout
                Return objDefineItems.TimeOut
            Case CConst.TypeAdminSetting.ctlWebDavHost
                ' Host, port, user and password definitions sit under the Proxy sub-object of the
                ' definition, mirroring the stored settings.
                Return objDefineItems.Proxy.ServerAddress
            Case CConst.TypeAdminSetting.ctlWebDavPort
                Return objDefineItems.Proxy.PortNo
            Case CConst.TypeAdminSetting.ctlWebDavUser
                Return objDefineItems.Proxy.UserName
            Case CConst.TypeAdminSetting.ctlWebDavPassword
                Return objDefineItems.Proxy.Password
            Case CConst.TypeAdminSetting.ctlWebDavCharSet
                Return objDefineItems.CertificationCharSet
            ' Visual Basic cases do not fall through, so this type leaves the Select and returns
            ' Nothing. The certificate control gets its definitions through the five sub-item
            ' cases below.
            Case CConst.TypeAdminSetting.ctlWebDavCheckCertificate
            Case CConst.TypeAdminSetting.ctlWebDavExpirationDate
                Return objDefineItems.VerificationStrength.ExpirationDate
            Case CConst.TypeAdminSetting.ctlWebDavCN
                Return objDefineItems.VerificationStrength.CN
            Case CConst.TypeAdminSetting.ctlWebDavKeyDirections
                Return objDefineItems.VerificationStrength.KeyDirections
            Case CConst.TypeAdminSetting.ctlWebDavChain
                Return objDefineItems.VerificationStrength.Chain
            Case CConst.TypeAdminSetting.ctlWebDavLapseConfirmation
                Return objDefineItems.VerificationStrength.LapseConfirmation
        End Select

        objDefineItems = Nothing

        ' Reached for ctlWebDavCheckCertificate, ctlWebDavChunkSend and any other unmatched type.
        ' InitControl never requests these, since chunk send uses on/off messages instead.
        Return Nothing
    End Function
#End Region

End Class
End Namespace
