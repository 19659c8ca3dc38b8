Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter
Imports NodeType = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.CCtrPh10PluginTypes.FunctionTreeNodeType

Namespace Main
   ''' <summary>
   ''' The device information panels of the window's tree (device, system, in/out devices,
   ''' counters): each shows what the printer answered to the load.
   ''' </summary>
   Public Class DeviceInfoTests
      Inherits PrinterTestBase

      <Fact>
      Public Sub EachDeviceInformationPanelShowsThePrintersValues()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         With objPrinter.Device
            .ModelName = "Model 4500"
            With .DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption
               .Hdd.IsInstalled = True
               ' The tray list and the counter list are emptied before their one entry is added.
               ' That entry is then the only one, which the Single() calls below rely on.
               .InputUnit.TrayList.Clear()
               .InputUnit.TrayList.Add(New CLoadingOption.CInputUnit.CTrayList.CTrayListItem With {.TrayID = "Tray3", .Type = "Lct"})
               .OutputUnit.OutputFunction.ZFold = "True"
            End With
            .AdminDeviceInfo.Counter.TotalCounterList.Clear()
            .AdminDeviceInfo.Counter.TotalCounterList.Add(New CTypeCounter With {.CounterType = "Document", .Count = "4711"})
         End With
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         ' An option shows as installed when its second column holds this resource text. The
         ' system, tray and output checks below all compare against it.
         Dim strInstalled As String = CResource.GetResource("Message_DeviceOption_Installed", "", "")

         ' Device: its model, and the time of its status.
         Dim lstBasicInfo As ListView = ShowPanel(Of ListView)(objView, NodeType.DeviceInfoRootType, "lstDeviceBasicInfo")
         ' Texts gives an item's text followed by its subitems in order. Row 3 of the basic info
         ' list must pair the model-name title with "Model 4500".
         Assert.Equal({CResource.GetResource("Message_ModelName"), "Model 4500"}, Texts(lstBasicInfo.Items(3)))
         ' The status group's title carries today's date in the current culture's short date
         ' format. The check therefore assumes the load and the assertion fall on the same day.
         Assert.StartsWith("Device Current Status (" & Today.ToString("d"), objView.Controls.Find("grpDeviceStatus", True).Single().Text)

         ' System: the hard disk.
         Dim lstSystem As ListView = ShowPanel(Of ListView)(objView, NodeType.DeviceSystemType, "lstDeviceOption")
         Assert.Equal({CResource.GetResource("Message_DeviceOption_HDD"), strInstalled}, Texts(lstSystem.Items(0)))

         ' In/out devices: the paper trays and the finishing options.
         Dim lstTrays As ListView = ShowPanel(Of ListView)(objView, NodeType.DeviceInOutputType, "lstDeviceOption")
         ' The single tray row must show the resource text for Tray3 and, beside it, the resource
         ' text for the Lct input type.
         Assert.Equal({CResource.GetResource("Message_DeviceOption_TrayID_Tray3", "", ""), CResource.GetResource("Message_DeviceOption_Input_Lct", "", "")}, Texts(lstTrays.Items.Cast(Of ListViewItem)().Single()))
         Dim lstOutput As ListView = CType(objView.Controls.Find("lstOutputFunction", True).Single(), ListView)
         ' Of all output functions, only those whose second column reads installed are taken.
         ' Since only ZFold was set, it must be the only one.
         Assert.Equal({CResource.GetResource("Message_DeviceOption_ZFold", "", "")}, lstOutput.Items.Cast(Of ListViewItem)().Where(Function(i) i.SubItems(1).Text = strInstalled).Select(Function(i) i.Text))

         ' Counters: the printer's total counter of documents.
         Dim lstCounters As ListView = ShowPanel(Of ListView)(objView, NodeType.DeviceCounterType, "lstCounterInfo")
         ' Counter names are listed with a two-space indent, so the expected pair includes it.
         ' Contains lets the document counter sit anywhere among the counter rows.
         Assert.Contains({"  " & CResource.GetResource("Message_Counter_TotalCounter_Document"), "4711"}, lstCounters.Items.Cast(Of ListViewItem)().Select(Function(i) Texts(i)))
      End Sub

   End Class
End Namespace
