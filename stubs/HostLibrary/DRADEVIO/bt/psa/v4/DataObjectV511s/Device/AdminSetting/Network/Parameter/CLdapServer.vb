' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CLdapServer.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CLdapServer</summary>
   <Serializable()>
   Public Class CLdapServer

      Public Property AuthenticationMethod As String = ""
      Public Property AuthenticationUserList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CLdapServer.CAuthenticationUserList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CLdapServer.CAuthenticationUserList()
      Public Property Index As String = ""
      Public Property IsReferral() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Referral)
         End Get
         Set(ByVal value As Boolean)
            Referral = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsSslOn As Boolean
      Public Property LdapSearch As String = ""
      Public Property MaxResult As String = ""
      Public Property PortNo As String = ""
      Public Property Referral As String = ""
      Public Property SearchBase As String = ""
      Public Property ServerAddress As String = ""
      Public Property ServerAuthenticationMethod As String = ""
      Public Property ServerName As String = ""
      Public Property SslPortNo As String = ""
      Public Property TimeOut As String = ""
      Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength()

      ''' <summary>‹CLdapServer.AuthenticationUserList›</summary>
      <Serializable()>
      Public Class CAuthenticationUserList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CAuthenticationUser)

      End Class
   End Class

End Namespace
