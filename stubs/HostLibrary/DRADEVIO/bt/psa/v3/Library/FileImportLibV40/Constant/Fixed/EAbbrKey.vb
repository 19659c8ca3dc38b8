' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): Constant.Fixed.EAbbrKey.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed

   ''' <summary>
   ''' The columns of a speed dial entry (hashtable keys and column names of an address file). The two names of one column (the v3 name and the v4 name) have one value.
   ''' </summary>
   Public Enum EAbbrKey
      NAME = 0
      SENDMODE = 1
      FileFormat = 1
      ABBRNO = 2
      RegisteredNumber = 2
      SEARCHKEY = 3
      idxSearchKey = 3
      EMAIL = 4
      MailAddress = 4
      FAXNUMBER = 5
      IFAX = 6
      IfaxAddress = 6
      SMB_HOST = 7
      FolderServerAddress = 7
      SMB_FOLDER = 8
      FolderPath = 8
      SMB_USER = 9
      FolderUsername = 9
      SMB_PASSWORD = 10
      FolderPassword = 10
      FTP_ADDRESS = 11
      FtpServerName = 11
      FTP_FOLDER = 12
      FtpFilePath = 12
      FTP_PORT = 13
      FTP_USER = 14
      FtpLoginUser = 14
      FTP_PASSWORD = 15
      FtpPassword = 15
      IPADDRESSFAX_HOST = 16
      IpFaxAddress = 16
      IPADDRESSFAX_PORTNO = 17
      SIPFAX = 18
      SipFaxNumber = 18
      WEBDAV_ADDRESS = 19
      WebDavUrlAddress = 19
      WEBDAV_FOLDER = 20
      WebDavFileFolder = 20
      WEBDAV_PORT = 21
      WEBDAV_USER = 22
      WebDavUsername = 22
      WEBDAV_PASSWORD = 23
      WebDavPassword = 23
      EDITFLAG = 24
      EditFlg = 24
      ''' <summary>The entry object itself (entries taken from a device in a backup file).</summary>
      PREFIXSUFFIX = 25
      oDeviceInfo = 25
   End Enum

End Namespace
