Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DevData = DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace Admin
   ''' <summary>
   ''' The multi-line fax panel: the second line's fax ID and its sound switch reach the second
   ''' line's settings, apart from the first line's.
   ''' </summary>
   Public Class MultiLineFaxTests

      <Fact>
      Public Sub TheSecondLinesSettingsReachItsOwnSetting()
         ' The device is built first so the second line's fax ID can be preset; the panel is then
         ' expected to read it into the text box of the ctlFaxIDMulti item.
         Dim objDevice As DevData.CDevice = AdminPanel.NewDevice()
         objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.MultiLinesFaxID = "0311112222"
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxMultiLineType, objDevice)
            Dim txtId As PsaInputText = objPanel.Part(Of PsaInputText)("txtData", objPanel.Part(Of Control)("ctlFaxIDMulti"))
            Assert.Equal("0311112222", txtId.Text)
            txtId.Text = "0399998888"
            ' The sound switch is found inside ctlSoundEnable2nd, the second line's item, so
            ' ticking it must change only the circuit parameter under MultiLinesSetting.
            objPanel.Part(Of CheckBox)("chkData_Acs", objPanel.Part(Of Control)("ctlSoundEnable2nd")).Checked = True

            Dim objFax = objPanel.Setting.PermanentSetting.Fax
            Assert.Equal("0399998888", objFax.MultiLinesSetting.MultiLinesFaxID)
            Assert.True(objFax.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.IsEnable)
            ' The first line's monitor sound, in Fax.CircuitParameter, must stay off; this is what
            ' shows the two lines' settings are kept apart.
            Assert.False(objFax.CircuitParameter.CircuitMonitorSound.IsEnable)
            ' Both edits differ from the loaded values, so the panel reports Modify.
            Assert.Equal(EEditFlag.Modify, objPanel.State())
         End Using
      End Sub

   End Class
End Namespace
