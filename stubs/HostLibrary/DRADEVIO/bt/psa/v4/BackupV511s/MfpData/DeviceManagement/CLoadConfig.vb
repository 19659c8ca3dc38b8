' Stand-in for the host library DRADEVIO.bt.psa.v4.BackupV511s (encrypted device files): MfpData.DeviceManagement.CLoadConfig.
Namespace DRADEVIO.bt.psa.v4.BackupV511s.MfpData.DeviceManagement

   ''' <summary>
   ''' How one function of the device was loaded, as kept in a file.
   ''' </summary>
   <Serializable()> _
   Public Class CLoadConfig

      Public Property FunctionKind As CEnumDefine.EFunction
      Public Property CanOperate As Boolean
      Public Property DoLoad As Boolean
      Public Property DoWrite As Boolean
      Public Property LoadOption As CEnumDefine.ELoadOption
      Public Property LastAccessDate As DateTime

   End Class

End Namespace
