' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CBoxInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box

   ''' <summary>Device.Box.CBoxInfo</summary>
   <Serializable()>
   Public Class CBoxInfo

      Public Property BoxID As String = ""
      Public Property ComInf As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box.CBoxInfo.CComInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box.CBoxInfo.CComInf()
      Public Property CreateInf As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box.CBoxInfo.CCreateInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box.CBoxInfo.CCreateInf()
      Public Property ServerName As String = ""
      Public Property TrackID As String = ""

      ''' <summary>‹CBoxInfo.ComInf›</summary>
      <Serializable()>
      Public Class CComInf

         Public Property BoxAttribute As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box.CBoxInfo.CComInf.CBoxAttribute = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box.CBoxInfo.CComInf.CBoxAttribute()
         Public Property BoxName As String = ""

         ''' <summary>‹CBoxInfo.ComInf.BoxAttribute›</summary>
         <Serializable()>
         Public Class CBoxAttribute

            Public Property Attribute As String = ""
         End Class
      End Class

      ''' <summary>‹CBoxInfo.CreateInf›</summary>
      <Serializable()>
      Public Class CCreateInf

         Public Property UserName As String = ""
      End Class
   End Class

End Namespace
