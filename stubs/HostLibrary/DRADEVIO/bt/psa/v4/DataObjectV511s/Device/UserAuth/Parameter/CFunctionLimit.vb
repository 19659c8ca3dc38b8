' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFunctionLimit.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>
   ''' Holds which device functions a user may use: some switches are stored as text and read or
   ''' written as Booleans through CDataModelCopy.IsOn and OnText, others are plain Booleans.
   ''' IsError reads EditFlag through CEnumDefine.IsErrorFlag, and IsModified only returns
   ''' ModifyFlag as callers set it.
   ''' </summary>
   <Serializable()>
   Public Class CFunctionLimit
      Inherits CDataObject

      Public Property EnableScanToUsb As String = Boolean.FalseString
      Public Property IsEnableAddressManualInput As Boolean
      Public Property ModifyFlag As Boolean
      Public Property EnableBox As String = Boolean.FalseString
      Public Property EnableCopy As String = Boolean.FalseString
      Public Property EnableFaxSend As String = Boolean.FalseString
      Public Property EnablePrint As String = Boolean.FalseString
      Public Property EnablePrintSend As String = Boolean.FalseString
      Public Property EnableScan As String = Boolean.FalseString
      Public Property IsEnableAuthDevice As Boolean
      Public Property IsEnableMobilePrint As Boolean
      Public Property IsEnableUsbRead As Boolean
      Public Property IsEnableWebBrowser As Boolean

      Public Property IsEnableBox() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableBox)
         End Get
         Set(ByVal value As Boolean)
            EnableBox = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableCopy() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableCopy)
         End Get
         Set(ByVal value As Boolean)
            EnableCopy = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableFaxSend() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableFaxSend)
         End Get
         Set(ByVal value As Boolean)
            EnableFaxSend = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnablePrint() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnablePrint)
         End Get
         Set(ByVal value As Boolean)
            EnablePrint = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnablePrintSend() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnablePrintSend)
         End Get
         Set(ByVal value As Boolean)
            EnablePrintSend = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableScan() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableScan)
         End Get
         Set(ByVal value As Boolean)
            EnableScan = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableScanToUsb() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableScanToUsb)
         End Get
         Set(ByVal value As Boolean)
            EnableScanToUsb = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property EditFlag As Device.Common.CEnumDefine.EEditFlag

      Public Function IsError() As Boolean
         Return Device.Common.CEnumDefine.IsErrorFlag(EditFlag)
      End Function

      Public Function IsModified() As Boolean
         Return ModifyFlag
      End Function
   End Class

End Namespace
