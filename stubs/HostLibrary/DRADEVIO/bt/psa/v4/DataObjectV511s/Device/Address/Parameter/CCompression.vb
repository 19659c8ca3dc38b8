' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CCompression.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CCompression
      Inherits CDataObject

      Public Property IsJpegColor As Boolean
      Public Property IsJpegGray As Boolean
      Public Property Jbig As String = ""
      Public Property Mh As String = Boolean.FalseString
      Public Property Mmr As String = Boolean.FalseString
      Public Property Mr As String = Boolean.FalseString

      Public Property IsMh() As Boolean
         Get
            Return CDataModelCopy.IsOn(Mh)
         End Get
         Set(ByVal value As Boolean)
            Mh = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsMmr() As Boolean
         Get
            Return CDataModelCopy.IsOn(Mmr)
         End Get
         Set(ByVal value As Boolean)
            Mmr = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsMr() As Boolean
         Get
            Return CDataModelCopy.IsOn(Mr)
         End Get
         Set(ByVal value As Boolean)
            Mr = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
