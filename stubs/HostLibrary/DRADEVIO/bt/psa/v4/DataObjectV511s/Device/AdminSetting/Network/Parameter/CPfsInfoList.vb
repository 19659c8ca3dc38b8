' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPfsInfoList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CPfsInfoList</summary>
   <Serializable()>
   Public Class CPfsInfoList
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo)

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfoList
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Function IsEnable() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsFoundDuplicateAddress() As Boolean
         Throw New NotImplementedException()
      End Function

   End Class

End Namespace
