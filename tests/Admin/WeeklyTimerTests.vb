Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine

Namespace Admin
   ''' <summary>
   ''' The weekly timer panel: a day's on and off times reach that day's timer setting; an hour
   ''' outside 0 to 23 is listed in CErrorControl's list against that day's item. The operating
   ''' day panel of a new printer lists the days of its calendar's month; days turned off are
   ''' written and shown again.
   ''' </summary>
   Public Class WeeklyTimerTests
      Inherits Global.Tests.Main.PrinterTestBase

      <Fact>
      Public Sub ADaysTimesReachItsSettingAndAnHourOutOfRangeIsListedAgainstTheDay()
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType, AdminPanel.NewDevice())
            ' Each day has its own item, named ctlWeeklyTimer plus the day's short name; its text
            ' box holds the on and off times as "hour:minute-hour:minute".
            Dim txtTuesday As PsaInputText = objPanel.Part(Of PsaInputText)("txtItem", objPanel.Part(Of Control)("ctlWeeklyTimerTue"))
            Assert.Equal("8:0-20:0", txtTuesday.Text)
            objPanel.Part(Of CheckBox)("chkData_Acs", objPanel.Part(Of Control)("ctlWeeklyTimerTue")).Checked = True
            ' Index 2 of WeeklyTimerSettingList is the entry the Tuesday item edits, as these
            ' assertions use it.
            Assert.True(objPanel.Setting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList(2).IsEnable)

            txtTuesday.Text = "7:30-25:0"
            ' The text is split into hours and minutes and stored as strings even when out of
            ' range: 25 reaches OffTime.Hour, and only the error entry and the NG state mark it.
            Assert.Equal("25", objPanel.Setting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList(2).OffTime.Hour)
            Assert.NotNull(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlWeeklyTimerTue))
            ' Monday's item has no entry, so the error is kept against the day whose text is
            ' wrong.
            Assert.Null(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlWeeklyTimerMon))
            Assert.Equal(EEditFlag.NG, objPanel.State())

            txtTuesday.Text = "7:30-18:45"
            Dim objTuesday = objPanel.Setting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList(2)
            ' 7:30-18:45 gives on time 7 and 30, off time 18 and 45, each as its own string.
            Assert.Equal({"7", "30", "18", "45"}, {objTuesday.OnTime.Hour, objTuesday.OnTime.Minute, objTuesday.OffTime.Hour, objTuesday.OffTime.Minute})
            Assert.Null(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlWeeklyTimerTue))
            ' Correcting the hour clears the error, and the state is Modify rather than Original
            ' since the times differ from 8:0-20:0.
            Assert.Equal(EEditFlag.Modify, objPanel.State())

         End Using
      End Sub

      <Fact>
      Public Sub TwoOperatingDaysOfANewPrinterAreTurnedOffWrittenAndShownAgain()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim lstDays As ListView = ShowPanel(Of ListView)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType, "lstSetting")
         ' The list has one row per day of the current month, so the count follows the calendar on
         ' the day the test runs.
         Assert.Equal(Date.DaysInMonth(Today.Year, Today.Month), lstDays.Items.Count)
         ' Rows 1 and 4, counting from 0, are days 2 and 5.
         lstDays.Items(1).Checked = False
         lstDays.Items(4).Checked = False
         WriteToPrinter(objView)
         With CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo).Device.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting
            ' The written setting carries the current year and month along with each day's flag.
            Assert.Equal({CStr(Today.Year), CStr(Today.Month)}, {.Year, .Month})
            Assert.Equal({"2", "5"}, .WorkingDaySettingList.Where(Function(d) Not d.IsEnable).Select(Function(d) d.Day))
         End With

         ' The panel as the window builds it again after the write.
         lstDays = ShowPanel(Of ListView)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType, "lstSetting")
         ' The rebuilt list's second column (SubItems index 1) holds the day number; only days 2
         ' and 5 are left unticked.
         Assert.Equal({"2", "5"}, lstDays.Items.Cast(Of ListViewItem)().Where(Function(r) Not r.Checked).Select(Function(r) r.SubItems(1).Text))
      End Sub

   End Class
End Namespace
