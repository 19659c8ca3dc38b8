' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CGeneralContact.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo

   <Serializable()>
   Public Class CGeneralContact
      Inherits CDataObject

      Public Property CorpUrl As String = ""
      Public Property Info As String = ""
      Public Property OnlineHelpUrl As String = ""
      Public Property ProductHelpUrl As String = ""
      Public Property SiteName As String = ""
      Public Property SupplyInfo As String = ""
   End Class

End Namespace
