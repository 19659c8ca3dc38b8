Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DevAddress = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DevUserAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

Namespace Define
   ''' <summary>
   ''' Address book and authentication settings checked against the shipped definitions.
   ''' </summary>
   Public Class AddressAuthCheckTests

      ''' <summary>
      ''' Validater keeps its definitions and last error in shared state, so every test instance
      ''' loads the shipped definitions first and then the group and department-setting items before
      ''' it checks anything.
      ''' </summary>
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
         ' An empty name fails as Necessary even though the number is valid, and the error names
         ' the Name item.
         Assert.False(Validater.Execute(objGroup))
         Assert.Equal(ERR_STATUS.Necessary, Validater.ErrorStatus)
         Assert.Equal(GROUP_ABBR.Name, Validater.ErrorItem_GROUP_ABBR)

         ' With the name now valid, only the non-numeric number can fail, so the error is Numeric
         ' on GroupAbbrNo.
         objGroup.GroupAbbrNo = "x1"
         objGroup.Name = "Sales"
         Assert.False(Validater.Execute(objGroup))
         Assert.Equal(ERR_STATUS.Numeric, Validater.ErrorStatus)
         Assert.Equal(GROUP_ABBR.GroupAbbrNo, Validater.ErrorItem_GROUP_ABBR)

         ' Both fields valid on the same object, so the check passes and no earlier error lingers
         ' in the result.
         objGroup.GroupAbbrNo = "1"
         Assert.True(Validater.Execute(objGroup))
      End Sub

      <Fact>
      Public Sub AnAccountsLimitMustBeANumber()
         Dim objAuth As New DevUserAuth.CAuthSetting
         Dim objTrack As New DevUserAuth.Parameter.CTrackSetting
         objTrack.TrackName = "Sales"
         ' LimitOn "True" switches the limit check on, and -5 is rejected on the total print
         ' limit.
         objTrack.TotalPrint.LimitOn = "True"
         objTrack.TotalPrint.Limit = "-5"
         Assert.False(Validater.Execute(objAuth, objTrack))
         Assert.Equal(TRACK_SETTING.TotalPrint_Limit, Validater.ErrorItem_TRACK_SETTING)

         ' The same setting with a limit of 500 passes.
         objTrack.TotalPrint.Limit = "500"
         Assert.True(Validater.Execute(objAuth, objTrack))
      End Sub

      <Fact>
      Public Sub ASizeCounterErrorNamesTheSizeCounterList()
         ' The constructor loads only the group and department-setting items, so the department
         ' and user counter definitions are loaded here; this also resets any size limits an
         ' earlier run changed.
         Validater.InitAuth_TrackCounter()
         Validater.InitAuth_AuthCounter()
         Dim objTrack As New DevUserAuth.Parameter.CTrackCounter
         Dim objAuth As New DevUserAuth.Parameter.CAuthCounter
         ' A count of "12x" is not a number; each counter type reports it under its own error item
         ' for the size counter's count.
         objTrack.TotalSizeCounterList.Add(New DevUserAuth.Parameter.CTypeCounter With {.SizeCode = "A4", .Count = "12x"})
         objAuth.TotalSizeCounterList.Add(New DevUserAuth.Parameter.CTypeCounter With {.SizeCode = "A4", .Count = "12x"})
         Assert.False(Validater.Execute(objTrack))
         Assert.Equal(TRACK_COUNTER.TotalSizeCounterList_TotalSizeCounter_Count, Validater.ErrorItem_TRACK_COUNTER)
         Assert.False(Validater.Execute(objAuth))
         Assert.Equal(AUTH_COUNTER.TotalSizeCounterList_TotalSizeCounter_Count, Validater.ErrorItem_AUTH_COUNTER)

         ' A model whose size codes are at most two characters and that keeps at most one size counter.
         Validater.DefAuth_TrackCounter.TotalSizeCounterList.SizeCounter.SizeCode.MaxLength = "2"
         ' These edits change the shared definitions in place, and the Init calls at the top of
         ' this test reload them for the next run.
         Validater.DefAuth_AuthCounter.TotalSizeCounterList.SizeCounter.SizeCode.MaxLength = "2"
         ' Only the department counter's list is limited to one entry; the user counter's list
         ' keeps its shipped limit.
         Validater.DefAuth_TrackCounter.TotalSizeCounterList.ArraySize.Max = "1"
         ' "Letter" has six characters against a maximum of 2; Count is still "12x", yet the error
         ' names SizeCode, so the size code is the item reported.
         objTrack.TotalSizeCounterList(0).SizeCode = "Letter"
         objAuth.TotalSizeCounterList(0).SizeCode = "Letter"
         Assert.False(Validater.Execute(objTrack))
         Assert.Equal(TRACK_COUNTER.TotalSizeCounterList_TotalSizeCounter_SizeCode, Validater.ErrorItem_TRACK_COUNTER)
         Assert.False(Validater.Execute(objAuth))
         Assert.Equal(AUTH_COUNTER.TotalSizeCounterList_TotalSizeCounter_SizeCode, Validater.ErrorItem_AUTH_COUNTER)

         ' A second entry makes two against a maximum of 1, and the list's ArraySize is reported
         ' ahead of the bad size code in the first entry.
         objTrack.TotalSizeCounterList.Add(New DevUserAuth.Parameter.CTypeCounter With {.SizeCode = "A3", .Count = "1"})
         Assert.False(Validater.Execute(objTrack))
         Assert.Equal(TRACK_COUNTER.TotalSizeCounterList_ArraySize, Validater.ErrorItem_TRACK_COUNTER)
      End Sub

   End Class
End Namespace
