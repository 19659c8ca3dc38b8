' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40 (import from a directory server): Constant.Fixed.ELimitListSelect.
Namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed

   ''' <summary>
   ''' Where the plug-in puts the speed dials: from the top (Top) or from the selected row on (Select_), which it does when they fit in the empty rows there.
   ''' </summary>
   Public Enum ELimitListSelect
      Top
      Select_
   End Enum

End Namespace
