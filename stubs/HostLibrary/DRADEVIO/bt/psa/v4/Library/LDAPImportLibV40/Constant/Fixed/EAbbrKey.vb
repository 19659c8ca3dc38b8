' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40 (import from a directory server): Constant.Fixed.EAbbrKey.
Namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed

   ''' <summary>
   ''' The fields of a speed dial read from the directory (Hashtable keys).
   ''' </summary>
   Public Enum EAbbrKey
      Name
      SendMode
      SearchKey
      EmailMode
      FaxNumber
      IfaxMode
      CertData
      CertSize
      AddressType
   End Enum

End Namespace
