Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    '''<summary>
    ''' DNS設定部品へのインターフェースクラス
    '''</summary>
    Public Class CDnsSetting

#Region "プライベートメソッド"

        '''<summary>
        '''引数の型変換メソッド
        '''</summary>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpDnsSetting
            ' DirectCast does no conversion, so the control must be an MfpDnsSetting or derive
            ' from it, otherwise InvalidCastException is thrown. Nothing passes through as
            ' Nothing, and the caller then fails on its first member access. Every public method
            ' here depends on this cast, and GetDefaultData calls it only for the host name case.
            Return DirectCast(objControl, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpDnsSetting)
        End Function

#End Region

#Region "パブリックメソッド"

        '''<summary>
        '''表示データの取得
        '''</summary>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, _
                                              ByVal enmType As CConst.TypeAdminSetting) As String
            ' Starts empty so that a type with no case below, such as ctlDnsDomainName, returns an
            ' empty string rather than Nothing.
            Dim strDisplayData As String = ""
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpDnsSetting = GetControlType(objControl)
            ' Reads GetValue from the sub-control matching enmType. GetDisplayValue below runs the
            ' same ten cases with GetText instead, so both methods must be changed together when a
            ' DNS item is added.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDnsHostName
                    strDisplayData = CtlMfp.ctlDnsHostName.GetValue
                Case CConst.TypeAdminSetting.ctlDnsDomainAutoObtain
                    strDisplayData = CtlMfp.ctlDnsDomainAutoObtain.GetValue
                Case CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain
                    strDisplayData = CtlMfp.ctlDnsSearchDomainAutoObtain.GetValue
                Case CConst.TypeAdminSetting.ctlDnsServerAutoObtain
                    strDisplayData = CtlMfp.ctlDnsServerAutoObtain.GetValue
                Case CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain
                    strDisplayData = CtlMfp.ctlIpv6DnsServerAutoObtain.GetValue
                Case CConst.TypeAdminSetting.ctlDNSServerSetting1
                    strDisplayData = CtlMfp.ctlDNSServerSetting1.GetValue
                Case CConst.TypeAdminSetting.ctlDNSServerSetting2
                    strDisplayData = CtlMfp.ctlDNSServerSetting2.GetValue
                Case CConst.TypeAdminSetting.ctlDNSServerSetting3
                    strDisplayData = CtlMfp.ctlDNSServerSetting3.GetValue
                Case CConst.TypeAdminSetting.ctlDynamicDnsSetting
                    strDisplayData = CtlMfp.ctlDynamicDnsSetting.GetValue
                Case CConst.TypeAdminSetting.ctlLlmnr
                    strDisplayData = CtlMfp.ctlLlmnr.GetValue
            End Select
            ' Clears only the local reference; the composite control and its sub-controls stay as
            ' they are.
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''表示データの取得
        '''</summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, _
                                               ByVal enmType As CConst.TypeAdminSetting) As String
            ' Same ten cases and empty-string fallback as GetDisplayData; the only difference is
            ' that each case reads GetText rather than GetValue.
            Dim strDisplayData As String = ""
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpDnsSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDnsHostName
                    strDisplayData = CtlMfp.ctlDnsHostName.GetText
                Case CConst.TypeAdminSetting.ctlDnsDomainAutoObtain
                    strDisplayData = CtlMfp.ctlDnsDomainAutoObtain.GetText
                Case CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain
                    strDisplayData = CtlMfp.ctlDnsSearchDomainAutoObtain.GetText
                Case CConst.TypeAdminSetting.ctlDnsServerAutoObtain
                    strDisplayData = CtlMfp.ctlDnsServerAutoObtain.GetText
                Case CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain
                    strDisplayData = CtlMfp.ctlIpv6DnsServerAutoObtain.GetText
                Case CConst.TypeAdminSetting.ctlDNSServerSetting1
                    strDisplayData = CtlMfp.ctlDNSServerSetting1.GetText
                Case CConst.TypeAdminSetting.ctlDNSServerSetting2
                    strDisplayData = CtlMfp.ctlDNSServerSetting2.GetText
                Case CConst.TypeAdminSetting.ctlDNSServerSetting3
                    strDisplayData = CtlMfp.ctlDNSServerSetting3.GetText
                Case CConst.TypeAdminSetting.ctlDynamicDnsSetting
                    strDisplayData = CtlMfp.ctlDynamicDnsSetting.GetText
                Case CConst.TypeAdminSetting.ctlLlmnr
                    strDisplayData = CtlMfp.ctlLlmnr.GetText
            End Select
            CtlMfp = Nothing

            Return strDisplayData
        End Function

        '''<summary>
        '''部品取得
        '''</summary>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control
            Dim CtlMfp As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpDnsSetting = GetControlType(objControl)
            Select Case enmType
                ' Each case returns at once, so the reset and the Return Nothing below run only
                ' when enmType has no case here.
                Case CConst.TypeAdminSetting.ctlDnsHostName
                    Return CtlMfp.ctlDnsHostName
                Case CConst.TypeAdminSetting.ctlDnsDomainAutoObtain
                    Return CtlMfp.ctlDnsDomainAutoObtain
                Case CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain
                    Return CtlMfp.ctlDnsSearchDomainAutoObtain
                Case CConst.TypeAdminSetting.ctlDnsServerAutoObtain
                    Return CtlMfp.ctlDnsServerAutoObtain
                Case CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain
                    Return CtlMfp.ctlIpv6DnsServerAutoObtain
                Case CConst.TypeAdminSetting.ctlDNSServerSetting1
                    Return CtlMfp.ctlDNSServerSetting1
                Case CConst.TypeAdminSetting.ctlDNSServerSetting2
                    Return CtlMfp.ctlDNSServerSetting2
                Case CConst.TypeAdminSetting.ctlDNSServerSetting3
                    Return CtlMfp.ctlDNSServerSetting3
                Case CConst.TypeAdminSetting.ctlDynamicDnsSetting
                    Return CtlMfp.ctlDynamicDnsSetting
                Case CConst.TypeAdminSetting.ctlLlmnr
                    Return CtlMfp.ctlLlmnr
            End Select
            CtlMfp = Nothing

            ' Callers get Nothing for any item outside the ten DNS members and must check for it
            ' before using the result.
            Return Nothing
        End Function

        '''<summary>
        '''デフォルトで表示される文字を設定する
        '''</summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Windows.Forms.Control) As String
            Dim strDefaultData As String = ""
            ' Reads from the setting object passed in, not from the form, so the result comes from
            ' that object whatever the controls currently show. A Nothing argument, or a Nothing
            ' link in the NetworkSetting.TcpipGeneral.Dns chain, throws NullReferenceException
            ' here.
            With objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlDnsHostName
                        ' The host name control builds one combined value from five fields: the
                        ' host name, the domain name and search domain entries 0, 1 and 2.
                        ' DnsSearchDomainList must therefore hold at least three entries or the
                        ' indexing fails. This is also why the domain name and search domain names
                        ' need no cases of their own.
                        strDefaultData = GetControlType(objControl).ctlDnsHostName.CreateValueList(.HostName, .DomainName, .DnsSearchDomainList(0).DomainName, .DnsSearchDomainList(1).DomainName, .DnsSearchDomainList(2).DomainName)
                    Case CConst.TypeAdminSetting.ctlDnsDomainAutoObtain
                        ' Boolean settings become text through ToString, giving "True" or "False".
                        strDefaultData = .IsDnsDomainAutoObtain.ToString
                    Case CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain
                        strDefaultData = .IsDnsSearchDomainAutoObtain.ToString
                    Case CConst.TypeAdminSetting.ctlDnsServerAutoObtain
                        strDefaultData = .IsDnsServerAutoObtain.ToString
                    Case CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain
                        strDefaultData = .IsIpv6DnsServerAutoObtain.ToString
                    Case CConst.TypeAdminSetting.ctlDNSServerSetting1
                        ' Servers 1 to 3 read DNSServerList indexes 0 to 2, so the list needs at
                        ' least as many entries as the highest server number requested. Asking for
                        ' ctlDNSServerSetting3 with a two-entry list fails on index 2.
                        strDefaultData = .DNSServerList(0).IpAddress
                    Case CConst.TypeAdminSetting.ctlDNSServerSetting2
                        strDefaultData = .DNSServerList(1).IpAddress
                    Case CConst.TypeAdminSetting.ctlDNSServerSetting3
                        strDefaultData = .DNSServerList(2).IpAddress
                    Case CConst.TypeAdminSetting.ctlDynamicDnsSetting
                        strDefaultData = .IsDynamicDnsSetting.ToString
                    Case CConst.TypeAdminSetting.ctlLlmnr
                        strDefaultData = .IsLlmnr.ToString
                End Select
            End With
            ' Returns an empty string for items without a case, the same fallback the display
            ' methods use.
            Return strDefaultData
        End Function

        '''<summary>
        ''' 指定した項目の表示制御を行う
        '''</summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)
            ' The cast runs before the Select, so a wrong control type throws even when enmType
            ' has no case.
            Dim objParts As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpDnsSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDnsHostName
                    ' This method only shows controls: no case sets Visible to False, and a type
                    ' without a case leaves every sub-control unchanged, so no path here hides a
                    ' sub-control.
                    objParts.ctlDnsHostName.Visible = True
                Case CConst.TypeAdminSetting.ctlDnsDomainAutoObtain
                    objParts.ctlDnsDomainAutoObtain.Visible = True
                Case CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain
                    objParts.ctlDnsSearchDomainAutoObtain.Visible = True
                Case CConst.TypeAdminSetting.ctlDnsServerAutoObtain
                    objParts.ctlDnsServerAutoObtain.Visible = True
                Case CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain
                    objParts.ctlIpv6DnsServerAutoObtain.Visible = True
                Case CConst.TypeAdminSetting.ctlDNSServerSetting1
                    objParts.ctlDNSServerSetting1.Visible = True
                Case CConst.TypeAdminSetting.ctlDNSServerSetting2
                    objParts.ctlDNSServerSetting2.Visible = True
                Case CConst.TypeAdminSetting.ctlDNSServerSetting3
                    objParts.ctlDNSServerSetting3.Visible = True
                Case CConst.TypeAdminSetting.ctlDynamicDnsSetting
                    objParts.ctlDynamicDnsSetting.Visible = True
                Case CConst.TypeAdminSetting.ctlLlmnr
                    objParts.ctlLlmnr.Visible = True
            End Select
            objParts = Nothing
        End Sub

        '''<summary>
        ''' GUIからオブジェクトへの展開
        '''</summary>
        Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
            ' The whole composite copies its inputs into the setting object in one call, not item
            ' by item. The parameter is ByRef, so a replacement object reaches the caller only if
            ' MfpDnsSetting.GUIToObject also takes it by reference.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        '''<summary>
        '''コントロールの初期化処理
        '''</summary>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control, _
                                      ByVal objParameterInfo As CParameterInfo)
            ' GetControlType runs once for the With block, so a wrong control type fails before
            ' any sub-control is initialized.
            With GetControlType(objControl)
                ' The host name control receives three definitions, for the host name, the domain
                ' name and the first search domain, matching the value that GetDefaultData builds.
                ' Only one search domain definition is passed, although that value holds three
                ' search domain entries. Every sub-control shares the composite's ToolTip1 and
                ' passes DoDispValueOnSpread.Yes.
                .ctlDnsHostName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDnsHostName), GetDefineItem(CConst.TypeAdminSetting.ctlDnsDomainName), GetDefineItem(CConst.TypeAdminSetting.ctlDnsSearchDomainName1), .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' On/off items receive the parameter info's OnMessage and OffMessage as their two
                ' texts.
                .ctlDnsDomainAutoObtain.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlDnsSearchDomainAutoObtain.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlDnsServerAutoObtain.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlIpv6DnsServerAutoObtain.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                ' The three server fields are editable Normal inputs (IsReadOnly.No). Through
                ' GetDefineItem, all three use the same IP address definition.
                .ctlDNSServerSetting1.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDNSServerSetting1), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlDNSServerSetting2.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDNSServerSetting2), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlDNSServerSetting3.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDNSServerSetting3), PsaInputText.ControlType.Normal, .ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
                .ctlDynamicDnsSetting.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
                .ctlLlmnr.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, .ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            End With
        End Sub

        '''<summary>
        '''定義情報を取得する
        '''</summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' The Dns definition node is read once, and each case returns one of its leaf items.
            Dim objDefine = Define.Validater.DefDeviceInfoDetail_TcpipGeneral.Dns
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDnsHostName
                    Return objDefine.HostName
                ' All three server settings return the same ServerList.Server.IpAddress item, one
                ' definition for every list entry. Changing it changes the rules for all three
                ' fields.
                Case CConst.TypeAdminSetting.ctlDNSServerSetting1
                    Return objDefine.ServerList.Server.IpAddress
                Case CConst.TypeAdminSetting.ctlDNSServerSetting2
                    Return objDefine.ServerList.Server.IpAddress
                Case CConst.TypeAdminSetting.ctlDNSServerSetting3
                    Return objDefine.ServerList.Server.IpAddress
                Case CConst.TypeAdminSetting.ctlDnsDomainName
                    Return objDefine.DomainName
                Case CConst.TypeAdminSetting.ctlDnsSearchDomainName1
                    ' ctlDnsSearchDomainName2 and ctlDnsSearchDomainName3 have no case and fall
                    ' through to Nothing.
                    Return objDefine.DnsSearchDomainList.DnsSearchDomain.DomainName
            End Select
            ' Any other item, including every on/off setting, has no definition here and yields
            ' Nothing. InitControl asks only for the six items handled above.
            Return Nothing
        End Function

#End Region

    End Class
End Namespace
