Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine

Namespace Admin
   ''' <summary>
   ''' The IP filtering panels: an admission or rejection range reaches the settings; a range
   ''' whose end lies before its start, or whose address is not an IPv4 address, is listed in
   ''' CErrorControl's list against the range's item.
   ''' </summary>
   Public Class IpFilteringTests

      ''' <summary>
      ''' Finds the range control by name and writes its start input before its end input. Callers
      ''' check the panel only after both are set.
      ''' </summary>
      Private Shared Sub SetRange(ByVal objPanel As AdminPanel, ByVal strControl As String, ByVal strStart As String, ByVal strEnd As String)
         Dim objRange As Control = objPanel.Part(Of Control)(strControl)
         objPanel.Part(Of PsaInputText)("txtStart", objRange).Text = strStart
         objPanel.Part(Of PsaInputText)("txtEnd", objRange).Text = strEnd
      End Sub

      <Fact>
      Public Sub AnAdmissionRangeEndingBeforeItsStartIsListed()
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType, AdminPanel.NewDevice())
            ' In the last octet, the start is 100 and the end is 10. The end lies before the
            ' start, so the range item is listed and the state becomes NG.
            SetRange(objPanel, "ctlIPFilteringAdmissionRange2", "192.168.1.100", "192.168.1.10")
            Assert.NotNull(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2))
            Assert.Equal(EEditFlag.NG, objPanel.State())

            ' Swapping the bounds clears the item's error and leaves the state at Modify.
            SetRange(objPanel, "ctlIPFilteringAdmissionRange2", "192.168.1.10", "192.168.1.100")
            Assert.Null(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2))
            Assert.Equal(EEditFlag.Modify, objPanel.State())
            ' Index "2" (a string) is the second admission range, the one bound to
            ' ctlIPFilteringAdmissionRange2. It holds both addresses as typed.
            Dim objRange = objPanel.Setting.NetworkSetting.IPFiltering.Admission.GetItemByIndex("2")
            Assert.Equal({"192.168.1.10", "192.168.1.100"}, {objRange.StartAddress, objRange.EndAddress})
         End Using
      End Sub

      <Fact>
      Public Sub ARejectionRangeThatIsNoAddressIsListed()
         Using objPanel As New AdminPanel(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType, AdminPanel.NewDevice())
            ' A letter in the last octet means the start is not an IPv4 address. The text still
            ' reaches range 1's setting.
            SetRange(objPanel, "ctlIPFilteringRejectionRange1", "10.0.0.x", "10.0.0.9")
            Assert.Equal("10.0.0.x", objPanel.Setting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex("1").StartAddress)
            ' Only range 1 is listed and range 2 stays clear, so each error is attached to its own
            ' item.
            Assert.NotNull(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1))
            Assert.Null(objPanel.ErrorOf(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2))
         End Using
      End Sub

   End Class
End Namespace
