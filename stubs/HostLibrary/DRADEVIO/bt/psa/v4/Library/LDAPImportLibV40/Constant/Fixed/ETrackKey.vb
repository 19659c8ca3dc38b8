' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40 (import from a directory server): Constant.Fixed.ETrackKey.
Namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed

   ''' <summary>
   ''' The fields of a department read from the directory (Hashtable keys).
   ''' </summary>
   Public Enum ETrackKey
      TrackName
      Password
      InfoField
   End Enum

End Namespace
