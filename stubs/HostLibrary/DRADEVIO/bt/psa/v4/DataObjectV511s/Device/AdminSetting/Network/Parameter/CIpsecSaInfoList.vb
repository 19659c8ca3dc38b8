' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIpsecSaInfoList.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>A list of CIpsecSaInfo.</summary>
   <Serializable()>
   Public Class CIpsecSaInfoList
      Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CIpsecSaInfo)

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CIpsecSaInfoList
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>True when at least one IPsec SA entry is registered.</summary>
      Public Function IsEnable() As Boolean
         For Each objItem As CIpsecSaInfo In Me
            If objItem.IsEntry Then Return True
         Next
         Return False
      End Function

      ''' <summary>True when two registered entries have the same protocol and ESP/AH algorithms.</summary>
      Public Function IsDuplicateEspAh() As Boolean
         Dim objKeys As New List(Of String)
         For Each objItem As CIpsecSaInfo In Me
            If objItem.IsEntry Then
               Dim strKey As String = String.Join(vbTab, objItem.SecurityProtocol, objItem.EspEncryptionAlgorithm, objItem.EspAuthAlgorithm, objItem.AhAuthAlgorithm)
               If objKeys.Contains(strKey) Then Return True
               objKeys.Add(strKey)
            End If
         Next
         Return False
      End Function
   End Class

End Namespace
