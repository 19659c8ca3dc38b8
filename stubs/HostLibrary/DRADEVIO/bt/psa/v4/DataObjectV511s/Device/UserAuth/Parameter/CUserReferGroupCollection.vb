' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserReferGroupCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>Device.UserAuth.Parameter.CUserReferGroupCollection</summary>
   <Serializable()>
   Public Class CUserReferGroupCollection
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserReferLicenceGroup)

   End Class

End Namespace
