' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserReferGroupCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>A list of CUserReferLicenceGroup.</summary>
   <Serializable()>
   Public Class CUserReferGroupCollection
      Inherits CDataList(Of Device.UserAuth.Parameter.CUserReferLicenceGroup)
   End Class

End Namespace
