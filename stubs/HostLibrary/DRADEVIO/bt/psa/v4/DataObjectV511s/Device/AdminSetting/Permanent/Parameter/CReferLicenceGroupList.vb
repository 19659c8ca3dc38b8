' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CReferLicenceGroupList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>A list of CReferLicenceGroup.</summary>
   <Serializable()>
   Public Class CReferLicenceGroupList
      Inherits CDataList(Of Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup)

      ''' <summary>The first item whose Index is the given value; Nothing when none is.</summary>
      Public Function GetItemByIndex(ByVal strIndex As String) As Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup
         For Each objItem As Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup In Me
            If objItem.Index = strIndex Then Return objItem
         Next
         Return Nothing
      End Function
   End Class

End Namespace
