' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWebService.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CWebService</summary>
   <Serializable()>
   Public Class CWebService

      Public Property EnableSsl As String = ""
      Public Property FriendlyName As String = ""
      Public Property IsEnableSsl() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnableSsl)
         End Get
         Set(ByVal value As Boolean)
            EnableSsl = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsPublicationService() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(PublicationService)
         End Get
         Set(ByVal value As Boolean)
            PublicationService = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property PublicationService As String = ""
      Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength()
   End Class

End Namespace
