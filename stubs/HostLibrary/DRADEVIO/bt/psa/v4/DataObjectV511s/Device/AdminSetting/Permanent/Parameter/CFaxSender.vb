' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFaxSender.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CFaxSender
      Inherits CDataObject

      Public Property DefaultVal As String = ""
      Public Property FaxSenderInfoList As New CFaxSenderInfoList()

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CFaxSender
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>The FaxSenderInfoList part of CFaxSender.</summary>
      <Serializable()>
      Public Class CFaxSenderInfoList
         Inherits CDataList(Of Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
      End Class
   End Class

End Namespace
