' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAdmission.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CAdmission
      Inherits CDataObject

      Public Property AddressRangeList As New CAddressRangeList()
      Public Property Enable As String = Boolean.FalseString

      ''' <summary>The first item whose Index is the given value; Nothing when none is.</summary>
      Public Function GetItemByIndex(ByVal strIndex As String) As Device.AdminSetting.Network.Parameter.CFilteringAddressRange
         For Each objItem As Device.AdminSetting.Network.Parameter.CFilteringAddressRange In AddressRangeList
            If objItem.Index = strIndex Then Return objItem
         Next
         Return Nothing
      End Function

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The AddressRangeList part of CAdmission.</summary>
      <Serializable()>
      Public Class CAddressRangeList
         Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CFilteringAddressRange)
      End Class
   End Class

End Namespace
