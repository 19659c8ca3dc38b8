' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPaperCapability.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   ''' <summary>Device.Address.Parameter.CPaperCapability</summary>
   <Serializable()>
   Public Class CPaperCapability

      Public Property FaxOriginalWidth1 As String = ""
      Public Property FaxOriginalWidth2 As String = ""
      Public Property FaxOriginalWidth3 As String = ""
      Public Property IsFaxOriginalWidth1() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(FaxOriginalWidth1)
         End Get
         Set(ByVal value As Boolean)
            FaxOriginalWidth1 = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsFaxOriginalWidth2() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(FaxOriginalWidth2)
         End Get
         Set(ByVal value As Boolean)
            FaxOriginalWidth2 = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsFaxOriginalWidth3() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(FaxOriginalWidth3)
         End Get
         Set(ByVal value As Boolean)
            FaxOriginalWidth3 = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

   End Class

End Namespace
