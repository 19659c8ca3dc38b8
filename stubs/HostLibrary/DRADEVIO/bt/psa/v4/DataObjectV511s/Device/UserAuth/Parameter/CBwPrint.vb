' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CBwPrint.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   <Serializable()>
   Public Class CBwPrint
      Inherits CDataObject

      Public Property Limit As String = ""
      Public Property LimitOn As String = Boolean.FalseString
      Public Property LimitValue As Integer
      Public Property Print As String = Boolean.FalseString

      Public Property IsLimitOn() As Boolean
         Get
            Return CDataModelCopy.IsOn(LimitOn)
         End Get
         Set(ByVal value As Boolean)
            LimitOn = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsPrint() As Boolean
         Get
            Return CDataModelCopy.IsOn(Print)
         End Get
         Set(ByVal value As Boolean)
            Print = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
