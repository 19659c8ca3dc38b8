' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFtpServerMode.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CFtpServerMode
      Inherits CDataObject

      Public Property Address As String = ""
      Public Property Anonymous As String = ""
      Public Property Folder As String = ""
      Public Property Passive As String = Boolean.FalseString
      Public Property Password As String = ""
      Public Property PortNo As String = ""
      Public Property Proxy As String = Boolean.FalseString
      Public Property User As String = ""

      Public Property IsPassive() As Boolean
         Get
            Return CDataModelCopy.IsOn(Passive)
         End Get
         Set(ByVal value As Boolean)
            Passive = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsProxy() As Boolean
         Get
            Return CDataModelCopy.IsOn(Proxy)
         End Get
         Set(ByVal value As Boolean)
            Proxy = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
