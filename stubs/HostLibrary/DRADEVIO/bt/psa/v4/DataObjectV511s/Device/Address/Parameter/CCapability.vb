' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CCapability.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   ''' <summary>Device.Address.Parameter.CCapability</summary>
   <Serializable()>
   Public Class CCapability

      Public Property Compression As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CCompression = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CCompression()
      Public Property IfaxCapability As String = ""
      Public Property IsIfaxCapability() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(IfaxCapability)
         End Get
         Set(ByVal value As Boolean)
            IfaxCapability = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property PaperCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CPaperCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CPaperCapability()
      Public Property ResolutionCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CResolutionCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CResolutionCapability()
   End Class

End Namespace
