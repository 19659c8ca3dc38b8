' Stand-in for the host library DRADEVIO.bt.Library.UserAuth (finger-vein readers): CBiometricPlugin2, the AU-102 reader.
Namespace DRADEVIO.bt.Library.UserAuth

   ''' <summary>The AU-102 reader, used as the AU-101 one.</summary>
   Public Class CBiometricPlugin2
      Inherits CBiometricPlugin

      Protected Overrides ReadOnly Property Caption() As String
         Get
            Return "Finger vein (AU-102)"
         End Get
      End Property
   End Class

End Namespace
