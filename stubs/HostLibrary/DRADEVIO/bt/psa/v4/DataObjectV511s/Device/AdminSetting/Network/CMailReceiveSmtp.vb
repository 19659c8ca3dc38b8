' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailReceiveSmtp.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CMailReceiveSmtp
      Inherits CDataObject

      Public Property DomainFilter As New Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainFilter()
      Public Property DsnResult As String = Boolean.FalseString
      Public Property Enable As String = Boolean.FalseString
      Public Property MailReceiveSmtpAuthentication As New Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthentication()
      Public Property MaxConnectCount As String = ""
      Public Property PortNo As String = ""
      Public Property SslPortNo As String = ""
      Public Property SslType As String = ""
      Public Property TimeOut As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CMailReceiveSmtp
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property IsDsnResult() As Boolean
         Get
            Return CDataModelCopy.IsOn(DsnResult)
         End Get
         Set(ByVal value As Boolean)
            DsnResult = CDataModelCopy.OnText(value)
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
