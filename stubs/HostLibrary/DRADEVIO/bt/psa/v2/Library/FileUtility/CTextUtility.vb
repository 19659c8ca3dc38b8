' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.FileUtility (file helpers): CTextUtility.
Namespace DRADEVIO.bt.psa.v2.Library.FileUtility

   Public Class CTextUtility

      ''' <summary>
      ''' Writes the text to the file in the given encoding, replacing the file.
      ''' </summary>
      Public Shared Sub WriteStringBuilderFile(ByVal filePath As String, ByVal text As System.Text.StringBuilder, ByVal encoding As System.Text.Encoding)
         System.IO.File.WriteAllText(filePath, text.ToString(), encoding)
      End Sub

   End Class

End Namespace
