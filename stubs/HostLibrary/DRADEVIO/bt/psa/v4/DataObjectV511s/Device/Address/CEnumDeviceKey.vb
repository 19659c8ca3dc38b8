' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CEnumDeviceKey.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   ''' <summary>Device.Address.CEnumDeviceKey</summary>
   <Serializable()>
   Public Class CEnumDeviceKey

      Public Shared Property ListColumnItemNo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CEnumDeviceKey.CListColumnItemNo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CEnumDeviceKey.CListColumnItemNo()

      ''' <summary>‹CEnumDeviceKey.ListColumnItemNo›</summary>
      <Serializable()>
      Public Class CListColumnItemNo

         Public Property ctAbbrEditFlag As Integer
         Public Property ctAbbrName As Integer
         Public Property ctAbbrNo As Integer
         Public Property ctAbbrPhoneNumber As Integer
         Public Property ctAbbrSearchKey As Integer
         Public Property ctAbbrSendMode As Integer
         Public Property ctAbbrWellUse As Integer
      End Class
   End Class

End Namespace
