' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CGroupAbbrCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   ''' <summary>A list of CGroupAbbr.</summary>
   <Serializable()>
   Public Class CGroupAbbrCollection
      Inherits CDataList(Of Device.Address.CGroupAbbr)

      ''' <summary>True when any item was added, edited or deleted (a group as read is Normal).</summary>
      Public Function IsEdited() As Boolean
         For Each objItem As CGroupAbbr In Me
            If Not Device.Common.CEnumDefine.IsUnchangedFlag(objItem.EditFlag) AndAlso objItem.EditFlag <> Device.Common.CEnumDefine.EEditFlag.Normal Then Return True
         Next
         Return False
      End Function

      ''' <summary>True when any item is in error.</summary>
      Public Function IsError() As Boolean
         For Each objItem As CGroupAbbr In Me
            If Device.Common.CEnumDefine.IsErrorFlag(objItem.EditFlag) Then Return True
         Next
         Return False
      End Function
   End Class

End Namespace
