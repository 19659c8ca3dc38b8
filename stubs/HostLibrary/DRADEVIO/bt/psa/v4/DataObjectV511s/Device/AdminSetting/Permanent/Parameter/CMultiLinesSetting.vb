' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMultiLinesSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CMultiLinesSetting
      Inherits CDataObject

      Public Property CircuitParameter As New CCircuitParameter()
      Public Property LineSetting As New CLineSetting()
      Public Property MultiLinesFaxID As String = ""
      Public Property MultiLinesFunction As New CMultiLinesFunction()

      ''' <summary>The CircuitParameter part of CMultiLinesSetting.</summary>
      <Serializable()>
      Public Class CCircuitParameter
         Inherits CDataObject

         Public Property CircuitMonitorSound As New CCircuitMonitorSound()
         Public Property DialType As String = ""
         Public Property NumberOfReceive As String = ""

         ''' <summary>The CircuitMonitorSound part of CircuitParameter.</summary>
         <Serializable()>
         Public Class CCircuitMonitorSound
            Inherits CDataObject

            Public Property Enable As String = ""
            Public Property IsEnable() As Boolean
               Get
                  Return CDataModelCopy.IsOn(Enable)
               End Get
               Set(ByVal value As Boolean)
                  Enable = CDataModelCopy.OnText(value)
               End Set
            End Property
         End Class
      End Class

      ''' <summary>The LineSetting part of CMultiLinesSetting.</summary>
      <Serializable()>
      Public Class CLineSetting
         Inherits CDataObject

         Public Property Line2Setting As String = ""
      End Class

      ''' <summary>The MultiLinesFunction part of CMultiLinesSetting.</summary>
      <Serializable()>
      Public Class CMultiLinesFunction
         Inherits CDataObject

         Public Property NameDisplay As String = ""
         Public Property NumberDisplay As String = ""
         Public Property PcFaxSetting As String = ""
      End Class
   End Class

End Namespace
