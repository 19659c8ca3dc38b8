' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): CDeviceKeyCollection.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine

   ''' <summary>
   ''' The device models a plug-in supports.
   ''' </summary>
   <Serializable()> _
   Public Class CDeviceKeyCollection
      Inherits List(Of CDeviceKey)

   End Class

End Namespace
