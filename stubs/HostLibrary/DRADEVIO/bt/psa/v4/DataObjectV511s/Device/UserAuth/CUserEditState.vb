' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserEditState.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

   ''' <summary>Device.UserAuth.CUserEditState</summary>
   <Serializable()>
   Public Class CUserEditState

      Public Property AddressManualInputEnabledCheck As Object
      Public Property BoxEnabledCheck As Object
      Public Property BoxLimitSetting As String = ""
      Public Property CopyEnabledCheck As Object
      Public Property EnableBwPrint As String = ""
      Public Property EnableColorPrint As String = ""
      Public Property EnableColorSend As String = ""
      Public Property FaxEnabledCheck As Object
      Public Property LimitSetting As String = ""
      Public Property MailAddressText As Object
      Public Property PasswordText As Object
      Public Property PrintEnabledCheck As Object
      Public Property PrintSendEnabledCheck As Object
      Public Property ReferSetting As Object
      Public Property ScanEnabledCheck As Object
      Public Property ScanToUSBEnabledCheck As Object
      Public Property TrackCombo As Object
   End Class

End Namespace
