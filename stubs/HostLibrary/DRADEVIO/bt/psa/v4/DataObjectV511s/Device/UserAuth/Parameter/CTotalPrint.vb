' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTotalPrint.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   <Serializable()>
   Public Class CTotalPrint
      Inherits CDataObject

      Public Property Limit As String = ""
      Public Property LimitOn As String = Boolean.FalseString
      ''' <summary>The limit as a number (0 when Limit is not one); setting it sets Limit.</summary>
      Public Property LimitValue As Integer
         Get
            Dim intValue As Integer
            Integer.TryParse(Limit, intValue)
            Return intValue
         End Get
         Set(ByVal value As Integer)
            Limit = value.ToString()
         End Set
      End Property

      Public Property IsLimitOn() As Boolean
         Get
            Return CDataModelCopy.IsOn(LimitOn)
         End Get
         Set(ByVal value As Boolean)
            LimitOn = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
