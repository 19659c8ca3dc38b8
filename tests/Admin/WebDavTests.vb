Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main

Namespace Admin
   ''' <summary>
   ''' The Web Dav panel on a new printer: it opens, and chunked sending switched on reaches the
   ''' settings.
   ''' </summary>
   Public Class WebDavTests
      Inherits Global.Tests.Main.PrinterTestBase

      <Fact>
      Public Sub ANewPrintersPanelTakesChunkedSending()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim ctlChunk As Control = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType, "ctlWebDavChunkSend")
         Dim chkChunk As CheckBox = ctlChunk.Controls.Find("chkData_Acs", True).OfType(Of CheckBox)().Single()
         Assert.False(chkChunk.Checked)
         chkChunk.Checked = True
         Assert.Equal("True", DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.IsChunkSendEnable)
      End Sub

   End Class
End Namespace
