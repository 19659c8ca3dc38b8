' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIkeInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CIkeInfo</summary>
   <Serializable()>
   Public Class CIkeInfo

      Public Property AuthenticationAlgorithm As String = ""
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIkeInfo
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property EncryptionAlgorithm As String = ""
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

   End Class

End Namespace
