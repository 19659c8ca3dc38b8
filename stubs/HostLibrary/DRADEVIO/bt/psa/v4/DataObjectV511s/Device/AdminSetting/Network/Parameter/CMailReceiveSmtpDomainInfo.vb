' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailReceiveSmtpDomainInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo</summary>
   <Serializable()>
   Public Class CMailReceiveSmtpDomainInfo

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property Domain As String = ""
      Public Property Entry As String = ""
      Public Property Index As String = ""
      Public Property IsEntry() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Entry)
         End Get
         Set(ByVal value As Boolean)
            Entry = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

   End Class

End Namespace
