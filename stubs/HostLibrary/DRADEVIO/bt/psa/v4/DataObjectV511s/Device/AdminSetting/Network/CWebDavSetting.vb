' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWebDavSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CWebDavSetting
      Inherits CDataObject

      Public Property CertificationCharSet As String = ""
      Public Property Enable As String = Boolean.FalseString
      Public Property IsChunkSendEnable As String = Boolean.FalseString
      Public Property Proxy As New CProxy()
      Public Property TimeOut As String = ""
      Public Property VerificationStrength As New Device.AdminSetting.Network.Parameter.CVerificationStrength()

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The Proxy part of CWebDavSetting.</summary>
      <Serializable()>
      Public Class CProxy
         Inherits CDataObject

         Public Property IsPasswordEnable As Boolean
         Public Property Password As String = ""
         Public Property PortNo As String = ""
         Public Property ServerAddress As String = ""
         Public Property UserName As String = ""
      End Class
   End Class

End Namespace
