Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine

Namespace Admin
   ''' <summary>
   ''' The window on the printer stand-in: an edit in one administrator panel alone marks its tree
   ''' node and the administrator node edited and enables writing; an error there marks them in
   ''' error and blocks writing, even with an edit in another tab. A new printer's E-Mail SMTP
   ''' panel takes a binary division size that is written and shown again, and refuses one past
   ''' its maximum; its IPP and SNMP panels are written with their defaults and shown again, its
   ''' SNMP v3 users' passwords are written when typed alike and refused when mistyped (and, once
   ''' loaded again, stay as written through a change of the write community alone), and its
   ''' IPv6 automatic setting is written and shown again.
   ''' </summary>
   Public Class AdminEditStateTests
      Inherits Global.Tests.Main.PrinterTestBase

      ''' <summary>The part of that name of the control of that name in the panel of that node, as the window shows it.</summary>
      Private Shared Function PanelPart(Of T As Control)(ByVal objView As FDeviceView, ByVal eNode As CCtrPh10PluginTypes.FunctionTreeNodeType, ByVal strControl As String, ByVal strPart As String) As T
         Return ShowPanel(Of Control)(objView, eNode, strControl).Controls.Find(strPart, True).OfType(Of T)().Single()
      End Function

      <Fact>
      Public Sub AnEditInOnePanelEnablesWritingAndAnErrorThereBlocksIt()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         Dim objPrinter As CStandInPrinter = NewPrinter(objPlugin)
         With objPrinter.Device.DeviceData.Address.AbbrCollection(0)
            .Name = "Sales"
            .SendConfiguration.AddressInfo.SendMode = "Email"
            .SendConfiguration.AddressInfo.EmailMode.ToInfo = "sales@example.com"
            .IsEntry = True
         End With
         objPrinter.Save()
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim btnWrite As Button = CType(objView.Controls.Find("btnWrite_AcsD", True).Single(), Button)
         Dim objTree As TreeView = CType(objView.Controls.Find("treFunc", True).Single(), TreeView)
         Dim objDns As TreeNode = AllNodes(objTree.Nodes).Single(Function(n) CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType.Equals(n.Tag))
         Dim objAdmin As TreeNode = AllNodes(objTree.Nodes).Single(Function(n) CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType.Equals(n.Tag))
         Dim strDns As String = objDns.Text
         Dim strAdmin As String = objAdmin.Text
         Dim strEdited As String = "(" & CResource.GetResource("EditMode_Update", "", "") & ")"
         Dim strError As String = "(" & CResource.GetResource("EditMode_Error", "", "") & ")"
         Assert.False(btnWrite.Enabled)

         ' The user changes the printer's host name in the DNS panel.
         Dim txtHost As PsaInputText = ShowPanel(Of PsaInputText)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType, "txtHostName")
         txtHost.Text = "mfp-1"
         Assert.True(btnWrite.Enabled)
         Assert.StartsWith(strDns & strEdited, objDns.Text)
         Assert.StartsWith(strAdmin & strEdited, objAdmin.Text)

         ' A host name that breaks its definition blocks writing.
         txtHost.Text = "-mfp"
         Assert.False(btnWrite.Enabled)
         Assert.StartsWith(strDns & strError, objDns.Text)
         Assert.StartsWith(strAdmin & strError, objAdmin.Text)

         ' It still blocks writing when the user then deletes a speed dial in the address book.
         ShowPanel(Of ListView)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType, "lstAbbr").Items(0).Selected = True
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Button("Yes")
            CType(objView.Controls.Find("btnDelete_Acs", True).Single(), Button).PerformClick()
            WaitUntil(Function() objAnswers.AllAnswered)
         End Using
         Assert.Equal(EEditFlag.Delete, DeviceOf(objView).DeviceData.Address.AbbrCollection(0).EditFlag)
         Assert.False(btnWrite.Enabled)
      End Sub

      <Fact>
      Public Sub AnIpv6AddressEditMarksItsNodeEdited()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim objTree As TreeView = CType(objView.Controls.Find("treFunc", True).Single(), TreeView)
         Dim objNode As TreeNode = AllNodes(objTree.Nodes).Single(Function(n) CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType.Equals(n.Tag))
         Dim strNode As String = objNode.Text

         PanelPart(Of PsaInputText)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType, "ctlIpv6GatewayAddress", "txtData").Text = "fe80::1"
         Assert.StartsWith(strNode & "(" & CResource.GetResource("EditMode_Update", "", "") & ")", objNode.Text)
      End Sub

      <Fact>
      Public Sub ABinaryDivisionSizeIsWrittenAndShownAgain()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim ctlDivision As Control = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType, "ctlMailSendBinaryDivision")
         ctlDivision.Controls.Find("chkData_Acs", True).OfType(Of CheckBox)().Single().Checked = True
         ctlDivision.Controls.Find("txtItem", True).OfType(Of PsaInputText)().Single().Text = "20"
         WriteToPrinter(objView)
         Assert.Equal("2000", CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.DeviceAdminSetting.NetworkSetting.MailSend.BinaryDivision.DivisionSize)

         ' The panel as the window builds it again after the write.
         ctlDivision = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType, "ctlMailSendBinaryDivision")
         Assert.Equal("20", ctlDivision.Controls.Find("txtItem", True).OfType(Of PsaInputText)().Single().Text)
      End Sub

      <Fact>
      Public Sub ABinaryDivisionSizePastItsMaximumBlocksWriting()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim ctlDivision As Control = ShowPanel(Of Control)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType, "ctlMailSendBinaryDivision")
         ctlDivision.Controls.Find("chkData_Acs", True).OfType(Of CheckBox)().Single().Checked = True
         ' 500 hundreds: past the maximum of 15000.
         ctlDivision.Controls.Find("txtItem", True).OfType(Of PsaInputText)().Single().Text = "500"
         Assert.False(CType(objView.Controls.Find("btnWrite_AcsD", True).Single(), Button).Enabled)
      End Sub

      <Fact>
      Public Sub ANewPrintersIppPanelIsWrittenAndShownAgain()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         PanelPart(Of PsaInputText)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType, "ctlIppPrinterName", "txtData").Text = "mfp-1"
         WriteToPrinter(objView)
         ' The authentication type stays as the printer gave it: none of its list.
         With CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp
            Assert.Equal({"mfp-1", ""}, {.PrinterName, .IppAuthentication.AuthenticationType})
         End With

         ' The panel as the window builds it again after the write.
         Assert.Equal("mfp-1", PanelPart(Of PsaInputText)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType, "ctlIppPrinterName", "txtData").Text)
      End Sub

      <Fact>
      Public Sub ANewPrintersSnmpPanelIsWrittenAndShownAgain()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         PanelPart(Of PsaInputText)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType, "ctlSnmpContextName", "txtData").Text = "ctx"
         WriteToPrinter(objView)
         With CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp
            Assert.Equal({"ctx", "None", "AuthPassword"}, {.ContextName, .ReadUserSecurityLevel, .WriteUserSecurityLevel})
         End With

         ' The panel as the window builds it again after the write.
         Assert.Equal("ctx", PanelPart(Of PsaInputText)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType, "ctlSnmpContextName", "txtData").Text)
      End Sub

      <Fact>
      Public Sub TheSnmpV3UsersPasswordsAreWrittenWhenTypedAlikeAndRefusedWhenMistyped()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim btnWrite As Button = CType(objView.Controls.Find("btnWrite_AcsD", True).Single(), Button)
         PanelPart(Of CheckBox)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType, "ctlSnmpV3", "chkData_Acs").Checked = True
         TypeSnmpUser(objView, "ctlSnmpReadUserName", "rduser1", "rdauth1", "rdpriv1")
         TypeSnmpUser(objView, "ctlSnmpWriteUserName", "wruser1", "wrauth1", "wrpriv1")
         PanelPart(Of PsaInputText)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType, "ctlSnmpWriteUserName", "txtAuthPasswordRe").Text = "wrauthX"
         Dim objRow As ListViewItem = ShowPanel(Of ListView)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType, "lstSetting").Items.Cast(Of ListViewItem)().Single(Function(r) CConst.TypeAdminSetting.ctlSnmpWriteUserName.Equals(r.Tag))
         Assert.Contains("Password Not Match", Texts(objRow))
         Assert.False(btnWrite.Enabled)

         PanelPart(Of PsaInputText)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType, "ctlSnmpWriteUserName", "txtAuthPasswordRe").Text = "wrauth1"
         Assert.True(btnWrite.Enabled)
         WriteToPrinter(objView)
         LoadFromPrinter(objView)
         With DeviceOf(objView).DeviceData.DeviceAdminSetting.NetworkSetting.Snmp
            Assert.Equal({"AuthPrivPassword", "rduser1", "rdauth1", "rdpriv1"}, {.ReadUserSecurityLevel, .UserList.GetItemByAccessType("ReadOnly").UserName, .UserList.GetItemByAccessType("ReadOnly").AuthPassword, .UserList.GetItemByAccessType("ReadOnly").PrivacyPassword})
            Assert.Equal({"AuthPrivPassword", "wruser1", "wrauth1", "wrpriv1"}, {.WriteUserSecurityLevel, .UserList.GetItemByAccessType("ReadWrite").UserName, .UserList.GetItemByAccessType("ReadWrite").AuthPassword, .UserList.GetItemByAccessType("ReadWrite").PrivacyPassword})
         End With

         ' After the Load, a change of the write community alone is written; the write user keeps its passwords.
         PanelPart(Of PsaInputText)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType, "ctlSnmpWriteCommunityName", "txtData").Text = "wr-lobby2"
         Assert.True(btnWrite.Enabled)
         WriteToPrinter(objView)
         With CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.DeviceAdminSetting.NetworkSetting.Snmp
            Assert.Equal({"wr-lobby2", "wrauth1", "wrpriv1"}, {.CommunityList.GetItemByAccessRight("ReadWrite").CommunityName, .UserList.GetItemByAccessType("ReadWrite").AuthPassword, .UserList.GetItemByAccessType("ReadWrite").PrivacyPassword})
         End With

         ' A new password with a mistyped re-type is still refused.
         PanelPart(Of CheckBox)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType, "ctlSnmpWriteUserName", "chkEnableAuthPassword_Acs").Checked = True
         PanelPart(Of PsaInputText)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType, "ctlSnmpWriteUserName", "txtAuthPassword").Text = "wrauth2"
         PanelPart(Of PsaInputText)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType, "ctlSnmpWriteUserName", "txtAuthPasswordRe").Text = "wrauthX"
         Assert.False(btnWrite.Enabled)
      End Sub

      ''' <summary>Sets the SNMP v3 user of that control to Auth+Priv with that name and both passwords, each typed twice alike.</summary>
      Private Shared Sub TypeSnmpUser(ByVal objView As FDeviceView, ByVal strControl As String, ByVal strName As String, ByVal strAuth As String, ByVal strPriv As String)
         Dim eNode As CCtrPh10PluginTypes.FunctionTreeNodeType = CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType
         PanelPart(Of ComboBox)(objView, eNode, strControl, "cmbSecurityLevel").SelectedValue = "AuthPrivPassword"
         PanelPart(Of PsaInputText)(objView, eNode, strControl, "txtUserName").Text = strName
         PanelPart(Of CheckBox)(objView, eNode, strControl, "chkEnableAuthPassword_Acs").Checked = True
         PanelPart(Of PsaInputText)(objView, eNode, strControl, "txtAuthPassword").Text = strAuth
         PanelPart(Of PsaInputText)(objView, eNode, strControl, "txtAuthPasswordRe").Text = strAuth
         PanelPart(Of CheckBox)(objView, eNode, strControl, "chkEnablePrivatePassword_Acs").Checked = True
         PanelPart(Of PsaInputText)(objView, eNode, strControl, "txtPrivPassword").Text = strPriv
         PanelPart(Of PsaInputText)(objView, eNode, strControl, "txtPrivPasswordRe").Text = strPriv
      End Sub

      <Fact>
      Public Sub TheIpv6AutomaticSettingIsWrittenAndShownAgain()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         PanelPart(Of CheckBox)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType, "ctlIpv6Auto", "chkData_Acs").Checked = True
         WriteToPrinter(objView)
         Assert.True(CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.IsAuto)

         ' The panel as the window builds it again after the write.
         Assert.True(PanelPart(Of CheckBox)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType, "ctlIpv6Auto", "chkData_Acs").Checked)
      End Sub

   End Class
End Namespace
