' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWebDavMode.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CWebDavMode
      Inherits CDataObject

      Public Property Address As String = ""
      Public Property Folder As String = ""
      Public Property Password As String = ""
      Public Property PortNo As String = ""
      Public Property Proxy As String = Boolean.FalseString
      Public Property Ssl As String = Boolean.FalseString
      Public Property User As String = ""

      Public Property IsProxy() As Boolean
         Get
            Return CDataModelCopy.IsOn(Proxy)
         End Get
         Set(ByVal value As Boolean)
            Proxy = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsSsl() As Boolean
         Get
            Return CDataModelCopy.IsOn(Ssl)
         End Get
         Set(ByVal value As Boolean)
            Ssl = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
