' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIPAddressFaxMode.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   ''' <summary>Device.Address.Parameter.CIPAddressFaxMode</summary>
   <Serializable()>
   Public Class CIPAddressFaxMode

      Public Property Host As String = ""
      Public Property PortNo As String = ""
   End Class

End Namespace
