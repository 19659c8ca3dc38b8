' Stand-in for the host library DRADEVIO.bt.Library.UserAuth (card readers): CMifarePidCardPlugin.
Namespace DRADEVIO.bt.Library.UserAuth

   ''' <summary>The MIFARE PID reader; the key settings are kept as the caller sets them.</summary>
   Public Class CMifarePidCardPlugin
      Inherits CPidCardSuper

      Public Property BlockNo As String = ""
      Public Property KeyNo As String = ""
      Public Property MifareKey1 As String = ""
      Public Property MifareKey2 As String = ""

      Protected Overrides ReadOnly Property Caption() As String
         Get
            Return "MIFARE PID card"
         End Get
      End Property
   End Class

End Namespace
