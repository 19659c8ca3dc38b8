' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40 (import from a directory server): Data.Info.Parameter.CCommonSetting.
Namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter

   ''' <summary>
   ''' The window, message box title, help file and language the import shows its dialog with, and
   ''' the registry key under which the host keeps the directory server settings (values Server,
   ''' Port, SearchBase and BindUser fill in the dialog).
   ''' </summary>
   Public Class CCommonSetting
      Public Property ParentForm As System.Windows.Forms.Form
      Public Property MessageBoxTitle As String = ""
      Public Property HelpPath As String = ""
      Public Property IsJapan As Boolean
      Public Property RegistryHKEYPlace As Constant.Fixed.ERegistryHKEYPlace
      Public Property RegistryPath As String = ""
   End Class

End Namespace
