' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CCapability.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CCapability
      Inherits CDataObject

      Public Property Compression As New Device.Address.Parameter.CCompression()
      Public Property IfaxCapability As String = Boolean.FalseString
      Public Property PaperCapability As New Device.Address.Parameter.CPaperCapability()
      Public Property ResolutionCapability As New Device.Address.Parameter.CResolutionCapability()

      Public Property IsIfaxCapability() As Boolean
         Get
            Return CDataModelCopy.IsOn(IfaxCapability)
         End Get
         Set(ByVal value As Boolean)
            IfaxCapability = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
