' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWebDavSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CWebDavSetting</summary>
   <Serializable()>
   Public Class CWebDavSetting

      Public Property CertificationCharSet As String = ""
      Public Property Enable As String = ""
      Public Property IsChunkSendEnable As String = ""
      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property Proxy As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWebDavSetting.CProxy = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWebDavSetting.CProxy()
      Public Property TimeOut As String = ""
      Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength()

      ''' <summary>‹CWebDavSetting.Proxy›</summary>
      <Serializable()>
      Public Class CProxy

         Public Property IsPasswordEnable As Boolean
         Public Property Password As String = ""
         Public Property PortNo As String = ""
         Public Property ServerAddress As String = ""
         Public Property UserName As String = ""
      End Class
   End Class

End Namespace
