' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTsi.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CTsi
      Inherits CDataObject

      Public Property Enable As String = ""
      Public Property TsiList As New CTsiList()

      ''' <summary>The TsiList part of CTsi.</summary>
      <Serializable()>
      Public Class CTsiList
         Inherits CDataList(Of Device.AdminSetting.Permanent.Parameter.CTsiSetting)
      End Class
   End Class

End Namespace
