' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CReferLicenceSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.CReferLicenceSetting</summary>
   <Serializable()>
   Public Class CReferLicenceSetting

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CReferLicenceSetting
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property ReferLicenceGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList()
   End Class

End Namespace
