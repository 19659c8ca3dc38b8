' Stand-in for the host library DRADEVIO.bt.psa.v4.BackupV511s (encrypted device files): MfpData.DeviceManagement.CAccessPermissionCollection.
Namespace DRADEVIO.bt.psa.v4.BackupV511s.MfpData.DeviceManagement

   <Serializable()> _
   Public Class CAccessPermissionCollection
      Inherits List(Of CAccessPermission)

      ''' <summary>
      ''' A copy of the list with copies of its entries.
      ''' </summary>
      Public Function Copy() As CAccessPermissionCollection
         Dim ret As New CAccessPermissionCollection
         For Each item As CAccessPermission In Me
            ret.Add(New CAccessPermission With {.FunctionKind = item.FunctionKind, .HavePermission = item.HavePermission})
         Next
         Return ret
      End Function

   End Class

End Namespace
