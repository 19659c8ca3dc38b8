' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40 (import from a directory server): Constant.Fixed.ERegistryHKEYPlace.
Namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed

   ''' <summary>
   ''' The registry hive that holds the directory server settings.
   ''' </summary>
   Public Enum ERegistryHKEYPlace
      HKEY_LOCAL_MACHINE
      HKEY_CURRENT_USER
   End Enum

End Namespace
