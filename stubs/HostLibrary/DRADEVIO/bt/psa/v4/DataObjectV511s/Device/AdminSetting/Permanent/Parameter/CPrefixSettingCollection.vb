' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPrefixSettingCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection</summary>
   <Serializable()>
   Public Class CPrefixSettingCollection
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CPrefixSetting)

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Function IsEdited() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsError() As Boolean
         Throw New NotImplementedException()
      End Function

   End Class

End Namespace
