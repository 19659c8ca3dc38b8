Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DevData = DRADEVIO.bt.psa.v4.DataObjectV511s
Imports Network = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

Namespace Admin
   ''' <summary>
   ''' The SMTP receive panel's lists: an authentication user and a rejected domain entered in a
   ''' slot of their lists through the edit dialog, and the slot emptied again, reach the settings.
   ''' </summary>
   Public Class SmtpReceiveTests

      ''' <summary>
      ''' Builds a device whose SMTP receive lists each hold three slots, indexes 1 to 3, with only
      ''' the Index set, so every slot starts empty; both port numbers are given values as well.
      ''' </summary>
      Private Shared Function NewDevice() As DevData.CDevice
         Dim objDevice As DevData.CDevice = AdminPanel.NewDevice()
         With objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.MailReceiveSmtp
            .PortNo = "25"
            .SslPortNo = "465"
            For i As Integer = 1 To 3
               .DomainFilter.AdmissionDomain.DomainInfoList.Add(New Network.CMailReceiveSmtpDomainInfo With {.Index = i.ToString})
               .DomainFilter.RejectionDomain.DomainInfoList.Add(New Network.CMailReceiveSmtpDomainInfo With {.Index = i.ToString})
               .MailReceiveSmtpAuthentication.SmtpAuthSettingList.Add(New Network.CMailReceiveSmtpAuthSetting With {.Index = i.ToString})
            Next
         End With
         Return objDevice
      End Function

      ''' <summary>
      ''' Shortens the path to the panel's SMTP receive setting, evaluated again on every call.
      ''' </summary>
      Private Shared Function Setting(ByVal objPanel As AdminPanel) As DevData.Device.AdminSetting.Network.CMailReceiveSmtp
         Return objPanel.Setting.NetworkSetting.MailReceiveSmtp
      End Function

      Private Shared Sub Delete(ByVal objPanel As AdminPanel, ByVal objList As Control)
         ' The DialogAnswers scope covers only this click, so the "Yes" answer goes to the dialog
         ' the delete button raises and to nothing after it.
         Using objAnswers As New Global.Tests.Files.DialogAnswers()
            objAnswers.Button("Yes")
            objPanel.Part(Of Button)("btnDelete_Acs", objList).PerformClick()
         End Using
      End Sub

      <Fact>
      Public Sub AnAuthenticationUserIsEnteredInASlotAndEmptied()
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType, NewDevice())
            objPanel.Row(CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting).Selected = True
            Dim objAuth As Control = objPanel.Part(Of Control)("ctlMlRcvSmtpAuthSetting")
            Dim lstSlots As ListView = objPanel.Part(Of ListView)("lstSetting", objAuth)
            ' The selection is cleared before choosing slot 0 so the edit button acts on exactly
            ' one slot.
            lstSlots.SelectedItems.Clear()
            lstSlots.Items(0).Selected = True
            ' The arguments give the button to press, the dialog's name, how to fill the dialog
            ' and the button that closes it.
            objPanel.InDialog(objPanel.Part(Of Button)("btnEdit_AcsD", objAuth), "FSmtpAuthSetting",
                              Sub(f) f.Controls.Find("txtUserName", True)(0).Text = "scanner", "btnOK")
            Assert.Equal("scanner", Setting(objPanel).MailReceiveSmtpAuthentication.SmtpAuthSettingList(0).User)
            Assert.Equal(EEditFlag.Modify, objPanel.State())

            ' Slot 0 is selected afresh so the delete acts on the slot just filled.
            lstSlots.SelectedItems.Clear()
            lstSlots.Items(0).Selected = True
            Delete(objPanel, objAuth)
            ' Emptying the only edited slot returns its user to "" and the panel to Original, as
            ' every slot is back to its loaded value.
            Assert.Equal("", Setting(objPanel).MailReceiveSmtpAuthentication.SmtpAuthSettingList(0).User)
            Assert.Equal(EEditFlag.Original, objPanel.State())
         End Using
      End Sub

      <Fact>
      Public Sub ARejectedDomainIsEnteredInASlotAndEmptied()
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType, NewDevice())
            objPanel.Row(CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection).Selected = True
            Dim objFilter As Control = objPanel.Part(Of Control)("ctlMlRcvSmtpDomainFilterRejection")
            Dim lstSlots As ListView = objPanel.Part(Of ListView)("lstSetting", objFilter)
            lstSlots.SelectedItems.Clear()
            ' Position 1 is the second slot, Index "2"; the edit goes through the rejection item's
            ' own buttons.
            lstSlots.Items(1).Selected = True
            objPanel.InDialog(objPanel.Part(Of Button)("btnEdit_AcsD", objFilter), "FSmtpDomainFilterSetting",
                              Sub(f) f.Controls.Find("txtDomain", True)(0).Text = "spam.example", "btnOK")
            Assert.Equal("spam.example", Setting(objPanel).DomainFilter.RejectionDomain.DomainInfoList(1).Domain)
            ' The admission list's slot at the same position stays empty, showing the rejection
            ' item writes only its own list.
            Assert.Equal("", Setting(objPanel).DomainFilter.AdmissionDomain.DomainInfoList(1).Domain)
            Assert.Equal(EEditFlag.Modify, objPanel.State())

            lstSlots.SelectedItems.Clear()
            lstSlots.Items(1).Selected = True
            Delete(objPanel, objFilter)
            Assert.Equal("", Setting(objPanel).DomainFilter.RejectionDomain.DomainInfoList(1).Domain)
            ' The delete empties the slot rather than removing it: the list keeps its three
            ' entries.
            Assert.Equal(3, Setting(objPanel).DomainFilter.RejectionDomain.DomainInfoList.Count)
         End Using
      End Sub

   End Class
End Namespace
