' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): DeviceManagement.CAccessPermission.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

   ''' <summary>
   ''' Whether the user may access one function of a managed device.
   ''' </summary>
   <Serializable()> _
   Public Class CAccessPermission

      Public Property FunctionKind As CEnumDefine.EFunction
      Public Property HavePermission As Boolean

   End Class

End Namespace
