' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40 (import from a directory server): Constant.Fixed.EUserKey.
Namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed

   ''' <summary>
   ''' The fields of a user read from the directory (Hashtable keys).
   ''' </summary>
   Public Enum EUserKey
      UserName
      Password
      Email
      TrackName
   End Enum

End Namespace
