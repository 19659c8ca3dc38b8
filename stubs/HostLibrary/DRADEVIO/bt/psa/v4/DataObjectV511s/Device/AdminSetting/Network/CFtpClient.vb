' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFtpClient.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CFtpClient
      Inherits CDataObject

      Public Property Enable As String = Boolean.FalseString
      Public Property PortNo As String = ""
      Public Property Proxy As New CProxy()
      Public Property TimeOut As String = ""

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The Proxy part of CFtpClient.</summary>
      <Serializable()>
      Public Class CProxy
         Inherits CDataObject

         Public Property PortNo As String = ""
         Public Property ServerAddress As String = ""
      End Class
   End Class

End Namespace
