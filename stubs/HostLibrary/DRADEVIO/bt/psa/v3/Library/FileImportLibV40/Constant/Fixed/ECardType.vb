' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): Constant.Fixed.ECardType.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed

   ''' <summary>
   ''' The card reader of the device the users are for.
   ''' </summary>
   Public Enum ECardType
      Other = 0
      Felica
      Mifare
      hid
      fcf_general
      fcf_campus
      ssfc
      hid_iclass
      legic
      mifare_pid
   End Enum

End Namespace
