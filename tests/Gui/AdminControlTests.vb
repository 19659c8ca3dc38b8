Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DefMailSend = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.MailSend
Imports DefLdap = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.Ldap
Imports ComboItem = DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace Gui
   ''' <summary>
   ''' The setting controls of the administrator panels, as the panels and their process classes
   ''' use them: what a disabled, masked or combined control gives back and lists, and a combo's
   ''' choice told to the panel.
   ''' </summary>
   Public Class AdminControlTests

      ''' <summary>The parameter info as the device window creates it.</summary>
      Private Shared Function ParameterInfo() As CParameterInfo
         ' Both folder arguments are the system temp folder, and the device is a new, empty
         ' CDevice. Each control therefore gets a parameter info with no loaded data behind it.
         Return New CParameterInfo(New CDeviceManagementInfo(), "Title", Path.GetTempPath(), Path.GetTempPath(),
                                   New DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice())
      End Function

      ''' <summary>A part of a control, found by its name as a user's click would find it.</summary>
      Private Shared Function Part(Of T As Control)(ctl As Control, name As String) As T
         ' Controls(name) searches only the direct children of ctl, so the name must belong to a
         ' child of ctl itself. For an unknown name this gives Nothing, and the test then fails at
         ' the first use.
         Return CType(ctl.Controls(name), T)
      End Function

      ''' <summary>
      ''' Each value becomes an item whose display text is the value followed by " text". For
      ''' example, "UserSslTsl" shows as "UserSslTsl text", so an assertion can tell a stored value
      ''' apart from what the list shows.
      ''' </summary>
      Private Shared Function ItemList(ParamArray values() As String) As ArrayList
         Dim list As New ArrayList
         For Each v In values
            list.Add(New ComboItem(v, v & " text"))
         Next
         Return list
      End Function

      <Fact>
      Public Sub ADisabledCheckKeepsTheValueItWasGiven()
         Using ctl As New UCtlAdminCheck()
            ctl.InitControl("On", "Off", New ToolTip(), ParameterInfo())
            ctl.SetData(True)
            ' The inner check box is cleared after SetData(True), and then the whole control is
            ' disabled. GetValue still answering "True" means a disabled check reports the value
            ' it was given, not the state of its box.
            Part(Of CheckBox)(ctl, "chkData_Acs").Checked = False
            ctl.Enabled = False
            Assert.Equal("True", ctl.GetValue())
         End Using
      End Sub

      <Fact>
      Public Sub AMaskedTextIsNotShownInTheList()
         Using ctl As New UCtlAdminText()
            ctl.InitControl(New CDefineItem(), PsaInputText.ControlType.Normal, New ToolTip(), ParameterInfo(), CConst.IsReadOnly.No)
            ' The mask is set before the data. GetText then gives one "*" per character, four for
            ' "pass", while GetValue still gives the real text.
            ctl.PasswordChar = "*"c
            ctl.SetData("pass")
            Assert.Equal("****", ctl.GetText())
            Assert.Equal("pass", ctl.GetValue())
         End Using
      End Sub

      <Fact>
      Public Sub AComboTellsThePanelOfAnotherChoice()
         Using frm As New Form(), ctl As New UCtlAdminCombo()
            ' The control sits on a shown form, so its inner combo has a window handle and the
            ' form's binding context before InitControl fills it.
            frm.Controls.Add(ctl)
            frm.Show()
            ctl.InitControl(New CDefineItem(), ItemList("30", "60"), New ToolTip(), ParameterInfo())
            ctl.SetData("30")
            Dim raised As Integer = 0
            ' The handler is attached only after SetData("30"), so setting the first value counts
            ' for nothing. Choosing index 1, the item "60", must raise DataChanged exactly once.
            AddHandler ctl.DataChanged, Sub(s, e) raised += 1
            Part(Of ComboBox)(ctl, "cmbData").SelectedIndex = 1
            Assert.Equal(1, raised)
            Assert.Equal("60", ctl.GetValue())
         End Using
      End Sub

      <Fact>
      Public Sub ANameAndPasswordListsThePasswordOnlyWhenItIsSet()
         Using ctl As New UCtlAdminNamePassword()
            ctl.InitControl(New CDefineItem(), New CDefineItem(), New ToolTip(), ParameterInfo(), "User")
            ' The second argument of SetData decides whether the password joins GetValue. With
            ' True the value has three comma-joined parts; with False only the name and the flag.
            ' GetText starts with the "User" title given to InitControl and never contains the
            ' password.
            ctl.SetData("admin", True, "s3cr3t")
            Assert.Equal("admin,True,s3cr3t", ctl.GetValue())
            ctl.SetData("admin", False, "s3cr3t")
            Assert.Equal("admin,False", ctl.GetValue())
            Assert.StartsWith("User=admin, ", ctl.GetText())
            Assert.DoesNotContain("s3cr3t", ctl.GetText())
         End Using
      End Sub

      <Fact>
      Public Sub TheSmtpAuthenticationListsWhatItsTypeUses()
         Using frm As New Form(), ctl As New UCtlAdminSmtpAuthSetting()
            frm.Controls.Add(ctl)
            frm.Show()
            ctl.InitControl(New DefMailSend.CAuthentication(), ItemList("Off", "PopBeforeSmtp", "SmtpAuthentication", "Both"), ParameterInfo(), New ToolTip())
            ' The type is SmtpAuthentication and the POP-before-SMTP time is 5. GetValue lists the
            ' type, user, realm and a False flag but not the time, and the time's box is disabled,
            ' since this type does not use it.
            Dim auth As New CMailSendAuthentication With {.Type = "SmtpAuthentication", .PopBeforeSmtpSetting = "5"}
            auth.SmtpAuthSetting.User = "u"
            auth.SmtpAuthSetting.Realm = "r"
            ctl.SetData(auth)
            Assert.Equal("SmtpAuthentication,u,r,False", ctl.GetValue())
            Assert.False(Part(Of PsaInputText)(ctl, "txtSmtpTime").Enabled)

            Dim raised As Integer = 0
            AddHandler ctl.DataChanged, Sub(s, e) raised += 1
            ' The mode is chosen by value, not index. The test only requires DataChanged at least
            ' once, not an exact count. Afterwards both GetData and GetValue hold just "Off", with
            ' no user or realm parts.
            Part(Of ComboBox)(ctl, "cmbAuthMode").SelectedValue = "Off"
            Assert.True(raised > 0)
            Dim result As New CMailSendAuthentication
            ctl.GetData(result)
            Assert.Equal("Off", result.Type)
            Assert.Equal("Off", ctl.GetValue())
         End Using
      End Sub

      <Fact>
      Public Sub AReadOnlyEncryptionSettingListsItsPort()
         Using frm As New Form(), ctl As New UCtlAdminStartTLS()
            frm.Controls.Add(ctl)
            frm.Show()
            ctl.InitControl(New CDefineItem(), PsaInputText.ControlType.PortNumber, ItemList("StartTls", "UserSslTsl"), New ToolTip(), ParameterInfo(),
                            "On", "Off", "Mode", "Port", CConst.DoControlEnable.Yes, CConst.IsReadOnly.Yes)
            ' The setting is read-only with a port-number box. GetValue joins the flag, the mode
            ' value and the port as "True,UserSslTsl,465".
            ctl.SetData(True, "UserSslTsl", "465")
            Assert.Equal("True,UserSslTsl,465", ctl.GetValue())
            ' GetText shows "On" for True, then the mode's display text from ItemList ("UserSslTsl
            ' text") after the "Mode" title, then the port after the "Port" title.
            Assert.Equal("On, Mode=UserSslTsl text, Port=465", ctl.GetText())
         End Using
      End Sub

      <Fact>
      Public Sub AnLdapServerLoadedAfterAnotherKeepsItsOwnEmptyDomain()
         Using frm As New Form(), ctl As New UCtlAdminLdapAuthSetting()
            frm.Controls.Add(ctl)
            frm.Show()
            ctl.InitControl(New DefLdap.CServer(), ItemList("Anonymous", "Simple", "ActiveDirectory"), ParameterInfo(), New ToolTip())
            ' The first server fills the domain with "corp.example", and the second has an empty
            ' domain. GetData must give the second server's user, its empty domain and the
            ' ActiveDirectory method, not the domain left over from the first load.
            ctl.SetData(LdapServer("admin", "corp.example"))
            ctl.SetData(LdapServer("guest", ""))
            ' The result is built with one empty user entry, the shape the assertion reads at
            ' index 0.
            Dim result As CLdapServer = LdapServer("", "")
            ctl.GetData(result)
            Assert.Equal({"ActiveDirectory", "guest", ""}, {result.AuthenticationMethod, result.AuthenticationUserList(0).User, result.AuthenticationUserList(0).DomainName})
         End Using
      End Sub

      ''' <summary>Types the text into the box key by key, as the keyboard does: a key the box refuses is not entered.</summary>
      Private Shared Function TypeKeys(ctl As PsaInputText, text As String) As TextBox
         ' The box is emptied first so only the typed text counts. Each character goes through
         ' KeyAccepted, which runs the box's OnKeyPress. An accepted character is inserted at the
         ' caret through SelectedText, as a keystroke would insert it; a refused one is dropped.
         ctl.TextControl.Text = ""
         For Each ch As Char In text
            If PsaInputTextTests.KeyAccepted(ctl, ch) Then ctl.TextControl.SelectedText = ch
         Next
         Return ctl.TextControl
      End Function

      Private Shared Function Box(objPanel As Admin.AdminPanel, strControl As String, strInput As String) As PsaInputText
         ' The panel's own Part lookup first finds the control named strControl, then the
         ' PsaInputText named strInput inside it.
         Return objPanel.Part(Of PsaInputText)(strInput, objPanel.Part(Of Control)(strControl))
      End Function

      <Fact>
      Public Sub TheSnmpPanelsNamesTakeLettersAsTyped()
         Using objPanel As New Admin.AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType, Admin.AdminPanel.NewDevice())
            ' Each row gives a panel control, the input box inside it and the text to type. The
            ' control name is put on both sides of the assertion, so a failing row names itself.
            For Each aryName As String() In {({"ctlSnmpReadUserName", "txtUserName", "operator1"}),
                                              ({"ctlSnmpWriteUserName", "txtUserName", "admin-2"}),
                                              ({"ctlSnmpDiscoveryUser", "txtItem", "discover1"}),
                                              ({"ctlSnmpReadCommunityName", "txtData", "public"}),
                                              ({"ctlSnmpWriteCommunityName", "txtData", "private"}),
                                              ({"ctlSnmpContextName", "txtData", "ctx"})}
               ' Typing key by key applies each box's key filter. A refused letter, digit or
               ' hyphen would leave the box's text shorter than what was typed.
               Dim txtName As TextBox = TypeKeys(Box(objPanel, aryName(0), aryName(1)), aryName(2))
               Assert.Equal(aryName(0) & "=" & aryName(2), aryName(0) & "=" & txtName.Text)
            Next
         End Using
      End Sub

      <Fact>
      Public Sub TheFtpProxyAddressIsShownAsTyped()
         Using objPanel As New Admin.AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType, Admin.AdminPanel.NewDevice())
            Dim txtProxy As TextBox = TypeKeys(Box(objPanel, "ctlProxyServerAddress", "txtData"), "proxy.example.com")
            ' A PasswordChar of ChrW(0) means the box does not mask the address. The typed text
            ' must also reach the FTP proxy setting and the third column (index 2) of the panel's
            ' row for that control.
            Assert.Equal(ChrW(0), txtProxy.PasswordChar)
            Assert.Equal("proxy.example.com", objPanel.Setting.NetworkSetting.FtpClient.Proxy.ServerAddress)
            Assert.Equal("proxy.example.com", objPanel.Row(CConst.TypeAdminSetting.ctlProxyServerAddress).SubItems(2).Text)
         End Using
      End Sub

      <Fact>
      Public Sub AReadOnlyListShowsEachSettingsNameAndValueUnderTheirColumns()
         Using objPanel As New Admin.AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType, Admin.AdminPanel.NewDevice()), lst As New ListView()
            ' The port is typed before the CControl is built, so the setting already holds 2121
            ' when CreateViewSubItem makes the row.
            TypeKeys(Box(objPanel, "ctlFtpPortNo", "txtData"), "2121")
            Dim objControl As New CControl(objPanel.View, objPanel.Device.DeviceDataB02.DeviceAdminSetting, lst, objPanel.Param)
            objControl.InitListView(22, True)
            Dim aryTypes() As CConst.TypeAdminSetting = Nothing
            objControl.CreateViewSubItem("ColumnName_FtpPortNo", CConst.TypeAdminSetting.ctlFtpPortNo, aryTypes)
            ' What a user reads: the text under each column that has a width.
            Dim objShown As Dictionary(Of String, String) = lst.Columns.Cast(Of ColumnHeader)().Where(Function(c) c.Width > 0) _
               .ToDictionary(Function(c) c.Text, Function(c) lst.Items(0).SubItems(c.Index).Text)
            ' Columns are matched by header text, not by index, and only those with a width count.
            ' The test therefore holds however many hidden columns InitListView adds. The Item
            ' column must show the port's title, and the Value column the typed 2121.
            Assert.Equal(CResource.GetResource("ColumnName_FtpPortNo", "", ""), objShown(CResource.GetResource("ColumnName_Item", "", "")))
            Assert.Equal("2121", objShown(CResource.GetResource("ColumnName_Value", "", "")))
         End Using
      End Sub

      Private Shared Function LdapServer(user As String, domain As String) As CLdapServer
         ' Each server built here uses ActiveDirectory and has exactly one user entry, with the
         ' given user and domain.
         Dim server As New CLdapServer With {.AuthenticationMethod = "ActiveDirectory"}
         server.AuthenticationUserList.Add(New CAuthenticationUser With {.User = user, .DomainName = domain})
         Return server
      End Function

   End Class
End Namespace
