' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserBoxLimit.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>The BoxNumberLimit part of CAuthUserSetting.</summary>
   <Serializable()>
   Public Class CUserBoxLimit
      Inherits CDataObject

      Public Property Limit As String = ""
      Public Property LimitOn As String = Boolean.FalseString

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
