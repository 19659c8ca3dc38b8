' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPrintService.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CPrintService
      Inherits CDataObject

      Public Property Enable As String = Boolean.FalseString
      Public Property PlaceName As String = ""
      Public Property PrinterInfo As String = ""
      Public Property PrinterName As String = ""

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
