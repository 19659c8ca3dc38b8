' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CNtp.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CNtp
      Inherits CDataObject

      Public Property AutoTimeSetting As String = Boolean.FalseString
      Public Property Enable As String = Boolean.FalseString
      Public Property IsIpv6ServerAddressAutoObtain As Boolean
      Public Property PollingTime As String = ""
      Public Property PortNo As String = ""
      Public Property ServerAddress As String = ""

      Public Property IsAutoTimeSetting() As Boolean
         Get
            Return CDataModelCopy.IsOn(AutoTimeSetting)
         End Get
         Set(ByVal value As Boolean)
            AutoTimeSetting = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
