' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CReferLicenceGroup.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CReferLicenceGroup
      Inherits CDataObject

      Public Property ReferGroupName As String = ""
      Public Property ReferGroupNo As String = ""
      Public Property ReferPossibleLevel As String = ""
      Public Property Index As String = ""
   End Class

End Namespace
