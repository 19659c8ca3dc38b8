' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTsiSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CTsiSetting</summary>
   <Serializable()>
   Public Class CTsiSetting

      Public Property AbbrNo As String = ""
      Public Property BoxNo As String = ""
      Public Function IsDestinationAbbr() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsDestinationBox() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property Destination As String = ""
      Public Property GroupAbbrNo As String = ""
      Public Property TsiInfo As String = ""
   End Class

End Namespace
