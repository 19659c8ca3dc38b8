Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DevData = DRADEVIO.bt.psa.v4.DataObjectV511s
Imports Network = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

Namespace Admin
   ''' <summary>
   ''' The IPsec panel's lists of IKE, IPsec SA and PFS (peer address) entries: an entry added,
   ''' edited or deleted through the list's dialog reaches the settings, and the peer dialog
   ''' refuses a peer of another peer's address (the duplicate check).
   ''' </summary>
   Public Class IpsecTests

      Private Shared Function NewDevice() As DevData.CDevice
         Dim objDevice As DevData.CDevice = AdminPanel.NewDevice()
         With objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec
            .IsEnable = True
            .Ike.IkeInfoList.Add(New Network.CIkeInfo With {.Index = "1", .Entry = "True", .EncryptionAlgorithm = "Des_Cbc", .AuthenticationAlgorithm = "Md5"})
            .IpsecSa.IpsecSaInfoList.Add(New Network.CIpsecSaInfo With {.Index = "1", .Entry = "True", .SecurityProtocol = "Esp", .EspEncryptionAlgorithm = "Des_Cbc", .EspAuthAlgorithm = "Md5", .AhAuthAlgorithm = "Off"})
            For i As Integer = 1 To 2
               .CorrespondencePartAddress.PfsInfoList.Add(New Network.CPfsInfo With {.Index = i.ToString, .Entry = "True", .Address = "10.0.0." & i, .PreSharedKey = "key" & i, .CapsuleMode = "Tunnel"})
            Next
         End With
         Return objDevice
      End Function

      Private Shared Function PfsList(ByVal objPanel As AdminPanel) As Network.CPfsInfoList
         Return objPanel.Setting.NetworkSetting.TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList
      End Function

      Private Shared Sub Fill(ByVal objDialog As Form, ByVal strName As String, ByVal strText As String)
         objDialog.Controls.Find(strName, True)(0).Text = strText
      End Sub

      <Fact>
      Public Sub APeerOfAnotherPeersAddressIsRefusedAndAnEditOrADeletionReachesTheSettings()
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType, NewDevice())
            objPanel.Row(CConst.TypeAdminSetting.ctlIpsecPfs).Selected = True
            Dim objPfs As Control = objPanel.Part(Of Control)("ctlIpsecPfs")
            Dim lstPfs As ListView = objPanel.Part(Of ListView)("lstSetting", objPfs)
            Dim btnEdit As Button = objPanel.Part(Of Button)("btnEdit_AcsD", objPfs)
            lstPfs.SelectedItems.Clear()
            lstPfs.Items(1).Selected = True

            ' The dialog refuses the first peer's address with a message, and is then cancelled.
            Using objAnswers As New Global.Tests.Files.DialogAnswers()
               ' Only the message box is answered: the peer dialog has an OK button too.
               objAnswers.Act(Function(f)
                                 Dim btnOK As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "OK")
                                 If f.Name = "FPfsSetting" OrElse btnOK Is Nothing Then Return False
                                 f.BeginInvoke(New MethodInvoker(AddressOf btnOK.PerformClick))
                                 Return True
                              End Function)
               objPanel.InDialog(btnEdit, "FPfsSetting",
                                 Sub(f)
                                    Fill(f, "txtAddress", "10.0.0.1")
                                    f.Controls.Find("btnOK", True).OfType(Of Button)().First().PerformClick()
                                 End Sub, "btnCancel")
               Assert.True(objAnswers.AllAnswered)
            End Using
            Assert.Equal("10.0.0.2", PfsList(objPanel)(1).Address)
            Assert.Equal(EEditFlag.Original, objPanel.State())

            objPanel.InDialog(btnEdit, "FPfsSetting", Sub(f) Fill(f, "txtAddress", "10.0.0.9"), "btnOK")
            Assert.Equal("10.0.0.9", PfsList(objPanel)(1).Address)
            Assert.Equal("10.0.0.9", lstPfs.Items(1).SubItems(2).Text)
            Assert.Equal(EEditFlag.Modify, objPanel.State())

            Using objAnswers As New Global.Tests.Files.DialogAnswers()
               objAnswers.Button("Yes")
               objPanel.Part(Of Button)("btnDelete_Acs", objPfs).PerformClick()
            End Using
            Assert.Equal(1, PfsList(objPanel).Count)
            Assert.Equal("10.0.0.1", PfsList(objPanel)(0).Address)
         End Using
      End Sub

      <Fact>
      Public Sub AnIkeEntryAddedThroughItsDialogReachesTheSettings()
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType, NewDevice())
            objPanel.Row(CConst.TypeAdminSetting.ctlIpsecIke).Selected = True
            Dim objIke As Control = objPanel.Part(Of Control)("ctlIpsecIke")
            objPanel.InDialog(objPanel.Part(Of Button)("btnAdd_AcsD", objIke), "FIkeSettingRdo",
                              Sub(f)
                                 CType(f.Controls.Find("rdoEncryptionAlgorithm3DesCbc_Acs", True)(0), RadioButton).Checked = True
                                 CType(f.Controls.Find("rdoAuthAlgorithmSha1_Acs", True)(0), RadioButton).Checked = True
                              End Sub, "btnOK")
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

   End Class
End Namespace
