' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWebService.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CWebService
      Inherits CDataObject

      Public Property EnableSsl As String = Boolean.FalseString
      Public Property FriendlyName As String = ""
      Public Property PublicationService As String = Boolean.FalseString
      Public Property VerificationStrength As New Device.AdminSetting.Network.Parameter.CVerificationStrength()

      Public Property IsEnableSsl() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableSsl)
         End Get
         Set(ByVal value As Boolean)
            EnableSsl = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsPublicationService() As Boolean
         Get
            Return CDataModelCopy.IsOn(PublicationService)
         End Get
         Set(ByVal value As Boolean)
            PublicationService = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
