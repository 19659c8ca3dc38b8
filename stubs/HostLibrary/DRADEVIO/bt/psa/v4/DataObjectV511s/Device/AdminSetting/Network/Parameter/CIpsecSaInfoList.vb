' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIpsecSaInfoList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CIpsecSaInfoList</summary>
   <Serializable()>
   Public Class CIpsecSaInfoList
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsecSaInfo)

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Function IsDuplicateEspAh() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsEnable() As Boolean
         Throw New NotImplementedException()
      End Function

   End Class

End Namespace
