' Stand-in for the host library DRADEVIO.bt.Library.UserAuth (finger-vein readers): CBiometricPlugin, the AU-101 reader.
Namespace DRADEVIO.bt.Library.UserAuth

   ''' <summary>
   ''' The finger-vein reader: the template is typed into FCardIDInput. AuthData carries the
   ''' caller's request in, and "Result" and "UserTemplate" out.
   ''' </summary>
   Public Class CBiometricPlugin

      Public Property AuthData As Hashtable

      Protected Overridable ReadOnly Property Caption() As String
         Get
            Return "Finger vein (AU-101)"
         End Get
      End Property

      ''' <summary>The stand-in reader is always there.</summary>
      Public Function IsInstalled() As Boolean
         Return True
      End Function

      ''' <summary>True when a template was read.</summary>
      Public Function ShowDialog(ByVal owner As Object) As Boolean
         Dim id As String = FCardIDInput.Read(owner, Caption)
         If String.IsNullOrEmpty(id) Then Return False
         AuthData("Result") = True
         AuthData("UserTemplate") = id
         Return True
      End Function
   End Class

End Namespace
