' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): COperationLevel.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.COperationLevel</summary>
   <Serializable()>
   Public Class COperationLevel

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.COperationLevel
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property FromAddressLock2 As String = ""
      Public Function IsEdited() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsError() As Boolean
         Throw New NotImplementedException()
      End Function

   End Class

End Namespace
