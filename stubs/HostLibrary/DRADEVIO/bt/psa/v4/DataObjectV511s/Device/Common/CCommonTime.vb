' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CCommonTime.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

   <Serializable()>
   Public Class CCommonTime
      Inherits CDataObject

      Public Property Year As String = ""
      Public Property Month As String = ""
      Public Property Day As String = ""
      Public Property Hour As String = ""
      Public Property Minute As String = ""
      Public Property TimeZone2 As New CTimeZone2()

      ''' <summary>The TimeZone2 part of CCommonTime.</summary>
      <Serializable()>
      Public Class CTimeZone2
         Inherits CDataObject

         Public Property GmtDirection As String = ""
         Public Property Hour As String = ""
         Public Property Minute As String = ""
      End Class
   End Class

End Namespace
