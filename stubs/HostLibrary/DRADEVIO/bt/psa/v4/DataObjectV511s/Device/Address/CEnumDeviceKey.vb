' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CEnumDeviceKey.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   <Serializable()>
   Public Class CEnumDeviceKey
      Inherits CDataObject

      Public Shared Property ListColumnItemNo As New CListColumnItemNo()

      ''' <summary>The ListColumnItemNo part of CEnumDeviceKey.</summary>
      <Serializable()>
      Public Class CListColumnItemNo
         Inherits CDataObject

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
