' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CLdapServer.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CLdapServer
      Inherits CDataObject

      Public Property AuthenticationMethod As String = ""
      Public Property AuthenticationUserList As New CAuthenticationUserList()
      Public Property Index As String = ""
      Public Property IsSslOn As Boolean
      Public Property LdapSearch As String = ""
      Public Property MaxResult As String = ""
      Public Property PortNo As String = ""
      Public Property Referral As String = Boolean.FalseString
      Public Property SearchBase As String = ""
      Public Property ServerAddress As String = ""
      Public Property ServerAuthenticationMethod As String = ""
      Public Property ServerName As String = ""
      Public Property SslPortNo As String = ""
      Public Property TimeOut As String = ""
      Public Property VerificationStrength As New Device.AdminSetting.Network.Parameter.CVerificationStrength()

      Public Property IsReferral() As Boolean
         Get
            Return CDataModelCopy.IsOn(Referral)
         End Get
         Set(ByVal value As Boolean)
            Referral = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The AuthenticationUserList part of CLdapServer.</summary>
      <Serializable()>
      Public Class CAuthenticationUserList
         Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CAuthenticationUser)
      End Class
   End Class

End Namespace
