' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40 (import from a directory server): Constant.Fixed.ELimit.
Namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed

   ''' <summary>
   ''' How the number of entries is limited: by the empty rows of the list (ListSelect_ListLimit) or at LimitMaxRowCount (Range).
   ''' </summary>
   Public Enum ELimit
      ListSelect_ListLimit
      Range
   End Enum

End Namespace
