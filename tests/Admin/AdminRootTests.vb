Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DevData = DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace Admin
   ''' <summary>
   ''' The administrator root panel (device name, location, administrator contact), through
   ''' CControl as the panel joins it: an edit reaches the settings and marks the panel changed, and
   ''' typing the printer's value back restores it.
   ''' </summary>
   Public Class AdminRootTests

      ''' <summary>
      ''' Builds a device whose administrator settings carry known values. The panel treats these as
      ''' the printer's values, so typing one of them back counts as no change.
      ''' </summary>
      Private Shared Function NewDevice() As DevData.CDevice
         Dim objDevice As DevData.CDevice = AdminPanel.NewDevice()
         With objDevice.DeviceDataB02.DeviceAdminSetting
            .DeviceDetailInfo.DeviceGeneralInfo.UserContanct.Name = "Office MFP"
            .PermanentSetting.Admin.Name = "Admin"
            .PermanentSetting.Admin.Address = "admin@example.com"
         End With
         Return objDevice
      End Function

      <Fact>
      Public Sub AnEditReachesTheSettingsAndThePrintersValueRestoresThePanel()
         ' Before any edit, the row's third column (SubItems(2)) shows the contact value the
         ' device was built with.
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType, NewDevice())
            Assert.Equal("admin@example.com", objPanel.Row(CConst.TypeAdminSetting.ctlAdminEmail).SubItems(2).Text)
            Dim txtMail As PsaInputText = objPanel.Part(Of PsaInputText)("txtData", objPanel.Part(Of Control)("ctlAdminEmail"))

            ' No separate commit step follows. Setting the text alone updates the setting, the
            ' row's value column and the panel state.
            txtMail.Text = "it@example.com"
            Assert.Equal("it@example.com", objPanel.Setting.PermanentSetting.Admin.Address)
            Assert.Equal("it@example.com", objPanel.Row(CConst.TypeAdminSetting.ctlAdminEmail).SubItems(2).Text)
            Assert.Equal(EEditFlag.Modify, objPanel.State())
            Assert.Null(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlAdminEmail))

            ' This is the exact value from NewDevice. The state returns to Original rather than
            ' staying Modify, because the panel compares each value with the printer's value
            ' instead of counting edits.
            txtMail.Text = "admin@example.com"
            Assert.Equal(EEditFlag.Original, objPanel.State())
         End Using
      End Sub

   End Class
End Namespace
