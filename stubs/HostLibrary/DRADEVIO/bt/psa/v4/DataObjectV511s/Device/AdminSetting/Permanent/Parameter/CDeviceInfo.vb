' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDeviceInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CDeviceInfo
      Inherits CDataObject

      ''' <summary>
      ''' The search keys of the address book for a combo box (value and text are the key): the kana
      ''' rows for a device of the Japanese market, the letter groups otherwise, each list ending with
      ''' Other (the key of a new entry). blnAddNoSetting puts an empty choice first.
      ''' </summary>
      Public Shared Function GetSearchKeyItemList(ByVal objDevice As CDevice, ByVal blnAddNoSetting As Boolean) As ArrayList
         Dim aryItems As New ArrayList()
         If blnAddNoSetting Then aryItems.Add(New v2.Library.Combo.CComboBoxListItem("", ""))
         Dim strKeys As String()
         If objDevice.WhatIsMyMarketArea() = Device.Common.CEnumDefine.MarketAreaType.mJapan Then
            strKeys = New String() {"Aa", "Ka", "Sa", "Ta", "Na", "Ha", "Ma", "Ya", "RaWa", "Ascii", "Other"}
         Else
            strKeys = New String() {"Abc", "Def", "Ghi", "Jkl", "Mno", "Pqrs", "Tuv", "Wxyz", "Other"}
         End If
         For Each strKey As String In strKeys
            aryItems.Add(New v2.Library.Combo.CComboBoxListItem(strKey, strKey))
         Next
         Return aryItems
      End Function
   End Class

End Namespace
