' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.FileImportLib (the host's file import): Data.CRequest.
Namespace DRADEVIO.bt.psa.v2.Library.FileImportLib.Data

   ''' <summary>
   ''' What the plug-in asks a file import for. The host fills FileName with the file the user
   ''' chose and IsBackupFile with whether it held device data (a backup container) rather than
   ''' tab text.
   ''' </summary>
   Public Class CRequest

      Public Property CommonSetting As Info.Parameter.CCommonSetting = New Info.Parameter.CCommonSetting
      Public Property ImportItem As Constant.Fixed.EImportItem
      Public Property ImportLimitSetting As CImportLimitSetting = New CImportLimitSetting
      Public Property AbbrRequestItems As CAbbrRequestItems = New CAbbrRequestItems
      Public Property TrackRequestItems As CTrackRequestItems = New CTrackRequestItems
      Public Property UserRequestItems As CUserRequestItems = New CUserRequestItems
      ''' <summary>
      ''' The data format key of the device the entries are for (CDevice.Key).
      ''' </summary>
      Public Property VersionKey As String

      Public Property FileName As String = ""
      Public Property IsBackupFile As Boolean

      Public Class CImportLimitSetting
         Public Property Limit As Constant.Fixed.ELimit
         ''' <summary>The most entries to take (ONLY_EMPTY).</summary>
         Public Property LimitMaxRowCount As Integer
         ''' <summary>The empty rows of the whole list.</summary>
         Public Property ListStartRowCount As Integer
         ''' <summary>The empty rows from the selected row on.</summary>
         Public Property ListSelectRowCount As Integer
      End Class

      Public Class CAbbrRequestItems
         Public Property AutoChange As Boolean
         Public Property SendModeOptions As CSendModeOptions = New CSendModeOptions

         ''' <summary>
         ''' The send modes the device supports; entries of other modes are not taken.
         ''' </summary>
         Public Class CSendModeOptions
            Public Property Email As Boolean
            Public Property Fax As Boolean
            Public Property IFax As Boolean
            Public Property Ftp As Boolean
            Public Property Smb As Boolean
         End Class
      End Class

      Public Class CTrackRequestItems
         ''' <summary>True when departments are known by password rather than by name.</summary>
         Public Property TrackTypePassword As Boolean
         ''' <summary>The names (or passwords) the device already holds.</summary>
         Public Property KeyList As List(Of String) = New List(Of String)
      End Class

      Public Class CUserRequestItems
         Public Property AuthTypeServer As Boolean
         Public Property TrackOnWith As Boolean
         ''' <summary>The user names the device already holds.</summary>
         Public Property KeyList As List(Of String) = New List(Of String)
      End Class

   End Class

End Namespace
