' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSubjectSettingCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>A list of CSubjectSetting.</summary>
   <Serializable()>
   Public Class CSubjectSettingCollection
      Inherits CDataList(Of Device.AdminSetting.Permanent.Parameter.CSubjectSetting)

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CSubjectSettingCollection
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>True when any item was added, edited or deleted.</summary>
      Public Function IsEdited() As Boolean
         For Each objItem As CSubjectSetting In Me
            If Not Device.Common.CEnumDefine.IsUnchangedFlag(objItem.EditFlag) Then Return True
         Next
         Return False
      End Function

      ''' <summary>True when any item is in error.</summary>
      Public Function IsError() As Boolean
         For Each objItem As CSubjectSetting In Me
            If Device.Common.CEnumDefine.IsErrorFlag(objItem.EditFlag) Then Return True
         Next
         Return False
      End Function
   End Class

End Namespace
