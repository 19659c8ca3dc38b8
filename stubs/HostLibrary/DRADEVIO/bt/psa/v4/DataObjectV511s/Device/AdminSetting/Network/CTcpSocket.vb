' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTcpSocket.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CTcpSocket</summary>
   <Serializable()>
   Public Class CTcpSocket

      Public Property AsciiMode As String = ""
      Public Property AsciiModePortNo As String = ""
      Public Property Enable As String = ""
      Public Property IsAsciiMode() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(AsciiMode)
         End Get
         Set(ByVal value As Boolean)
            AsciiMode = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsUserSslTsl() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(UserSslTsl)
         End Get
         Set(ByVal value As Boolean)
            UserSslTsl = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property PortNo As String = ""
      Public Property SslPortNo As String = ""
      Public Property UserSslTsl As String = ""
   End Class

End Namespace
