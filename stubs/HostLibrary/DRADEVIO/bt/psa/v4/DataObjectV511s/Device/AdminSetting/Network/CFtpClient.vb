' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFtpClient.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CFtpClient</summary>
   <Serializable()>
   Public Class CFtpClient

      Public Property Enable As String = ""
      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property PortNo As String = ""
      Public Property Proxy As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CFtpClient.CProxy = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CFtpClient.CProxy()
      Public Property TimeOut As String = ""

      ''' <summary>‹Network.CFtpClient.Proxy›</summary>
      <Serializable()>
      Public Class CProxy

         Public Property PortNo As String = ""
         Public Property ServerAddress As String = ""
      End Class
   End Class

End Namespace
