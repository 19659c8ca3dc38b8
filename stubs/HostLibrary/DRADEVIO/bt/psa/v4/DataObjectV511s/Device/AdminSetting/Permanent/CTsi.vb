' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTsi.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.CTsi</summary>
   <Serializable()>
   Public Class CTsi

      Public Property Enable As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CTsi.CEnable = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CTsi.CEnable()
      Public Property TsiList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CTsi.CTsiList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CTsi.CTsiList()

      ''' <summary>‹CTsi.Enable›</summary>
      <Serializable()>
      Public Class CEnable

         Public Function ToUpper() As String
            Throw New NotImplementedException()
         End Function

      End Class

      ''' <summary>‹CTsi.TsiList›</summary>
      <Serializable()>
      Public Class CTsiList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CTsiSetting)

      End Class
   End Class

End Namespace
