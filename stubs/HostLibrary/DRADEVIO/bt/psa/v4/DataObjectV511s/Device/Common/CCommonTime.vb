' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CCommonTime.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

   ''' <summary>Device.Common.CCommonTime</summary>
   <Serializable()>
   Public Class CCommonTime

      Public Property Year As String = ""
      Public Property Month As String = ""
      Public Property Day As String = ""
      Public Property Hour As String = ""
      Public Property Minute As String = ""
      Public Property TimeZone2 As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CCommonTime.CTimeZone2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CCommonTime.CTimeZone2()

      ''' <summary>‹CCommonTime.TimeZone2›</summary>
      <Serializable()>
      Public Class CTimeZone2

         Public Property GmtDirection As String = ""
         Public Property Hour As String = ""
         Public Property Minute As String = ""
      End Class
   End Class

End Namespace
