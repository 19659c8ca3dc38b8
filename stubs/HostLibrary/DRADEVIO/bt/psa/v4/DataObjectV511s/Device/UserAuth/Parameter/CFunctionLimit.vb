' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFunctionLimit.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>Device.UserAuth.Parameter.CFunctionLimit</summary>
   <Serializable()>
   Public Class CFunctionLimit

      Public Property EnableScanToUsb As String = ""
      Public Property IsEnableAddressManualInput As Boolean
      Public Property IsEnableBox() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnableBox)
         End Get
         Set(ByVal value As Boolean)
            EnableBox = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableCopy() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnableCopy)
         End Get
         Set(ByVal value As Boolean)
            EnableCopy = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableFaxSend() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnableFaxSend)
         End Get
         Set(ByVal value As Boolean)
            EnableFaxSend = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnablePrint() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnablePrint)
         End Get
         Set(ByVal value As Boolean)
            EnablePrint = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnablePrintSend() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnablePrintSend)
         End Get
         Set(ByVal value As Boolean)
            EnablePrintSend = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableScan() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnableScan)
         End Get
         Set(ByVal value As Boolean)
            EnableScan = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableScanToUsb() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnableScanToUsb)
         End Get
         Set(ByVal value As Boolean)
            EnableScanToUsb = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Function IsError() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsModified() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property ModifyFlag As Boolean
      Public Property EnableBox As String = ""
      Public Property EnableCopy As String = ""
      Public Property EnableFaxSend As String = ""
      Public Property EnablePrint As String = ""
      Public Property EnablePrintSend As String = ""
      Public Property EnableScan As String = ""
      Public Property IsEnableAuthDevice As Boolean
      Public Property IsEnableMobilePrint As Boolean
      Public Property IsEnableUsbRead As Boolean
      Public Property IsEnableWebBrowser As Boolean
   End Class

End Namespace
