' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTsiSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CTsiSetting
      Inherits CDataObject

      Public Property AbbrNo As String = ""
      Public Property BoxNo As String = ""
      Public Property Destination As String = ""
      Public Property GroupAbbrNo As String = ""
      Public Property TsiInfo As String = ""

      Public Function IsDestinationAbbr() As Boolean
         Return Destination = "Abbr"
      End Function

      Public Function IsDestinationBox() As Boolean
         Return Destination = "Box"
      End Function
   End Class

End Namespace
