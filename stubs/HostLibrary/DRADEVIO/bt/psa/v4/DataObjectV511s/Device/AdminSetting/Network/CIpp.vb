' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIpp.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CIpp</summary>
   <Serializable()>
   Public Class CIpp

      Public Property Info As String = ""
      Public Property IppAuthentication As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CIpp.CIppAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CIpp.CIppAuthentication()
      Public Property IsAcceptingJob As Boolean
      Public Property IsEnable As Boolean
      Public Property Location As String = ""
      Public Property OperationList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CIpp.COperationList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CIpp.COperationList()
      Public Property PrinterName As String = ""
      Public Property PrinterUriList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CIpp.CPrinterUriList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CIpp.CPrinterUriList()

      ''' <summary>‹Network.CIpp.IppAuthentication›</summary>
      <Serializable()>
      Public Class CIppAuthentication

         Public Property AuthenticationType As String = ""
         Public Property IsEnable As Boolean
         Public Property IsPasswordEnable As Boolean
         Public Property Password As String = ""
         Public Property Realm As String = ""
         Public Property UserName As String = ""
      End Class

      ''' <summary>‹Network.CIpp.OperationList›</summary>
      <Serializable()>
      Public Class COperationList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.COperation)

         Public Function GetItemByType(ByVal arg1 As String) As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.COperation
            Throw New NotImplementedException()
         End Function

      End Class

      ''' <summary>‹Network.CIpp.PrinterUriList›</summary>
      <Serializable()>
      Public Class CPrinterUriList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPrinterUri)

         Public Function GetItemByIndex(ByVal arg1 As String) As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPrinterUri
            Throw New NotImplementedException()
         End Function

      End Class
   End Class

End Namespace
