' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.H10301Import (import of HID card numbers): Utility.CConst.
Namespace DRADEVIO.bt.psa.v4.Library.H10301Import.Utility

   Public Class CConst

      ''' <summary>
      ''' The HID card format of the file: Legic is H10301 (26 bits: 8-bit facility code, 16-bit
      ''' card number), Mifare is H10302 (37 bits: 35-bit card number), IC_CARD_NON_ASSIGNED is
      ''' H10304 (37 bits: 16-bit facility code, 19-bit card number).
      ''' </summary>
      Public Enum HIDCardTypes
         Legic
         Mifare
         IC_CARD_NON_ASSIGNED
      End Enum

   End Class

End Namespace
