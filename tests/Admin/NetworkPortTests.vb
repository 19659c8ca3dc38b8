Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine

Namespace Admin
   ''' <summary>
   ''' The RAW port panel: a port number outside its definition (1 to 65535) and a port number that
   ''' another port already uses are listed in CErrorControl's list against the port's item. The
   ''' FTP and TCP socket panels take a port number, every row of their lists named.
   ''' </summary>
   Public Class NetworkPortTests

      ''' <summary>
      ''' Finds the text box of a numbered RAW port item; the items are named ctlRawPort followed by
      ''' the port's number, so 2 gives ctlRawPort2.
      ''' </summary>
      Private Shared Function PortText(ByVal objPanel As AdminPanel, ByVal intPort As Integer) As PsaInputText
         Return objPanel.Part(Of PsaInputText)("txtItem", objPanel.Part(Of Control)("ctlRawPort" & intPort))
      End Function

      <Fact>
      Public Sub APortOutsideItsLimitIsListedAgainstItsItem()
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType, AdminPanel.NewDevice())
            PortText(objPanel, 2).Text = "65536"
            ' The out-of-range text still reaches the port's setting as typed; the check records
            ' an error entry and does not reject the value.
            Assert.Equal("65536", objPanel.Setting.NetworkSetting.RawPort.GetItemByIndex("2").PortNo)
            Assert.NotNull(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlRawPort2))
            ' Besides the error entry, the item's row shows some text in its fourth column
            ' (SubItems index 3).
            Assert.NotEqual("", objPanel.Row(CConst.TypeAdminSetting.ctlRawPort2).SubItems(3).Text)
            Assert.Equal(EEditFlag.NG, objPanel.State())

            ' With 9101 the error entry is removed and the panel returns to Original, so the
            ' assertions expect 9101 to be port 2's value on a new device.
            PortText(objPanel, 2).Text = "9101"
            Assert.Null(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlRawPort2))
            Assert.Equal(EEditFlag.Original, objPanel.State())
         End Using
      End Sub

      <Fact>
      Public Sub APortNumberTwoPortsShareIsListedAsADuplicate()
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType, AdminPanel.NewDevice())
            ' Port 3 is given 9100, which the assertions expect a new device's port 1 already
            ' holds: both sides of the duplicate are listed, while port 2 is not.
            PortText(objPanel, 3).Text = "9100"
            Assert.NotNull(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlRawPort1))
            Assert.NotNull(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlRawPort3))
            Assert.Null(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlRawPort2))
         End Using
      End Sub

      <Fact>
      Public Sub TheFtpAndTcpSocketPanelsTakeAPortNumber()
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType, AdminPanel.NewDevice())
            ' These panels use a single item with a txtData box rather than the RAW list's
            ' txtItem, and the typed number is kept as a string in PortNo.
            objPanel.Part(Of PsaInputText)("txtData", objPanel.Part(Of Control)("ctlFtpPortNo")).Text = "2121"
            Assert.Equal("2121", objPanel.Setting.NetworkSetting.FtpClient.PortNo)
            Assert.Equal(EEditFlag.Modify, objPanel.State())
         End Using
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType, AdminPanel.NewDevice())
            objPanel.Part(Of PsaInputText)("txtData", objPanel.Part(Of Control)("ctlTcpSocketPortNo")).Text = "59160"
            Assert.Equal("59160", objPanel.Setting.NetworkSetting.TcpSocket.PortNo)
            Assert.Equal(EEditFlag.Modify, objPanel.State())
         End Using
      End Sub

   End Class
End Namespace
