' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFaxSenderInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo</summary>
   <Serializable()>
   Public Class CFaxSenderInfo

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property Entry As String = ""
      Public Property Index As String = ""
      Public Function IsDefault(ByVal arg1 As String) As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property IsEntry() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Entry)
         End Get
         Set(ByVal value As Boolean)
            Entry = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property Name As String = ""
      Public Sub SetDefault()
         Throw New NotImplementedException()
      End Sub

   End Class

End Namespace
