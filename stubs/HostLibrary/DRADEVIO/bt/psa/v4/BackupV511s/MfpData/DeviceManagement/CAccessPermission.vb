' Stand-in for the host library DRADEVIO.bt.psa.v4.BackupV511s (encrypted device files): MfpData.DeviceManagement.CAccessPermission.
Namespace DRADEVIO.bt.psa.v4.BackupV511s.MfpData.DeviceManagement

   <Serializable()> _
   Public Class CAccessPermission

      Public Property FunctionKind As CEnumDefine.EFunction
      Public Property HavePermission As Boolean

   End Class

End Namespace
