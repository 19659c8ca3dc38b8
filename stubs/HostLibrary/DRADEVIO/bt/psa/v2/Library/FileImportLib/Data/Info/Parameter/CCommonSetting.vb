' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.FileImportLib (the host's file import): Data.Info.Parameter.CCommonSetting.
Namespace DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.Info.Parameter

   ''' <summary>
   ''' The window, message box title, help file and language an import shows its dialogs with.
   ''' </summary>
   Public Class CCommonSetting
      Public Property ParentForm As System.Windows.Forms.Form
      Public Property MessageBoxTitle As String = ""
      Public Property HelpPath As String = ""
      Public Property IsJapan As Boolean
   End Class

End Namespace
