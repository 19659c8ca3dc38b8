' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFaxMode.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   ''' <summary>Device.Address.Parameter.CFaxMode</summary>
   <Serializable()>
   Public Class CFaxMode

      Public Property PhoneNumber As String = ""
   End Class

End Namespace
