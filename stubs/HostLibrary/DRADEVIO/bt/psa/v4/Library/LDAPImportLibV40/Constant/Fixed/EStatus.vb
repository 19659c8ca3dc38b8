' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40 (import from a directory server): Constant.Fixed.EStatus.
Namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed

   ''' <summary>
   ''' The outcome of the import: Normal, Failed (the server refused or cannot be reached), Cancel.
   ''' </summary>
   Public Enum EStatus
      Normal
      Failed
      Cancel
   End Enum

End Namespace
