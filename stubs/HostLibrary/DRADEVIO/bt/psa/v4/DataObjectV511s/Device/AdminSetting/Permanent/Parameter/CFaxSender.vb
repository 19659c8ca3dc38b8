' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFaxSender.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CFaxSender</summary>
   <Serializable()>
   Public Class CFaxSender

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFaxSender
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property DefaultVal As String = ""
      Public Property FaxSenderInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFaxSender.CFaxSenderInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFaxSender.CFaxSenderInfoList()

      ''' <summary>‹CFaxSender.FaxSenderInfoList›</summary>
      <Serializable()>
      Public Class CFaxSenderInfoList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)

      End Class
   End Class

End Namespace
