' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CReferLicenceSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CReferLicenceSetting
      Inherits CDataObject

      Public Property ReferLicenceGroupList As New Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList()

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CReferLicenceSetting
         Return CDataModelCopy.DeepCopy(Me)
      End Function
   End Class

End Namespace
