' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): Data.Info.Parameter.CDeviceData.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter

   ''' <summary>
   ''' Entries of an import, one Hashtable each, keyed by EAbbrKey, EUserKey or ETrackKey.
   ''' </summary>
   Public Class CDeviceData
      Public Property AbbrCollection As List(Of Hashtable) = New List(Of Hashtable)
      Public Property UserCollection As List(Of Hashtable) = New List(Of Hashtable)
      Public Property TrackCollection As List(Of Hashtable) = New List(Of Hashtable)
      Public Property AuthType As Constant.Fixed.EAuthType
      Public Property TrackType As Constant.Fixed.ETrackType
   End Class

End Namespace
