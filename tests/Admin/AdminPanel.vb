Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DevData = DRADEVIO.bt.psa.v4.DataObjectV511s
Imports Permanent = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter
Imports Network = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

Namespace Admin
   ''' <summary>
   ''' One administrator panel as the device window opens it: the definitions read as the window
   ''' reads them, the parameter info with its window, the panel made by AbstractMfpView.CreateView
   ''' for its tree node on the device that the test built, shown on a form.
   ''' </summary>
   Friend Class AdminPanel
      Implements IDisposable

      Public ReadOnly Device As DevData.CDevice
      Public ReadOnly Param As CParameterInfo
      Public ReadOnly View As AbstractMfpView
      Private ReadOnly myForm As New Form
      Private ReadOnly myWindow As Form
      Private ReadOnly myTree As TreeView

      ''' <summary>The device as loaded: what the panel edits (DeviceData) starts as the printer's values (DeviceDataB02).</summary>
      Public Sub New(ByVal enmNode As CCtrPh10PluginTypes.FunctionTreeNodeType, ByVal objDevice As DevData.CDevice)
         InitDefines()
         objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
         Device = objDevice
         Dim objMgmt As New CDeviceManagementInfo
         For Each eFunc As CEnumDefine.EFunction In [Enum].GetValues(GetType(CEnumDefine.EFunction))
            objMgmt.LoadConfigList.Add(New CLoadConfig With {.FunctionKind = eFunc, .DoLoad = True, .CanOperate = True, .DoWrite = True})
         Next
         Param = New CParameterInfo(objMgmt, "", Global.Tests.Define.DefinitionFilesTests.DataFolder(), "", objDevice)
         ' The device window, holding the device and its tree, as the parameter info's window.
         Dim objWindow As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.FDeviceView(New CCtrPh10Plugin())
         objWindow.TargetDevice = objDevice
         objWindow.TargetDeviceManagementInfo = objMgmt
         myWindow = objWindow
         myTree = CType(objWindow.Controls.Find("treFunc", True)(0), TreeView)
         Param.FDeviceView = objWindow
         ' As the device window's tree selection does: the view made for its node, kept in the
         ' parameter info's view array at the node's place.
         View = AbstractMfpView.CreateView(enmNode, objMgmt, objDevice, Param)
         Dim aryViews(Param.FunctionValueArray.Length - 1) As AbstractMfpView
         aryViews(Array.IndexOf(Param.FunctionValueArray, enmNode)) = View
         Param.SelectedFunction = enmNode
         ' The tree's administrator node, with the panel's node under it, as the window adds them.
         Dim objRoot As TreeNode = AddNode(myTree.Nodes, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType)
         Dim objNode As TreeNode = objRoot
         If enmNode <> CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType Then objNode = AddNode(objRoot.Nodes, enmNode)
         myTree.SelectedNode = objNode
         Param.AbstractMfpView = aryViews
         myForm.Controls.Add(View)
         myForm.Show()
      End Sub

      Private Function AddNode(ByVal objNodes As TreeNodeCollection, ByVal enmNode As CCtrPh10PluginTypes.FunctionTreeNodeType) As TreeNode
         Dim intItem As Integer = Array.IndexOf(Param.FunctionValueArray, enmNode)
         Dim objNode As TreeNode = objNodes.Add(Param.FunctionStringArray(intItem))
         objNode.NodeFont = myTree.Font
         objNode.Tag = enmNode
         Param.FunctionNodeArray(intItem) = objNode
         Return objNode
      End Function

      ''' <summary>A device whose settings hold the rows every printer reports (SNMP users and communities, DNS servers and search domains, IP filtering ranges, RAW ports, weekly timer days, its name for web services).</summary>
      Public Shared Function NewDevice() As DevData.CDevice
         Dim objDevice As New DevData.CDevice
         With objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Snmp
            Utility.CAdmin.SettingDefaultUser(.UserList, 0, "Discovery")
            Utility.CAdmin.SettingDefaultUser(.UserList, 1, "ReadOnly")
            Utility.CAdmin.SettingDefaultUser(.UserList, 2, "ReadWrite")
            Utility.CAdmin.SettingDefaultCommunity(.CommunityList, 0, "ReadOnly")
            Utility.CAdmin.SettingDefaultCommunity(.CommunityList, 1, "ReadWrite")
         End With
         With objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns
            For i As Integer = 1 To 3
               .DNSServerList.Add(New Network.CDnsServer With {.IpAddress = "0.0.0.0"})
               .DnsSearchDomainList.Add(New Network.CDnsSearchDomain)
            Next
         End With
         objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService.WebService.FriendlyName = "MFP"
         With objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.IPFiltering
            For i As Integer = 1 To 5
               .Admission.AddressRangeList.Add(New Network.CFilteringAddressRange With {.Index = i.ToString, .StartAddress = "0.0.0.0", .EndAddress = "0.0.0.0"})
               .Rejection.AddressRangeList.Add(New Network.CFilteringAddressRange With {.Index = i.ToString, .StartAddress = "0.0.0.0", .EndAddress = "0.0.0.0"})
            Next
         End With
         With objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.WeeklyTimer
            For Each strDay As String In {"Sun", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat"}
               Dim objDay As New Permanent.CWeeklyTimerSetting With {.Week = strDay}
               objDay.OnTime.Hour = "8" : objDay.OnTime.Minute = "0" : objDay.OffTime.Hour = "20" : objDay.OffTime.Minute = "0"
               .WeeklyTimerSettingList.Add(objDay)
            Next
            .LunchTime.OnTime.Hour = "12" : .LunchTime.OnTime.Minute = "0" : .LunchTime.OffTime.Hour = "13" : .LunchTime.OffTime.Minute = "0"
         End With
         For i As Integer = 1 To 6
            objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.RawPort.PortSettingList.Add(New Network.CPortSetting With {.Index = i.ToString, .PortNo = (9099 + i).ToString})
         Next
         Return objDevice
      End Function

      ''' <summary>The definitions of the administrator settings, as the device window's initDefines reads them.</summary>
      Private Shared Sub InitDefines()
         Global.Tests.Define.DefinitionFilesTests.InitDefinitions()
         Validater.InitDevicePermanentSetting_Scan()
         Validater.InitDevicePermanentSetting_System()
         Validater.InitDevicePermanentSetting_Admin()
         Validater.InitDevicePermanentSetting_AppleTalk()
         Validater.InitDevicePermanentSetting_Bonjour()
         Validater.InitDevicePermanentSetting_DateTime()
         Validater.InitDevicePermanentSetting_Fax()
         Validater.InitDevicePermanentSetting_Filtering()
         Validater.InitDevicePermanentSetting_FtpClient()
         Validater.InitDevicePermanentSetting_Ipp()
         Validater.InitDevicePermanentSetting_Ldap()
         Validater.InitDevicePermanentSetting_MailReceive()
         Validater.InitDevicePermanentSetting_MailSend()
         Validater.InitDevicePermanentSetting_NetWare()
         Validater.InitDevicePermanentSetting_Ntp()
         Validater.InitDevicePermanentSetting_Power()
         Validater.InitDevicePermanentSetting_RawPort()
         Validater.InitDevicePermanentSetting_Snmp()
         Validater.InitDevicePermanentSetting_TcpipGeneral()
         Validater.InitDevicePermanentSetting_TcpSocket()
         Validater.InitDevicePermanentSetting_WeeklyTimer()
         Validater.InitDevicePermanentSetting_WindowsNetwork()
         Validater.InitDevicePermanentSetting_WorkingDayInf()
         Validater.InitDevicePermanentSetting_NetworkFax()
         Validater.InitDevicePermanentSetting_SMime()
         Validater.InitDevicePermanentSetting_ReferLicence()
         Validater.InitDevicePermanentSetting_MailReceiveSmtp()
         Validater.InitDevicePermanentSetting_WebDav()
         Validater.InitDevicePermanentSetting_WebDavServerSetting()
         Validater.InitDevicePermanentSetting_WebService()
      End Sub

      ''' <summary>The settings being edited, as the panel writes them.</summary>
      Public ReadOnly Property Setting As DevData.Device.CDeviceAdminSetting
         Get
            Return Device.DeviceData.DeviceAdminSetting
         End Get
      End Property

      ''' <summary>A control of the panel, found by its name as a user's click finds it.</summary>
      Public Function Part(Of T As Control)(ByVal strName As String, Optional ByVal objParent As Control = Nothing) As T
         Dim aryFound As Control() = If(objParent, View).Controls.Find(strName, True)
         Assert.NotEmpty(aryFound)
         Return CType(aryFound(0), T)
      End Function

      ''' <summary>The settings list's row for the item: status, name, value and result columns.</summary>
      Public Function Row(ByVal enmType As CConst.TypeAdminSetting) As ListViewItem
         ' The panel's own settings list, not a list control's list of the same name within it.
         Dim objList As ListView = View.Controls.Find("lstSetting", True).OfType(Of ListView)().OrderBy(Function(c) Depth(c)).First()
         Return objList.Items.Cast(Of ListViewItem)().First(Function(r) CType(r.Tag, CConst.TypeAdminSetting) = enmType)
      End Function

      ''' <summary>The panel's state as the tree shows it: Original, Modify (an edit) or NG (an error).</summary>
      Public Function State() As DevData.Device.Common.CEnumDefine.EEditFlag
         Return CObj(View).ReviewSubItem()
      End Function

      Private Function Depth(ByVal objControl As Control) As Integer
         Return If(objControl Is View, 0, 1 + Depth(objControl.Parent))
      End Function

      ''' <summary>The item's error in CErrorControl's list, or Nothing.</summary>
      Public Function ErrorOf(ByVal enmType As CConst.TypeAdminSetting) As AdminSetting.Common.ErrorList.CErrorItem
         For i As Integer = 0 To Param.AdminErrorList.Count - 1
            If Param.AdminErrorList(i).AdminType = enmType Then Return Param.AdminErrorList(i)
         Next
         Return Nothing
      End Function

      ''' <summary>
      ''' Presses the button, then, in the modal dialog it opens (named strDialog), lets fnFill fill in
      ''' the fields and presses the dialog's button of that name, as a user would.
      ''' </summary>
      Public Sub InDialog(ByVal objButton As Button, ByVal strDialog As String, ByVal fnFill As Action(Of Form), ByVal strPress As String)
         Dim objTimer As New Timer With {.Interval = 50}
         Dim objSeen As Form = Nothing
         AddHandler objTimer.Tick, Sub(s, e)
                                      Dim objTop As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
                                      If objTop Is Nothing OrElse objTop.Name <> strDialog Then Return
                                      ' Filled on the tick after the one that first sees it, once it has loaded.
                                      If objSeen IsNot objTop Then objSeen = objTop : Return
                                      objTimer.Stop()
                                      fnFill(objTop)
                                      Dim objPress As Button = objTop.Controls.Find(strPress, True).OfType(Of Button)().First()
                                      objTop.BeginInvoke(New MethodInvoker(AddressOf objPress.PerformClick))
                                   End Sub
         objTimer.Start()
         objButton.PerformClick()
         objTimer.Dispose()
      End Sub

      Public Sub Dispose() Implements IDisposable.Dispose
         myForm.Dispose()
         myWindow.Dispose()
      End Sub

   End Class
End Namespace
