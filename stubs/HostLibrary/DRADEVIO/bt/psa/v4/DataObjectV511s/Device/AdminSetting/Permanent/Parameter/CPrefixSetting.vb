' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPrefixSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CPrefixSetting</summary>
   <Serializable()>
   Public Class CPrefixSetting

      Public Sub ClearData()
         Throw New NotImplementedException()
      End Sub

      Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
      Public Property Index As String = ""
      Public Property Prefix As String = ""
   End Class

End Namespace
