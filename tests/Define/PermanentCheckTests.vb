Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DevPermanent = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

Namespace Define
   ''' <summary>
   ''' Permanent settings (date and time) checked against the shipped definitions.
   ''' </summary>
   Public Class PermanentCheckTests

      ''' <summary>
      ''' Each test instance loads the shipped definitions and then the date-and-time items into
      ''' Validater's shared state.
      ''' </summary>
      Public Sub New()
         DefinitionFilesTests.InitDefinitions()
         Validater.InitDevicePermanentSetting_DateTime()
      End Sub

      ''' <summary>
      ''' Hour 24 is past the day's last hour and fails as MaxValue; minute 30 is in range, so the
      ''' first error names the hour.
      ''' </summary>
      <Theory>
      <InlineData("24", "30", DATE_TIME.Time_Hour)>
      Public Sub ClockOutsideTheDayIsAnError(ByVal strHour As String, ByVal strMinute As String, ByVal enmItem As DATE_TIME)
         Dim objDateTime As New DevPermanent.CDateTimeSetting
         objDateTime.ComDateTime.Hour = strHour
         objDateTime.ComDateTime.Minute = strMinute

         Assert.False(Validater.Executes(objDateTime))
         Dim objError = DirectCast(Validater.ErrorLists(0), ErrorListItem)
         Assert.Equal(ERR_STATUS.MaxValue, objError.ErrorStatus)
         Assert.Equal(enmItem, objError.ErrorItem_DATE_TIME)
      End Sub

      <Fact>
      Public Sub GoodDateAndTimePasses()
         ' A full date and a time inside the day pass; no part of it is out of its range.
         Dim objDateTime As New DevPermanent.CDateTimeSetting
         objDateTime.ComDateTime.Year = "2026"
         objDateTime.ComDateTime.Month = "12"
         objDateTime.ComDateTime.Day = "14"
         objDateTime.ComDateTime.Hour = "16"
         objDateTime.ComDateTime.Minute = "45"

         Assert.True(Validater.Executes(objDateTime))
      End Sub

   End Class
End Namespace
