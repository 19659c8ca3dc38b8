' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): DeviceManagement.CLoadConfig.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

   ''' <summary>
   ''' How one function of a managed device is loaded and written.
   ''' </summary>
   <Serializable()> _
   Public Class CLoadConfig

      Public Property FunctionKind As CEnumDefine.EFunction
      Public Property CanOperate As Boolean
      Public Property DoLoad As Boolean
      Public Property DoWrite As Boolean
      Public Property IsNoAccess As Boolean
      Public Property LoadOption As CEnumDefine.ELoadOption
      Public Property LastAccessDate As DateTime

   End Class

End Namespace
