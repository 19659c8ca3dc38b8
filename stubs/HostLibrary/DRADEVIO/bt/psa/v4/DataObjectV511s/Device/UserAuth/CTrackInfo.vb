' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTrackInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

   ''' <summary>Device.UserAuth.CTrackInfo</summary>
   <Serializable()>
   Public Class CTrackInfo

      Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
      Public Property ExecuteCounterClear As String = ""
      Public Function IsDeleted() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property IsDisplayValue As Boolean
      Public Property IsEntry As Boolean
      Public Property IsError As Boolean
      Public Property IsExecuteCounterClear() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(ExecuteCounterClear)
         End Get
         Set(ByVal value As Boolean)
            ExecuteCounterClear = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property TrackCounter As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackCounter = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackCounter()
      Public Property TrackSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting()
   End Class

End Namespace
