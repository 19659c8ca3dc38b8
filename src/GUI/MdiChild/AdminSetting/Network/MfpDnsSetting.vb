' Shows and edits a device's DNS settings (host and domain names, auto-obtain switches, three DNS
' servers, dynamic DNS and LLMNR) as a list of items, where picking an item shows the one editor
' control for it. Setup runs in two stages: the constructor builds the helper control object and
' lays out the editors, and the Load event copies the device's DNS values into the editors, fills
' the list and only then attaches change handlers. Each editor change is passed to the helper
' together with its setting type. GUIToObject copies the editor values back into a caller-supplied
' admin-setting object.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Network
Public Class MfpDnsSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Built in myInit with the message box title from the parameter info.
    ''' </summary>
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' Helper that owns the list view and the per-setting panels; every list, visibility and change
    ''' operation on this form goes through it.
    ''' </summary>
    Private myControl As CControl
    ''' <summary>
    ''' Setting types in list-row order; the selection handler reads it by the selected row index,
    ''' so row positions and entries must line up.
    ''' </summary>
    Private myTypeList() As CConst.TypeAdminSetting

    ''' <summary>
    ''' イニシャライズ処理
    ''' </summary>
    ''' <param name="_DeviceManagementInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <param name="_ParameterInfo"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
        ByVal _DeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, _
        ByVal _ParameterInfo As CParameterInfo)
        ' The base class stores the device management info, device info and parameter info, which
        ' this form later reads as m_DeviceInfo and m_ParameterInfo.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' Designer controls must exist before myInit, which hands lstSetting, the title labels and
        ' the editor controls to the helpers.
        Me.InitializeComponent()
        Me.myInit()
    End Sub

    ''' <summary>
    ''' イニシャライズ処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        ' The helper gets the admin settings from DeviceDataB02 and the list view, with -1 as its
        ' last argument; ReviewSubItem passes the same -1 back later.
        Me.myMessageBox = New CMessageBox(Me.m_ParameterInfo.MessageBoxTitle)

        ' コントロールクラスのインスタンス生成
        Me.myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, _
                                     Me.lstSetting, Me.m_ParameterInfo, -1)

        ' フォームにスタイルを適用
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)

        ' フォームコントロールの初期化
        CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Me.lblDetail)

        ' タブナンバーにしたがって選択処理をする
        Me.myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType, m_ParameterInfo, Nothing)

        ' 各種コントロールの初期位置を合わせる
        Me.AllInitialize()

        ' Called after InitControl and AllInitialize; the list has no rows until InitForm runs
        ' from the Load event.
        Me.myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' リストビューのアイテムを初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()
        ' The ten CreateViewSubItem calls run inside Begin/EndUpdateListView, with the same
        ' myTypeList each time, so rows are added as one batch.
        With Me.myControl
            .BeginUpdateListView()

            ' Each call pairs a column-name key with its setting type, and the call order sets the
            ' row order the selection handler relies on.
            .CreateViewSubItem("ColumnName_DnsHostName", CConst.TypeAdminSetting.ctlDnsHostName, myTypeList)
            .CreateViewSubItem("ColumnName_DnsDomainAutoObtain", CConst.TypeAdminSetting.ctlDnsDomainAutoObtain, myTypeList)
            .CreateViewSubItem("ColumnName_DnsSearchDomainAutoObtain", CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain, myTypeList)
            .CreateViewSubItem("ColumnName_DnsServerAutoObtain", CConst.TypeAdminSetting.ctlDnsServerAutoObtain, myTypeList)
            .CreateViewSubItem("ColumnName_Ipv6DnsServerAutoObtain", CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain, myTypeList)
            .CreateViewSubItem("ColumnName_DNSServerSetting1", CConst.TypeAdminSetting.ctlDNSServerSetting1, myTypeList)
            .CreateViewSubItem("ColumnName_DNSServerSetting2", CConst.TypeAdminSetting.ctlDNSServerSetting2, myTypeList)
            .CreateViewSubItem("ColumnName_DNSServerSetting3", CConst.TypeAdminSetting.ctlDNSServerSetting3, myTypeList)
            .CreateViewSubItem("ColumnName_DynamicDnsSetting", CConst.TypeAdminSetting.ctlDynamicDnsSetting, myTypeList)
            .CreateViewSubItem("ColumnName_Llmnr", CConst.TypeAdminSetting.ctlLlmnr, myTypeList)

            .EndUpdateListView()
        End With
    End Sub

    ''' <summary>
    ''' 機器情報を表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()
        ' Values are read from DeviceData, not from the DeviceDataB02 object the helper was built
        ' with in myInit.
        Dim dns As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CDns = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns

        ' DNS関連
        ctlDnsHostName.SetData(dns.HostName, dns.DomainName, dns.DnsSearchDomainList(0).DomainName, dns.DnsSearchDomainList(1).DomainName, dns.DnsSearchDomainList(2).DomainName)
        ' Indexes 0 to 2 of DnsSearchDomainList and DNSServerList are read directly, so each list
        ' must already hold at least three entries or the lookup throws.
        ctlDnsDomainAutoObtain.SetData(dns.IsDnsDomainAutoObtain)
        ctlDnsSearchDomainAutoObtain.SetData(dns.IsDnsSearchDomainAutoObtain)
        ctlDnsServerAutoObtain.SetData(dns.IsDnsServerAutoObtain)
        ctlIpv6DnsServerAutoObtain.SetData(dns.IsIpv6DnsServerAutoObtain)
        ctlDNSServerSetting1.SetData(dns.DNSServerList(0).IpAddress)
        ctlDNSServerSetting2.SetData(dns.DNSServerList(1).IpAddress)
        ctlDNSServerSetting3.SetData(dns.DNSServerList(2).IpAddress)
        ctlDynamicDnsSetting.SetData(dns.IsDynamicDnsSetting)
        ctlLlmnr.SetData(dns.IsLlmnr)
        ' The list rows are built only after every editor holds its value.
        InitForm()

        ' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' GUIの情報を機器情報に変換して返す
    ''' </summary>
    ''' <param name="objDeviceAdminSetting"></param>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        Dim dns As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CDns = objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns
        ' Mirror of ObjectToGUI, with the same members and list indexes, writing into the Dns
        ' object of the caller's settings rather than into m_DeviceInfo.
        ctlDnsHostName.GetData(dns.HostName, dns.DomainName, dns.DnsSearchDomainList(0).DomainName, dns.DnsSearchDomainList(1).DomainName, dns.DnsSearchDomainList(2).DomainName)
        ctlDnsDomainAutoObtain.GetData(dns.IsDnsDomainAutoObtain)
        ctlDnsSearchDomainAutoObtain.GetData(dns.IsDnsSearchDomainAutoObtain)
        ctlDnsServerAutoObtain.GetData(dns.IsDnsServerAutoObtain)
        ctlIpv6DnsServerAutoObtain.GetData(dns.IsIpv6DnsServerAutoObtain)
        ' Like ObjectToGUI, this needs at least three entries in DNSServerList and
        ' DnsSearchDomainList of the target object.
        ctlDNSServerSetting1.GetData(dns.DNSServerList(0).IpAddress)
        ctlDNSServerSetting2.GetData(dns.DNSServerList(1).IpAddress)
        ctlDNSServerSetting3.GetData(dns.DNSServerList(2).IpAddress)

        ' Dynamic DNS and LLMNR come last, matching their order in ObjectToGUI.
        ctlDynamicDnsSetting.GetData(dns.IsDynamicDnsSetting)
        ctlLlmnr.GetData(dns.IsLlmnr)
    End Sub

    ''' <summary>
    ''' ListView内で選択中の項目が変わったときの処理を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lstSetting.SelectedIndexChanged

        ' When the selection is cleared the count is 0, so nothing happens and the last shown
        ' editor stays visible.
        If Me.lstSetting.SelectedIndices.Count > 0 Then
            ' 全てのユーザコントロールを非表示にする
            AllOff()
            ' リストが選択されたのでユーザコントロールを表示する処理を実行
            Me.myControl.VisibleTargetPanel(Me.myTypeList(Me.lstSetting.SelectedIndices(0)))

        End If
    End Sub

#Region " GUIの値が変わった時に機器情報に値を設定する処理 "

    ''' <summary>
    ''' ユーザコントロール表示OFF
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllOff()

        ' Hides all ten editors so that only the one chosen by VisibleTargetPanel is shown. All of
        ' them share the same filled area set in AllInitialize.
        Me.ctlDnsHostName.Visible = False
        Me.ctlDnsDomainAutoObtain.Visible = False
        Me.ctlDnsSearchDomainAutoObtain.Visible = False
        Me.ctlDnsServerAutoObtain.Visible = False
        Me.ctlIpv6DnsServerAutoObtain.Visible = False
        Me.ctlDNSServerSetting1.Visible = False
        Me.ctlDNSServerSetting2.Visible = False
        Me.ctlDNSServerSetting3.Visible = False
        Me.ctlDynamicDnsSetting.Visible = False
        Me.ctlLlmnr.Visible = False
    End Sub

    ''' <summary>
    ''' ユーザコントロール初期位置設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllInitialize()
        ' Every editor fills its parent, so they overlap in one space, and the hide-then-show step
        ' in the selection handler decides which one the user sees.
        Me.ctlDnsHostName.Dock = DockStyle.Fill
        Me.ctlDnsDomainAutoObtain.Dock = DockStyle.Fill
        Me.ctlDnsSearchDomainAutoObtain.Dock = DockStyle.Fill
        Me.ctlDnsServerAutoObtain.Dock = DockStyle.Fill
        Me.ctlIpv6DnsServerAutoObtain.Dock = DockStyle.Fill
        Me.ctlDNSServerSetting1.Dock = DockStyle.Fill
        Me.ctlDNSServerSetting2.Dock = DockStyle.Fill
        Me.ctlDNSServerSetting3.Dock = DockStyle.Fill
        Me.ctlDynamicDnsSetting.Dock = DockStyle.Fill
        Me.ctlLlmnr.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' ユーザコントロールのイベントをハンドリングするイベントハンドラをアドオン
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddHandlerProcess()

        ' Wired only after ObjectToGUI has loaded the values, so any DataChanged raised while
        ' loading does not reach DataChengedProcess.
        AddHandler ctlDnsHostName.DataChanged, AddressOf ctlDnsHostName_DataChanged
        AddHandler ctlDnsDomainAutoObtain.DataChanged, AddressOf ctlDnsDomainAutoObtain_DataChanged
        AddHandler ctlDnsSearchDomainAutoObtain.DataChanged, AddressOf ctlDnsSearchDomainAutoObtain_DataChanged
        AddHandler ctlDnsServerAutoObtain.DataChanged, AddressOf ctlDnsServerAutoObtain_DataChanged
        AddHandler ctlIpv6DnsServerAutoObtain.DataChanged, AddressOf ctlIpv6DnsServerAutoObtain_DataChanged
        AddHandler ctlDNSServerSetting1.DataChanged, AddressOf ctlDNSServerSetting1_DataChanged
        AddHandler ctlDNSServerSetting2.DataChanged, AddressOf ctlDNSServerSetting2_DataChanged
        AddHandler ctlDNSServerSetting3.DataChanged, AddressOf ctlDNSServerSetting3_DataChanged
        AddHandler ctlDynamicDnsSetting.DataChanged, AddressOf ctlDynamicDnsSetting_DataChanged
        AddHandler ctlLlmnr.DataChanged, AddressOf ctlLlmnr_DataChanged

    End Sub

    ''' <summary>
    ''' DNS関連のコントロールオブジェクトのイベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlDnsHostName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Every handler below follows this pattern: the editor's own setting type, the parameter
        ' info and the device info go to DataChengedProcess, and sender and e are not used.
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDnsHostName, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Domain auto-obtain switch changed.
    ''' </summary>
    Private Sub ctlDnsDomainAutoObtain_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDnsDomainAutoObtain, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Search domain auto-obtain switch changed.
    ''' </summary>
    Private Sub ctlDnsSearchDomainAutoObtain_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' IPv4 DNS server auto-obtain switch changed.
    ''' </summary>
    Private Sub ctlDnsServerAutoObtain_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDnsServerAutoObtain, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' IPv6 DNS server auto-obtain switch changed.
    ''' </summary>
    Private Sub ctlIpv6DnsServerAutoObtain_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain, m_ParameterInfo, m_DeviceInfo)
    End Sub


    ''' <summary>
    ''' First DNS server changed; entries 2 and 3 below differ only in the type passed.
    ''' </summary>
    Private Sub ctlDNSServerSetting1_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDNSServerSetting1, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Second DNS server changed.
    ''' </summary>
    Private Sub ctlDNSServerSetting2_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDNSServerSetting2, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Third DNS server changed.
    ''' </summary>
    Private Sub ctlDNSServerSetting3_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDNSServerSetting3, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Dynamic DNS switch changed.
    ''' </summary>
    Private Sub ctlDynamicDnsSetting_DataChanged(ByVal sender As System.Object, ByVal e As EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlDynamicDnsSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' LLMNR switch changed.
    ''' </summary>
    Private Sub ctlLlmnr_DataChanged(ByVal sender As System.Object, ByVal e As EventArgs)
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlLlmnr, m_ParameterInfo, m_DeviceInfo)
    End Sub


#End Region

    ''' <summary>
    ''' Loading the device values happens here rather than in the constructor, so it runs when the
    ''' form is first shown.
    ''' </summary>
    Private Sub MfpAdminSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' Loads the editors, builds the list rows and attaches the change handlers, in that order.
        Me.ObjectToGUI()
    End Sub

    ''' <summary>
    ''' Returns the edit flag worked out by the helper, passing the same -1 index used when the
    ''' helper was built.
    ''' </summary>
    Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        Return Me.myControl.ReviewSubItem(-1)
    End Function

End Class
End Namespace
