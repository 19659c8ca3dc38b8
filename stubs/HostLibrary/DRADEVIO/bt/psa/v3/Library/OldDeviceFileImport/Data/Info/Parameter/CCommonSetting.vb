' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport (import from an old device's file): Data.Info.Parameter.CCommonSetting.
Namespace DRADEVIO.bt.psa.v3.Library.OldDeviceFileImport.Data.Info.Parameter

   ''' <summary>
   ''' The window, message box title, help file and language the import shows its dialogs with.
   ''' </summary>
   Public Class CCommonSetting
      Public Property ParentForm As System.Windows.Forms.Form
      Public Property MessageBoxTitle As String = ""
      Public Property HelpPath As String = ""
      Public Property IsJapan As Boolean
   End Class

End Namespace
