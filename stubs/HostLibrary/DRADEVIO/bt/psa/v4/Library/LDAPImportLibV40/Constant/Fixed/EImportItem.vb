' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40 (import from a directory server): Constant.Fixed.EImportItem.
Namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed

   ''' <summary>
   ''' What the import brings in.
   ''' </summary>
   Public Enum EImportItem
      Abbr
      User
      Track
   End Enum

End Namespace
