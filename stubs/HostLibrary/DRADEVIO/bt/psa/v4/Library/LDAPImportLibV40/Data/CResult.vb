' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40 (import from a directory server): Data.CResult.
Namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data

   ''' <summary>
   ''' The entries read from the directory, one Hashtable each (keyed by EAbbrKey, EUserKey or
   ''' ETrackKey), and the server they came from.
   ''' </summary>
   Public Class CResult

      Public Property Status As Constant.Fixed.EStatus = Constant.Fixed.EStatus.Cancel
      Public Property LimitListSelect As Constant.Fixed.ELimitListSelect
      Public Property ServerAddress As String = ""
      Public Property DeviceData As CDeviceData = New CDeviceData

      Public Class CDeviceData
         Public Property AbbrCollection As List(Of Hashtable) = New List(Of Hashtable)
         Public Property UserCollection As List(Of Hashtable) = New List(Of Hashtable)
         Public Property TrackCollection As List(Of Hashtable) = New List(Of Hashtable)
      End Class

   End Class

End Namespace
