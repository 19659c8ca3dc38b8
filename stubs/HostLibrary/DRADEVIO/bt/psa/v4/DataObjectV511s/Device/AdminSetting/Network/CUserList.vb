' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>A list of CSnmpUser.</summary>
   <Serializable()>
   Public Class CUserList
      Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CSnmpUser)

      ''' <summary>The first item whose AccessType is the given value; Nothing when none is.</summary>
      Public Function GetItemByAccessType(ByVal strAccessType As String) As Device.AdminSetting.Network.Parameter.CSnmpUser
         For Each objItem As Device.AdminSetting.Network.Parameter.CSnmpUser In Me
            If objItem.AccessType = strAccessType Then Return objItem
         Next
         Return Nothing
      End Function

      ''' <summary>The position of the first item whose AccessType is the given value; -1 when none is.</summary>
      Public Function GetIndexByAccessTypeIndex(ByVal strAccessType As String) As Integer
         For i As Integer = 0 To Me.Count - 1
            If Me(i).AccessType = strAccessType Then Return i
         Next
         Return -1
      End Function
   End Class

End Namespace
