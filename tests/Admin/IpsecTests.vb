Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DevData = DRADEVIO.bt.psa.v4.DataObjectV511s
Imports Network = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

Namespace Admin
   ''' <summary>
   ''' The IPsec panel's lists of IKE, IPsec SA and PFS (peer address) entries: an entry added,
   ''' edited or deleted through the list's dialog reaches the settings, and the peer dialog
   ''' refuses a peer of another peer's address (the duplicate check). On a new printer, IPsec is
   ''' switched on with an entry of each list set in its dialog, and written; the read-only IPsec
   ''' list then sums up each entry with its values.
   ''' </summary>
   Public Class IpsecTests
      Inherits Global.Tests.Main.PrinterTestBase

      ''' <summary>
      ''' Starts with IPsec on, one IKE entry, one SA entry and two peers. The tests then have a
      ''' second peer to edit, a first peer's address to collide with, and a list of two to shrink.
      ''' </summary>
      Private Shared Function NewDevice() As DevData.CDevice
         Dim objDevice As DevData.CDevice = AdminPanel.NewDevice()
         With objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec
            .IsEnable = True
            .Ike.IkeInfoList.Add(New Network.CIkeInfo With {.Index = "1", .Entry = "True", .EncryptionAlgorithm = "Des_Cbc", .AuthenticationAlgorithm = "Md5"})
            .IpsecSa.IpsecSaInfoList.Add(New Network.CIpsecSaInfo With {.Index = "1", .Entry = "True", .SecurityProtocol = "Esp", .EspEncryptionAlgorithm = "Des_Cbc", .EspAuthAlgorithm = "Md5", .AhAuthAlgorithm = "Off"})
            For i As Integer = 1 To 2
               ' Peer i gets the address ending in i and key i, so the two addresses differ,
               ' ending in .1 and .2.
               .CorrespondencePartAddress.PfsInfoList.Add(New Network.CPfsInfo With {.Index = i.ToString, .Entry = "True", .Address = "10.0.0." & i, .PreSharedKey = "key" & i, .CapsuleMode = "Tunnel"})
            Next
         End With
         Return objDevice
      End Function

      ''' <summary>
      ''' Reads the peer list from the panel's Setting, which is where the assertions look for each
      ''' dialog's result.
      ''' </summary>
      Private Shared Function PfsList(ByVal objPanel As AdminPanel) As Network.CPfsInfoList
         Return objPanel.Setting.NetworkSetting.TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
      End Function

      ''' <summary>
      ''' Find with True also searches nested containers. Indexing (0) throws if no control of that
      ''' name exists, so a renamed control fails the test at once.
      ''' </summary>
      Private Shared Sub Fill(ByVal objDialog As Form, ByVal strName As String, ByVal strText As String)
         objDialog.Controls.Find(strName, True)(0).Text = strText
      End Sub

      <Fact>
      Public Sub APeerOfAnotherPeersAddressIsRefusedAndAnEditOrADeletionReachesTheSettings()
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType, NewDevice())
            ' Selecting the peer row shows the peer list control, so its list and buttons can be
            ' found below it.
            objPanel.Row(CConst.TypeAdminSetting.ctlIpsecPfs).Selected = True
            Dim objPfs As Control = objPanel.Part(Of Control)("ctlIpsecPfs")
            Dim lstPfs As ListView = objPanel.Part(Of ListView)("lstSetting", objPfs)
            Dim btnEdit As Button = objPanel.Part(Of Button)("btnEdit_AcsD", objPfs)
            lstPfs.SelectedItems.Clear()
            ' Selects the second peer (.2), so the edit dialog opens on it.
            lstPfs.Items(1).Selected = True

            ' The dialog refuses the first peer's address with a message, and is then cancelled.
            Using objAnswers As New Global.Tests.Files.DialogAnswers()
               ' Only the message box is answered: the peer dialog has an OK button too.
               objAnswers.Act(Function(f)
                                 ' The match removes accelerator ampersands, so a caption written
                                 ' as &OK still counts as OK.
                                 Dim btnOK As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "OK")
                                 ' Returning False for the peer dialog leaves that dialog to
                                 ' InDialog. This handler therefore answers only the message box
                                 ' that the duplicate address raises.
                                 If f.Name = "FPfsSetting" OrElse btnOK Is Nothing Then Return False
                                 ' BeginInvoke posts the click to the box's message queue, so it
                                 ' runs after this callback returns and the box is showing.
                                 f.BeginInvoke(New MethodInvoker(AddressOf btnOK.PerformClick))
                                 Return True
                              End Function)
               objPanel.InDialog(btnEdit, "FPfsSetting",
                                 Sub(f)
                                    ' Enters the first peer's address so the duplicate check fires
                                    ' on OK. Once the handler above dismisses the message, the
                                    ' dialog is still open and is closed with btnCancel.
                                    Fill(f, "txtAddress", "10.0.0.1")
                                    f.Controls.Find("btnOK", True).OfType(Of Button)().First().PerformClick()
                                 End Sub, "btnCancel")
               ' AllAnswered shows that the message box really appeared. Without this check, a
               ' missing duplicate check would pass unnoticed.
               Assert.True(objAnswers.AllAnswered)
            End Using
            ' After the cancel, the second peer still holds .2 and the state is Original: nothing
            ' from the refused dialog reached the settings.
            Assert.Equal("10.0.0.2", PfsList(objPanel)(1).Address)
            Assert.Equal(EEditFlag.Original, objPanel.State())

            ' A fresh address ending in .9 is accepted. Both the setting and the list's third
            ' column (SubItems(2)) show it.
            objPanel.InDialog(btnEdit, "FPfsSetting", Sub(f) Fill(f, "txtAddress", "10.0.0.9"), "btnOK")
            Assert.Equal("10.0.0.9", PfsList(objPanel)(1).Address)
            Assert.Equal("10.0.0.9", lstPfs.Items(1).SubItems(2).Text)
            Assert.Equal(EEditFlag.Modify, objPanel.State())

            Using objAnswers As New Global.Tests.Files.DialogAnswers()
               objAnswers.Button("Yes")
               ' Answering Yes to the confirmation removes the selected second peer outright. The
               ' list shrinks to one entry, the first peer at .1, rather than keeping an empty
               ' slot.
               objPanel.Part(Of Button)("btnDelete_Acs", objPfs).PerformClick()
            End Using
            Assert.Equal(1, PfsList(objPanel).Count)
            Assert.Equal("10.0.0.1", PfsList(objPanel)(0).Address)
         End Using
      End Sub

      <Fact>
      Public Sub AnIkeEntryAddedThroughItsDialogReachesTheSettings()
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType, NewDevice())
            ' Selects the IKE row so that its list control and btnAdd_AcsD become reachable. The
            ' add dialog is FIkeSettingRdo, whose radio buttons set the algorithms.
            objPanel.Row(CConst.TypeAdminSetting.ctlIpsecIke).Selected = True
            Dim objIke As Control = objPanel.Part(Of Control)("ctlIpsecIke")
            objPanel.InDialog(objPanel.Part(Of Button)("btnAdd_AcsD", objIke), "FIkeSettingRdo",
                              Sub(f)
                                 CType(f.Controls.Find("rdoEncryptionAlgorithm3DesCbc_Acs", True)(0), RadioButton).Checked = True
                                 CType(f.Controls.Find("rdoAuthAlgorithmSha1_Acs", True)(0), RadioButton).Checked = True
                              End Sub, "btnOK")
            ' The new entry follows the existing one: the count becomes 2 and the index "2". The
            ' two radio buttons map to 3Des_Cbc and Sha1.
            Dim objList = objPanel.Setting.NetworkSetting.TcpipGeneral.Ipsec.Ike.IkeInfoList
            Assert.Equal(2, objList.Count)
            Assert.Equal({"2", "3Des_Cbc", "Sha1"}, {objList(1).Index, objList(1).EncryptionAlgorithm, objList(1).AuthenticationAlgorithm})
            Assert.Equal(EEditFlag.Modify, objPanel.State())
         End Using
      End Sub

      <Fact>
      Public Sub APeerAddedThroughItsDialogReachesTheSettings()
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType, NewDevice())
            objPanel.Row(CConst.TypeAdminSetting.ctlIpsecPfs).Selected = True
            Dim objPfs As Control = objPanel.Part(Of Control)("ctlIpsecPfs")
            objPanel.InDialog(objPanel.Part(Of Button)("btnAdd_AcsD", objPfs), "FPfsSetting",
                              Sub(f)
                                 Fill(f, "txtAddress", "10.0.0.3")
                                 Fill(f, "txtPreSharedKey", "key3")
                                 CType(f.Controls.Find("cmbCapsuleMode", True)(0), ComboBox).SelectedValue = "Tunnel"
                              End Sub, "btnOK")
            Assert.Equal(3, PfsList(objPanel).Count)
            Assert.Equal("10.0.0.3", PfsList(objPanel)(2).Address)
            Assert.Equal(EEditFlag.Modify, objPanel.State())
         End Using
      End Sub

      ''' <summary>In the dialog of that name, checks the radio buttons of those names and presses OK.</summary>
      Private Shared Function Choose(ByVal objDialog As Form, ByVal strDialog As String, ByVal ParamArray aryButtons As String()) As Boolean
         ' Returns False for any other dialog, so DialogAnswers can try its other answers. True
         ' means this dialog was handled.
         If objDialog.Name <> strDialog Then Return False
         For Each strButton As String In aryButtons
            ' Each name must exist as a RadioButton. Otherwise indexing (0) or the CType cast
            ' throws inside the answer.
            CType(objDialog.Controls.Find(strButton, True)(0), RadioButton).Checked = True
         Next
         Dim btnOK As Button = CType(objDialog.Controls.Find("btnOK", True)(0), Button)
         ' Posts OK instead of clicking directly, so the click runs from the dialog's own message
         ' loop after the answer returns.
         objDialog.BeginInvoke(New MethodInvoker(AddressOf btnOK.PerformClick))
         Return True
      End Function

      <Fact>
      Public Sub IpsecIsSwitchedOnOnANewPrinterWithAnEntryOfEachListSetInItsDialog()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim ctlEnable As Control = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType, "ctlIpsecEnable")
         ' Switches IPsec on through the panel's check box before any list entry is edited.
         ctlEnable.Controls.Find("chkData_Acs", True).OfType(Of CheckBox)().Single().Checked = True
         ' The first entry of each list, edited in its dialog. What a dialog throws is kept, as the
         ' host's handler would show it.
         Dim lstThrown As New List(Of Exception)
         ' Exceptions from a dialog's handlers on the UI thread go to Application.ThreadException
         ' rather than failing the test. They are collected here and checked once the handler is
         ' removed.
         Dim fnThrown As Threading.ThreadExceptionEventHandler = Sub(s, e) lstThrown.Add(e.Exception)
         AddHandler Application.ThreadException, fnThrown
         Try
            Using objAnswers As New Global.Tests.Files.DialogAnswers()
               ' The answers are registered before any click opens a dialog. Each answer handles
               ' only the dialog whose name it matches.
               objAnswers.Act(Function(f) Choose(f, "FIkeSettingRdo", "rdoEncryptionAlgorithm3DesCbc_Acs", "rdoAuthAlgorithmSha1_Acs"))
               objAnswers.Act(Function(f) Choose(f, "FIpsecSaSettingRdo", "rdoSecurityProtocolEsp_Acs", "rdoEspEncryptionAlgorithm3DesCbc_Acs", "rdoEspAuthAlgorithmSha1_Acs"))
               objAnswers.Act(Function(f)
                                 If f.Name <> "FPfsSetting" Then Return False
                                 Fill(f, "txtAddress", "10.0.0.9")
                                 Fill(f, "txtPreSharedKey", "key9")
                                 CType(f.Controls.Find("cmbCapsuleMode", True)(0), ComboBox).SelectedValue = "Tunnel"
                                 Dim btnOK As Button = CType(f.Controls.Find("btnOK", True)(0), Button)
                                 f.BeginInvoke(New MethodInvoker(AddressOf btnOK.PerformClick))
                                 Return True
                              End Function)
               ' The panel's rows of the three lists, each selected to show its list, as a user's click does.
               Dim lstRows As ListView = objView.Controls.Find("lstSetting", True).OfType(Of ListView)().First(Function(l) l.Items.Count > 0 AndAlso TypeOf l.Items(0).Tag Is CConst.TypeAdminSetting)
               ' The lists are visited in the order IKE, SA, peer. Each row selection shows that
               ' list's control, and its first entry is edited through btnEdit_AcsD.
               For Each enmList As CConst.TypeAdminSetting In {CConst.TypeAdminSetting.ctlIpsecIke, CConst.TypeAdminSetting.ctlIpsecSa, CConst.TypeAdminSetting.ctlIpsecPfs}
                  lstRows.Items.Cast(Of ListViewItem)().First(Function(r) enmList.Equals(r.Tag)).Selected = True
                  ' The enum member's name is used as the control name to find that list's
                  ' control.
                  Dim ctlList As Control = objView.Controls.Find(enmList.ToString(), True).Single()
                  CType(ctlList.Controls.Find("lstSetting", True).Single(), ListView).Items(0).Selected = True
                  CType(ctlList.Controls.Find("btnEdit_AcsD", True).Single(), Button).PerformClick()
               Next
               Assert.True(objAnswers.AllAnswered)
            End Using
         Finally
            ' Removing the handler in Finally keeps it from staying attached after a failing step.
            RemoveHandler Application.ThreadException, fnThrown
         End Try
         ' Checked before the write, so a dialog error fails here rather than showing up later as
         ' a wrong written value.
         Assert.Empty(lstThrown)
         WriteToPrinter(objView)

         ' Reads what the write delivered for the plugin's target. Entry "True" and the chosen
         ' values must have come from each dialog.
         With CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec
            Assert.True(.IsEnable)
            Assert.Equal({"True", "3Des_Cbc", "Sha1"}, {.Ike.IkeInfoList(0).Entry, .Ike.IkeInfoList(0).EncryptionAlgorithm, .Ike.IkeInfoList(0).AuthenticationAlgorithm})
            Assert.Equal({"True", "Esp"}, {.IpsecSa.IpsecSaInfoList(0).Entry, .IpsecSa.IpsecSaInfoList(0).SecurityProtocol})
            Assert.Equal({"True", "10.0.0.9"}, {.CorrespondencePartAddress.PfsInfoList(0).Entry, .CorrespondencePartAddress.PfsInfoList(0).Address})
         End With

         ' The read-only IPsec list, which no tree node opens, made on the window's device and
         ' parameter info as CreateView makes a view: the rows of the first IKE, SA and peer entries.
         Dim objParam As Object = GetType(FDeviceView).GetField("m_ParameterInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objView)
         ' The list is given the window's device and the parameter info read by reflection from
         ' FDeviceView's private m_ParameterInfo. The control is then placed in a shown form.
         Using objForm As New Form, objInfo As New MfpIpSecInfo(objPlugin.TargetDeviceManagementInfo, DeviceOf(objView), objParam)
            objForm.Controls.Add(objInfo)
            objForm.Show()
            Dim lstRows As ListView = CType(objInfo.Controls.Find("lstSetting", True).Single(), ListView)
            ' Rows 4, 8 and 16 hold the first IKE, SA and peer entries. Each summary splits the
            ' value names into words, so 3Des_Cbc reads 3 Des Cbc and Sha1 reads Sha 1.
            Assert.Equal({"Encryption Algorithm: 3 Des Cbc, Authentication Algorithm: Sha 1",
                          "Security Protocol: Esp, Esp Encryption Algorithm: 3 Des Cbc, Esp Auth Algorithm: Sha 1, Ah Auth Algorithm: Off",
                          "Perfect Forward Secrecy: Do Not Use, Address: 10.0.0.9, Pre Shared Key: key9, Capsule Mode: Tunnel"},
                         {lstRows.Items(4).SubItems(1).Text, lstRows.Items(8).SubItems(1).Text, lstRows.Items(16).SubItems(1).Text})
         End Using
      End Sub

   End Class
End Namespace
