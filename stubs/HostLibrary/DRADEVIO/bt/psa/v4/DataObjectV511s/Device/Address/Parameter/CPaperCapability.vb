' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPaperCapability.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CPaperCapability
      Inherits CDataObject

      Public Property FaxOriginalWidth1 As String = Boolean.FalseString
      Public Property FaxOriginalWidth2 As String = Boolean.FalseString
      Public Property FaxOriginalWidth3 As String = Boolean.FalseString

      Public Property IsFaxOriginalWidth1() As Boolean
         Get
            Return CDataModelCopy.IsOn(FaxOriginalWidth1)
         End Get
         Set(ByVal value As Boolean)
            FaxOriginalWidth1 = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsFaxOriginalWidth2() As Boolean
         Get
            Return CDataModelCopy.IsOn(FaxOriginalWidth2)
         End Get
         Set(ByVal value As Boolean)
            FaxOriginalWidth2 = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsFaxOriginalWidth3() As Boolean
         Get
            Return CDataModelCopy.IsOn(FaxOriginalWidth3)
         End Get
         Set(ByVal value As Boolean)
            FaxOriginalWidth3 = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
