' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CBoxInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box

   <Serializable()>
   Public Class CBoxInfo
      Inherits CDataObject

      Public Property BoxID As String = ""
      Public Property ComInf As New CComInf()
      Public Property CreateInf As New CCreateInf()
      Public Property ServerName As String = ""
      Public Property TrackID As String = ""

      ''' <summary>The ComInf part of CBoxInfo.</summary>
      <Serializable()>
      Public Class CComInf
         Inherits CDataObject

         Public Property BoxAttribute As New CBoxAttribute()
         Public Property BoxName As String = ""

         ''' <summary>The BoxAttribute part of ComInf.</summary>
         <Serializable()>
         Public Class CBoxAttribute
            Inherits CDataObject

            Public Property Attribute As String = ""
         End Class
      End Class

      ''' <summary>The CreateInf part of CBoxInfo.</summary>
      <Serializable()>
      Public Class CCreateInf
         Inherits CDataObject

         Public Property UserName As String = ""
      End Class
   End Class

End Namespace
