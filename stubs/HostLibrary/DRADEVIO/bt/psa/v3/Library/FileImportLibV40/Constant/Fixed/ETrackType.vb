' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): Constant.Fixed.ETrackType.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed

   ''' <summary>
   ''' The department (track) mode of the device the entries came from.
   ''' </summary>
   Public Enum ETrackType
      None = 0
      OnWithUserAuthentication = 1
      AccountPassword = 2
      AuthenticationAccount = 2
      Password = 3
   End Enum

End Namespace
