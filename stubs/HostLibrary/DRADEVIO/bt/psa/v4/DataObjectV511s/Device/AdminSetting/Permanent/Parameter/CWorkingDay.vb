' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWorkingDay.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CWorkingDay</summary>
   <Serializable()>
   Public Class CWorkingDay

      Public Property Day As String = ""
      Public Property Enable As String = ""
      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
