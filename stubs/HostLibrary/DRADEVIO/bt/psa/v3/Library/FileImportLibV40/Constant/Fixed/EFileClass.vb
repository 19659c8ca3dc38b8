' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): Constant.Fixed.EFileClass.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed

   ''' <summary>
   ''' What kind of file the entries came from: tab text, or a backup file whose device entries are taken as they are (Bin).
   ''' </summary>
   Public Enum EFileClass
      Text = 0
      Bin = 1
      V3_0_0_BIN = 2
      V4_0_0_BIN = 3
   End Enum

End Namespace
