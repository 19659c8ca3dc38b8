' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): DeviceManagement.CAccessPermissionCollection.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

   ''' <summary>
   ''' The access permissions of a managed device.
   ''' </summary>
   <Serializable()> _
   Public Class CAccessPermissionCollection
      Inherits List(Of CAccessPermission)

   End Class

End Namespace
