' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): Data.Info.Parameter.ELimitListSelect.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter

   ''' <summary>
   ''' Where the plug-in puts the speed dials: from the top of the list (ASK), or from the
   ''' selected row on (NEED), which it does when they fit in the empty rows there.
   ''' </summary>
   Public Enum ELimitListSelect
      ASK = 0
      NEED = 1
   End Enum

End Namespace
