' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CReferLicenceGroupList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList</summary>
   <Serializable()>
   Public Class CReferLicenceGroupList
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup)

      Public Function GetItemByIndex(ByVal arg1 As String) As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup
         Throw New NotImplementedException()
      End Function

   End Class

End Namespace
