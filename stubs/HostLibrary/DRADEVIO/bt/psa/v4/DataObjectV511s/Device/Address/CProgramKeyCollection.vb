' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CProgramKeyCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   ''' <summary>A list of CProgramKey.</summary>
   <Serializable()>
   Public Class CProgramKeyCollection
      Inherits CDataList(Of Device.Address.CProgramKey)

      ''' <summary>True when any item was added, edited or deleted.</summary>
      Public Function IsEdited() As Boolean
         For Each objItem As CProgramKey In Me
            If Not Device.Common.CEnumDefine.IsUnchangedFlag(objItem.EditFlag) Then Return True
         Next
         Return False
      End Function

      ''' <summary>True when any item is in error.</summary>
      Public Function IsError() As Boolean
         For Each objItem As CProgramKey In Me
            If Device.Common.CEnumDefine.IsErrorFlag(objItem.EditFlag) Then Return True
         Next
         Return False
      End Function
   End Class

End Namespace
