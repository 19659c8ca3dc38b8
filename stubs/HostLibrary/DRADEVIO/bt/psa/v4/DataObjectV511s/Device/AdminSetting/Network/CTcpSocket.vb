' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTcpSocket.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CTcpSocket
      Inherits CDataObject

      Public Property AsciiMode As String = Boolean.FalseString
      Public Property AsciiModePortNo As String = ""
      Public Property Enable As String = Boolean.FalseString
      Public Property PortNo As String = ""
      Public Property SslPortNo As String = ""
      Public Property UserSslTsl As String = Boolean.FalseString

      Public Property IsAsciiMode() As Boolean
         Get
            Return CDataModelCopy.IsOn(AsciiMode)
         End Get
         Set(ByVal value As Boolean)
            AsciiMode = CDataModelCopy.OnText(value)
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

      Public Property IsUserSslTsl() As Boolean
         Get
            Return CDataModelCopy.IsOn(UserSslTsl)
         End Get
         Set(ByVal value As Boolean)
            UserSslTsl = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
