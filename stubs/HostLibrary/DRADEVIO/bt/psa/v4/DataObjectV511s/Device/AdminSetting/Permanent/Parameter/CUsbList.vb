' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUsbList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CUsbList
      Inherits CDataObject

      Public Property ScanToUsb As String = Boolean.FalseString
      Public Property UsbPrint As String = Boolean.FalseString
      Public Property UsbToBox As String = Boolean.FalseString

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
   End Class

End Namespace
