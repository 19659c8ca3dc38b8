' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTrackInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

   <Serializable()>
   Public Class CTrackInfo
      Inherits CDataObject

      Public Property EditFlag As Device.Common.CEnumDefine.EEditFlag
      Public Property ExecuteCounterClear As String = Boolean.FalseString
      Public Property IsDisplayValue As Boolean
      Public Property TrackCounter As New Device.UserAuth.Parameter.CTrackCounter()
      Public Property TrackSetting As New Device.UserAuth.Parameter.CTrackSetting()

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CTrackInfo
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property IsExecuteCounterClear() As Boolean
         Get
            Return CDataModelCopy.IsOn(ExecuteCounterClear)
         End Get
         Set(ByVal value As Boolean)
            ExecuteCounterClear = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>A registered item: not an empty or deleted slot and not in error.</summary>
      Public Property IsEntry() As Boolean
         Get
            Return Not Device.Common.CEnumDefine.IsEmptyFlag(EditFlag) AndAlso Not IsError
         End Get
         Set(ByVal value As Boolean)
            ' Marks the slot as holding an entry (None) or as empty (AddDelete); other flags stay.
            If value AndAlso Device.Common.CEnumDefine.IsEmptyFlag(EditFlag) Then
               EditFlag = Device.Common.CEnumDefine.EEditFlag.None
            ElseIf Not value AndAlso Not Device.Common.CEnumDefine.IsEmptyFlag(EditFlag) Then
               EditFlag = Device.Common.CEnumDefine.EEditFlag.AddDelete
            End If
         End Set
      End Property

      Public ReadOnly Property IsError() As Boolean
         Get
            Return Device.Common.CEnumDefine.IsErrorFlag(EditFlag)
         End Get
      End Property

      Public Function IsDeleted() As Boolean
         Return Device.Common.CEnumDefine.IsDeleteFlag(EditFlag)
      End Function
   End Class

End Namespace
