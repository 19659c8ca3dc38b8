' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CProgramPageName.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   ''' <summary>Device.Address.Parameter.CProgramPageName</summary>
   <Serializable()>
   Public Class CProgramPageName

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CProgramPageName
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
      Public Property Index As String = ""
      Public Property IsEntry As Boolean
      Public Function IsExist() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property Name As String = ""
      Public Sub SetDefault(ByVal arg1 As Boolean)
         Throw New NotImplementedException()
      End Sub

   End Class

End Namespace
