' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUsbList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CUsbList
      Inherits CDataObject

      Public Property IsScanToUsb() As Boolean
         Get
            Return CDataModelCopy.IsOn(ScanToUsb)
         End Get
         Set(ByVal value As Boolean)
            ScanToUsb = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsUsbPrint() As Boolean
         Get
            Return CDataModelCopy.IsOn(UsbPrint)
         End Get
         Set(ByVal value As Boolean)
            UsbPrint = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsUsbToBox() As Boolean
         Get
            Return CDataModelCopy.IsOn(UsbToBox)
         End Get
         Set(ByVal value As Boolean)
            UsbToBox = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property ScanToUsb As String = ""
      Public Property UsbPrint As String = ""
      Public Property UsbToBox As String = ""
   End Class

End Namespace
