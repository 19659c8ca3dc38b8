' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSnmpUser.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CSnmpUser
      Inherits CDataObject

      Public Property AccessType As String = ""
      Public Property Index As String = ""
      Public Property UserName As String = ""
      Public Property AuthPassword As String = ""
      Public Property IsEnableAuthPassword As Boolean
      Public Property IsEnablePrivacyPassword As Boolean
      Public Property PrivacyPassword As String = ""
      Public Property AuthPasswordRe As String = ""
      Public Property CurrentAuthPassword As String = ""
      Public Property CurrentPrivacyPassword As String = ""
      Public Property PrivacyPasswordRe As String = ""
   End Class

End Namespace
