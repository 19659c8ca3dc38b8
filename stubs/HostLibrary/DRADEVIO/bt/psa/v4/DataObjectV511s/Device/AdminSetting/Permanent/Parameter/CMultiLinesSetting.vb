' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMultiLinesSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CMultiLinesSetting</summary>
   <Serializable()>
   Public Class CMultiLinesSetting

      Public Property CircuitParameter As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CMultiLinesSetting.CCircuitParameter = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CMultiLinesSetting.CCircuitParameter()
      Public Property LineSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CMultiLinesSetting.CLineSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CMultiLinesSetting.CLineSetting()
      Public Property MultiLinesFaxID As String = ""
      Public Property MultiLinesFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CMultiLinesSetting.CMultiLinesFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CMultiLinesSetting.CMultiLinesFunction()

      ''' <summary>‹CMultiLinesSetting.CircuitParameter›</summary>
      <Serializable()>
      Public Class CCircuitParameter

         Public Property CircuitMonitorSound As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CMultiLinesSetting.CCircuitParameter.CCircuitMonitorSound = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CMultiLinesSetting.CCircuitParameter.CCircuitMonitorSound()
         Public Property DialType As String = ""
         Public Property NumberOfReceive As String = ""

         ''' <summary>‹CMultiLinesSetting.CircuitParameter.CircuitMonitorSound›</summary>
         <Serializable()>
         Public Class CCircuitMonitorSound

            Public Property Enable As String = ""
            Public Property IsEnable() As Boolean
               Get
                  Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
               End Get
               Set(ByVal value As Boolean)
                  Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
               End Set
            End Property
         End Class
      End Class

      ''' <summary>‹CMultiLinesSetting.LineSetting›</summary>
      <Serializable()>
      Public Class CLineSetting

         Public Property Line2Setting As String = ""
      End Class

      ''' <summary>‹CMultiLinesSetting.MultiLinesFunction›</summary>
      <Serializable()>
      Public Class CMultiLinesFunction

         Public Property NameDisplay As String = ""
         Public Property NumberDisplay As String = ""
         Public Property PcFaxSetting As String = ""
      End Class
   End Class

End Namespace
