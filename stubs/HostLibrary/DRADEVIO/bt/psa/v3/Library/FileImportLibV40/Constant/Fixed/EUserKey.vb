' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): Constant.Fixed.EUserKey.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed

   ''' <summary>
   ''' The columns of a user entry.
   ''' </summary>
   Public Enum EUserKey
      Name = 0
      UserName = 0
      Password = 1
      Pass = 1
      Mail = 2
      Track1 = 3
      TrackName = 3
      ServerName = 4
      ''' <summary>The card data.</summary>
      UserAuthInfo = 5
      CardNumber = 5
      EditFlag = 6
      EditFlg = 6
      ''' <summary>The entry object itself (entries taken from a device in a backup file).</summary>
      ExtendKey = 7
      oDeviceInfo = 7
   End Enum

End Namespace
