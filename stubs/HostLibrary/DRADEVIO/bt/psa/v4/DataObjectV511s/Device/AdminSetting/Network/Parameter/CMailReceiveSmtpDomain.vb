' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailReceiveSmtpDomain.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CMailReceiveSmtpDomain
      Inherits CDataObject

      Public Property DomainInfoList As New CDomainInfoList()
      Public Property Enable As String = Boolean.FalseString

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CMailReceiveSmtpDomain
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The DomainInfoList part of CMailReceiveSmtpDomain.</summary>
      <Serializable()>
      Public Class CDomainInfoList
         Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo)
      End Class
   End Class

End Namespace
