' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CContentSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CContentSetting</summary>
   <Serializable()>
   Public Class CContentSetting

      Public Sub ClearData()
         Throw New NotImplementedException()
      End Sub

      Public Property Content As String = ""
      Public Property ContentNo As String = ""
      Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
      Public Property Entry As String = ""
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

      Public Property IsExist As Boolean
      Public Sub SetDefault(ByVal arg1 As Boolean)
         Throw New NotImplementedException()
      End Sub

   End Class

End Namespace
