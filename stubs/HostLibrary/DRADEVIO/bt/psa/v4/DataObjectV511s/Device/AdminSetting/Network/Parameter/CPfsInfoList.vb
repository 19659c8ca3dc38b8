' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPfsInfoList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>A list of CPfsInfo.</summary>
   <Serializable()>
   Public Class CPfsInfoList
      Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CPfsInfo)

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CPfsInfoList
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>True when at least one correspondent address is registered.</summary>
      Public Function IsEnable() As Boolean
         For Each objItem As CPfsInfo In Me
            If objItem.IsEntry Then Return True
         Next
         Return False
      End Function

      ''' <summary>True when two registered entries have the same address.</summary>
      Public Function IsFoundDuplicateAddress() As Boolean
         Dim objAddresses As New List(Of String)
         For Each objItem As CPfsInfo In Me
            If objItem.IsEntry Then
               If objAddresses.Contains(objItem.Address) Then Return True
               objAddresses.Add(objItem.Address)
            End If
         Next
         Return False
      End Function
   End Class

End Namespace
