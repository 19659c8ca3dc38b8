Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DevAddress = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DevUserAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

Namespace Define
   ''' <summary>
   ''' Address book and authentication settings checked against the shipped definitions.
   ''' </summary>
   Public Class AddressAuthCheckTests

      Public Sub New()
         DefinitionFilesTests.InitDefinitions()
         Validater.InitAddress_GroupAbbr()
         Validater.InitAuth_TrackSetting()
      End Sub

      <Fact>
      Public Sub GroupNeedsANumberAndAName()
         Dim objGroup As New DevAddress.CGroupAbbr
         objGroup.GroupAbbrNo = "1"
         objGroup.Name = ""
         Assert.False(Validater.Execute(objGroup))
         Assert.Equal(ERR_STATUS.Necessary, Validater.ErrorStatus)
         Assert.Equal(GROUP_ABBR.Name, Validater.ErrorItem_GROUP_ABBR)

         objGroup.GroupAbbrNo = "x1"
         objGroup.Name = "Sales"
         Assert.False(Validater.Execute(objGroup))
         Assert.Equal(ERR_STATUS.Numeric, Validater.ErrorStatus)
         Assert.Equal(GROUP_ABBR.GroupAbbrNo, Validater.ErrorItem_GROUP_ABBR)

         objGroup.GroupAbbrNo = "1"
         Assert.True(Validater.Execute(objGroup))
      End Sub

      <Fact>
      Public Sub AnAccountsLimitMustBeANumber()
         Dim objAuth As New DevUserAuth.CAuthSetting
         Dim objTrack As New DevUserAuth.Parameter.CTrackSetting
         objTrack.TrackName = "Sales"
         objTrack.TotalPrint.LimitOn = "True"
         objTrack.TotalPrint.Limit = "-5"
         Assert.False(Validater.Execute(objAuth, objTrack))
         Assert.Equal(TRACK_SETTING.TotalPrint_Limit, Validater.ErrorItem_TRACK_SETTING)

         objTrack.TotalPrint.Limit = "500"
         Assert.True(Validater.Execute(objAuth, objTrack))
      End Sub

   End Class
End Namespace
