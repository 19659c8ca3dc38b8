' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): DeviceManagement.IExecutableTask.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

   ''' <summary>
   ''' A task a plug-in hands to the host to run without its window (bulk copy, admin check).
   ''' </summary>
   Public Interface IExecutableTask
   End Interface

End Namespace
