' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUsbList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CUsbList</summary>
   <Serializable()>
   Public Class CUsbList

      Public Property IsScanToUsb() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(ScanToUsb)
         End Get
         Set(ByVal value As Boolean)
            ScanToUsb = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsUsbPrint() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(UsbPrint)
         End Get
         Set(ByVal value As Boolean)
            UsbPrint = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsUsbToBox() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(UsbToBox)
         End Get
         Set(ByVal value As Boolean)
            UsbToBox = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property ScanToUsb As String = ""
      Public Property UsbPrint As String = ""
      Public Property UsbToBox As String = ""
   End Class

End Namespace
