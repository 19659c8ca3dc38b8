' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAppleTalk.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CAppleTalk</summary>
   <Serializable()>
   Public Class CAppleTalk

      Public Property Enable As String = ""
      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property PrinterName As String = ""
      Public Property Zone As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CAppleTalk.CZone = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CAppleTalk.CZone()

      ''' <summary>‹Network.CAppleTalk.Zone›</summary>
      <Serializable()>
      Public Class CZone

         Public Property Desired As String = ""
      End Class
   End Class

End Namespace
