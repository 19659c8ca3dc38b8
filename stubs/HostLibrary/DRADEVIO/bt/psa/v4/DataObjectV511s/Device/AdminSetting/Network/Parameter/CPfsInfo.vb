' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPfsInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CPfsInfo</summary>
   <Serializable()>
   Public Class CPfsInfo

      Public Property Address As String = ""
      Public Property CapsuleMode As String = ""
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property Entry As String = ""
      Public Property Index As String = ""
      Public Property IsEntry() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Entry)
         End Get
         Set(ByVal value As Boolean)
            Entry = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsPerfectForwardSecrecy() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(PerfectForwardSecrecy)
         End Get
         Set(ByVal value As Boolean)
            PerfectForwardSecrecy = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property PerfectForwardSecrecy As String = ""
      Public Property PreSharedKey As String = ""
   End Class

End Namespace
