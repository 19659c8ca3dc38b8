Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DevData = DRADEVIO.bt.psa.v4.DataObjectV511s
Imports Permanent = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

Namespace Admin
   ''' <summary>
   ''' The fax panel's sender ID names: a name entered in a slot through FFaxIdNameSetting, made
   ''' the default, and deleted again reaches the fax sender settings. On a new printer, the panel's
   ''' edits, sender names in two of its slots among them, are written and the panel is shown
   ''' again, its lists left unchosen as they were.
   ''' </summary>
   Public Class FaxIdNameTests
      Inherits Global.Tests.Main.PrinterTestBase

      <Fact>
      Public Sub ANameIsEnteredMadeTheDefaultAndDeleted()
         Dim objDevice As DevData.CDevice = AdminPanel.NewDevice()
         With objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FaxSender
            .DefaultVal = "1"
            .FaxSenderInfoList.Add(New Permanent.CFaxSenderInfo With {.Index = "1", .Name = "Head office", .Entry = "True"})
            For i As Integer = 2 To 3
               .FaxSenderInfoList.Add(New Permanent.CFaxSenderInfo With {.Index = i.ToString})
            Next
         End With
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType, objDevice)
            Dim objSender = objPanel.Setting.PermanentSetting.Fax.FaxSender
            objPanel.Row(CConst.TypeAdminSetting.ctlFaxIdName).Selected = True
            Dim objNames As Control = objPanel.Part(Of Control)("ctlFaxIdName")
            Dim lstNames As ListView = objPanel.Part(Of ListView)("lstSetting", objNames)
            lstNames.SelectedItems.Clear()
            lstNames.Items(1).Selected = True

            objPanel.InDialog(objPanel.Part(Of Button)("btnEdit_AcsD", objNames), "FFaxIdNameSetting",
                              Sub(f) f.Controls.Find("txtName", True)(0).Text = "Sales", "btnOK")
            Assert.Equal("Sales", objSender.FaxSenderInfoList(1).Name)
            Assert.True(objSender.FaxSenderInfoList(1).IsEntry)
            Assert.Equal(EEditFlag.Modify, objPanel.State())

            objPanel.Part(Of Button)("btnDefault_Acs", objNames).PerformClick()
            Assert.Equal("2", objSender.DefaultVal)

            Using objAnswers As New Global.Tests.Files.DialogAnswers()
               objAnswers.Button("Yes")
               objPanel.Part(Of Button)("btnDelete_Acs", objNames).PerformClick()
            End Using
            Assert.Equal("", objSender.FaxSenderInfoList(1).Name)
            Assert.Equal("1", objSender.DefaultVal)
            Assert.Equal(EEditFlag.Original, objPanel.State())
         End Using
      End Sub

      <Fact>
      Public Sub ANewPrintersPanelIsWrittenAndShownAgain()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim ctlFaxId As Control = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType, "ctlFaxID")
         ctlFaxId.Controls.Find("txtData", True).OfType(Of PsaInputText)().Single().Text = "0312345678"
         CType(objView.Controls.Find("ctlDialType", True).Single().Controls.Find("cmbData", True).Single(), ComboBox).SelectedIndex = 1
         ' Names in the first and third sender slots, each entered in the slot's dialog.
         Dim lstNames As ListView = SenderNames(objView)
         For Each i As Integer In {0, 2}
            Dim strName As String = If(i = 0, "Head office", "Sales")
            lstNames.SelectedItems.Clear()
            lstNames.Items(i).Selected = True
            Using objAnswers As New Global.Tests.Files.DialogAnswers()
               objAnswers.Act(Function(f)
                                 If f.Name <> "FFaxIdNameSetting" Then Return False
                                 f.Controls.Find("txtName", True)(0).Text = strName
                                 Return Press(f, "FFaxIdNameSetting", "btnOK")
                              End Function)
               CType(objView.Controls.Find("ctlFaxIdName", True).Single().Controls.Find("btnEdit_AcsD", True).Single(), Button).PerformClick()
            End Using
         Next
         WriteToPrinter(objView)
         ' The transmission information and receive type stay as the printer gave them: none chosen.
         With CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.DeviceAdminSetting.PermanentSetting.Fax
            Assert.Equal({"0312345678", "", ""}, {.FaxID.ID, .Information.Tti, .CircuitParameter.ReceiveType})
            Assert.Equal({"Head office", "", "Sales"}, .FaxSender.FaxSenderInfoList.Take(3).Select(Function(x) x.Name))
         End With

         ' The panel as the window builds it again after the write.
         ctlFaxId = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType, "ctlFaxID")
         Assert.Equal("0312345678", ctlFaxId.Controls.Find("txtData", True).OfType(Of PsaInputText)().Single().Text)
         Assert.Equal(-1, CType(objView.Controls.Find("ctlTtiInfo", True).Single().Controls.Find("cmbData", True).Single(), ComboBox).SelectedIndex)
         Assert.Equal({"Head office", "", "Sales"}, SenderNames(objView).Items.Cast(Of ListViewItem)().Take(3).Select(Function(r) r.SubItems(1).Text))
      End Sub

      ''' <summary>The fax panel's list of sender names, shown by selecting its row of the panel's settings, as a user's click does.</summary>
      Private Shared Function SenderNames(ByVal objView As FDeviceView) As ListView
         Dim lstRows As ListView = objView.Controls.Find("lstSetting", True).OfType(Of ListView)().First(Function(l) l.Items.Count > 0 AndAlso TypeOf l.Items(0).Tag Is CConst.TypeAdminSetting)
         lstRows.Items.Cast(Of ListViewItem)().First(Function(r) CConst.TypeAdminSetting.ctlFaxIdName.Equals(r.Tag)).Selected = True
         Return CType(objView.Controls.Find("ctlFaxIdName", True).Single().Controls.Find("lstSetting", True).Single(), ListView)
      End Function

   End Class
End Namespace
