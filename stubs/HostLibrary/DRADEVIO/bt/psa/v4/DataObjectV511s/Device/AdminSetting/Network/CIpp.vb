' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIpp.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CIpp
      Inherits CDataObject

      Public Property Info As String = ""
      Public Property IppAuthentication As New CIppAuthentication()
      Public Property IsAcceptingJob As Boolean
      Public Property IsEnable As Boolean
      Public Property Location As String = ""
      Public Property OperationList As New COperationList()
      Public Property PrinterName As String = ""
      Public Property PrinterUriList As New CPrinterUriList()

      ''' <summary>The IppAuthentication part of CIpp.</summary>
      <Serializable()>
      Public Class CIppAuthentication
         Inherits CDataObject

         Public Property AuthenticationType As String = ""
         Public Property IsEnable As Boolean
         Public Property IsPasswordEnable As Boolean
         Public Property Password As String = ""
         Public Property Realm As String = ""
         Public Property UserName As String = ""
      End Class

      ''' <summary>The OperationList part of CIpp.</summary>
      <Serializable()>
      Public Class COperationList
         Inherits CDataList(Of Device.AdminSetting.Network.Parameter.COperation)

         ''' <summary>The first item whose Type is the given value; Nothing when none is.</summary>
         Public Function GetItemByType(ByVal strType As String) As Device.AdminSetting.Network.Parameter.COperation
            For Each objItem As Device.AdminSetting.Network.Parameter.COperation In Me
               If objItem.Type = strType Then Return objItem
            Next
            Return Nothing
         End Function
      End Class

      ''' <summary>The PrinterUriList part of CIpp.</summary>
      <Serializable()>
      Public Class CPrinterUriList
         Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CPrinterUri)

         ''' <summary>The first item whose Index is the given value; Nothing when none is.</summary>
         Public Function GetItemByIndex(ByVal strIndex As String) As Device.AdminSetting.Network.Parameter.CPrinterUri
            For Each objItem As Device.AdminSetting.Network.Parameter.CPrinterUri In Me
               If objItem.Index = strIndex Then Return objItem
            Next
            Return Nothing
         End Function
      End Class
   End Class

End Namespace
