' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): Constant.Fixed.EAuthType.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed

   ''' <summary>
   ''' The authentication type of the device the entries came from.
   ''' </summary>
   Public Enum EAuthType
      None = 0
      Device = 1
      DevisAuth = 1
      Server = 2
      ServerAuth = 2
   End Enum

End Namespace
