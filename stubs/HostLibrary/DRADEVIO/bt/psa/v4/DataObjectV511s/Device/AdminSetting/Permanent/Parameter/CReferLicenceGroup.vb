' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CReferLicenceGroup.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup</summary>
   <Serializable()>
   Public Class CReferLicenceGroup

      Public Property ReferGroupName As String = ""
      Public Property ReferGroupNo As String = ""
      Public Property ReferPossibleLevel As String = ""
   End Class

End Namespace
