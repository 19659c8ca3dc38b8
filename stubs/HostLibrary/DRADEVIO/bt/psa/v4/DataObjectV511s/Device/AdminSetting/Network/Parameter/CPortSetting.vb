' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPortSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CPortSetting</summary>
   <Serializable()>
   Public Class CPortSetting

      Public Property Enable As String = ""
      Public Property Index As String = ""
      Public Property PortNo As String = ""
      Public Property PrintSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPortInfoPrintSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPortInfoPrintSetting()
   End Class

End Namespace
