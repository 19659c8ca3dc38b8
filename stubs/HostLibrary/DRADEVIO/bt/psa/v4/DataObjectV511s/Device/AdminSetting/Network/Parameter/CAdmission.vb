' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAdmission.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CAdmission</summary>
   <Serializable()>
   Public Class CAdmission
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CFilteringAddressRange)

      Public Property AddressRangeList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CAdmission.CAddressRangeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CAdmission.CAddressRangeList()
      Public Property Enable As String = ""
      Public Function GetItemByIndex(ByVal arg1 As String) As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CFilteringAddressRange
         Throw New NotImplementedException()
      End Function

      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property


      ''' <summary>‹Parameter.CAdmission.AddressRangeList›</summary>
      <Serializable()>
      Public Class CAddressRangeList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CFilteringAddressRange)

      End Class
   End Class

End Namespace
