' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CResolutionCapability.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CResolutionCapability
      Inherits CDataObject

      Public Property Resol200_100 As String = Boolean.FalseString
      Public Property Resol200_200 As String = Boolean.FalseString
      Public Property Resol300_300 As String = Boolean.FalseString
      Public Property Resol400_400 As String = Boolean.FalseString
      Public Property Resol600_600 As String = Boolean.FalseString

      Public Property IsResol200_100() As Boolean
         Get
            Return CDataModelCopy.IsOn(Resol200_100)
         End Get
         Set(ByVal value As Boolean)
            Resol200_100 = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsResol200_200() As Boolean
         Get
            Return CDataModelCopy.IsOn(Resol200_200)
         End Get
         Set(ByVal value As Boolean)
            Resol200_200 = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsResol300_300() As Boolean
         Get
            Return CDataModelCopy.IsOn(Resol300_300)
         End Get
         Set(ByVal value As Boolean)
            Resol300_300 = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsResol400_400() As Boolean
         Get
            Return CDataModelCopy.IsOn(Resol400_400)
         End Get
         Set(ByVal value As Boolean)
            Resol400_400 = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsResol600_600() As Boolean
         Get
            Return CDataModelCopy.IsOn(Resol600_600)
         End Get
         Set(ByVal value As Boolean)
            Resol600_600 = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
