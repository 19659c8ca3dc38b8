' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): Constant.Fixed.ESendMode.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed

   ''' <summary>
   ''' The kind of a speed dial (the SENDMODE column); SMB is 1, SIP fax 13, FTP 14, WebDAV 15.
   ''' </summary>
   Public Enum ESendMode
      UNKNOWN = 0
      None = 0
      SMB = 1
      EMAIL = 2
      FAX = 3
      IFAX = 4
      BOX = 5
      IPADDRESSFAX = 12
      IPFax = 12
      SIPFAX = 13
      Sip = 13
      FTP = 14
      WEBDAV = 15
   End Enum

End Namespace
