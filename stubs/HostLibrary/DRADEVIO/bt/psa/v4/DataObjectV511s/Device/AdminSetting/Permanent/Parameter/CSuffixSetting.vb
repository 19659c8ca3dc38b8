' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSuffixSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CSuffixSetting</summary>
   <Serializable()>
   Public Class CSuffixSetting

      Public Sub ClearData()
         Throw New NotImplementedException()
      End Sub

      Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
      Public Property Index As String = ""
      Public Property Suffix As String = ""
   End Class

End Namespace
