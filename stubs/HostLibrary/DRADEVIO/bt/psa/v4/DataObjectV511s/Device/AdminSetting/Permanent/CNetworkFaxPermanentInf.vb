' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CNetworkFaxPermanentInf.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.CNetworkFaxPermanentInf</summary>
   <Serializable()>
   Public Class CNetworkFaxPermanentInf

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property NetworkFaxSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf.CNetworkFaxSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf.CNetworkFaxSetting()
      Public Property Report As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf.CReport = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf.CReport()

      ''' <summary>‹CNetworkFaxPermanentInf.NetworkFaxSetting›</summary>
      <Serializable()>
      Public Class CNetworkFaxSetting

         Public Property CompressMono As String = ""
         Public Property IPAddressFax As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf.CNetworkFaxSetting.CIPAddressFax = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf.CNetworkFaxSetting.CIPAddressFax()
         Public Property IsFaxTypeSipFax As Boolean
         Public Property SipFax As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf.CNetworkFaxSetting.CSipFax = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf.CNetworkFaxSetting.CSipFax()
         Public Property TypeInfo As String = ""

         ''' <summary>‹CNetworkFaxPermanentInf.NetworkFaxSetting.IPAddressFax›</summary>
         <Serializable()>
         Public Class CIPAddressFax

            Public Property ColorPermission As String = ""
            Public Property CompatibleSetting As String = ""
         End Class

         ''' <summary>‹CNetworkFaxPermanentInf.NetworkFaxSetting.SipFax›</summary>
         <Serializable()>
         Public Class CSipFax

            Public Property AdapterIPAddress As String = ""
            Public Property AdapterPortNo As String = ""
         End Class
      End Class

      ''' <summary>‹CNetworkFaxPermanentInf.Report›</summary>
      <Serializable()>
      Public Class CReport

         Public Property IsNetworkFaxError() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(NetworkFaxError)
            End Get
            Set(ByVal value As Boolean)
               NetworkFaxError = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property NetworkFaxError As String = ""
      End Class
   End Class

End Namespace
