' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40 (import from a directory server): Data.CRequest.
Namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data

   ''' <summary>
   ''' What the plug-in asks the import for.
   ''' </summary>
   Public Class CRequest

      Public Property CommonSetting As Info.Parameter.CCommonSetting = New Info.Parameter.CCommonSetting
      Public Property ImportItem As Constant.Fixed.EImportItem
      Public Property ImportLimitSetting As CImportLimitSetting = New CImportLimitSetting
      Public Property AbbrRequestItems As CAbbrRequestItems = New CAbbrRequestItems
      Public Property UserRequestItems As CUserRequestItems = New CUserRequestItems
      Public Property TrackRequestItems As CTrackRequestItems = New CTrackRequestItems

      Public Class CImportLimitSetting
         Public Property Limit As Constant.Fixed.ELimit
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
         ''' The send modes the device supports.
         ''' </summary>
         Public Class CSendModeOptions
            Public Property Email As Boolean
            Public Property Fax As Boolean
            Public Property IFax As Boolean
         End Class
      End Class

      Public Class CUserRequestItems
         Public Property AuthTypeServer As Boolean
         Public Property TrackOnWith As Boolean
         ''' <summary>The user names the device already holds.</summary>
         Public Property KeyList As List(Of String) = New List(Of String)
      End Class

      Public Class CTrackRequestItems
         Public Property TrackTypePassword As Boolean
         ''' <summary>The department names the device already holds.</summary>
         Public Property KeyList As List(Of String) = New List(Of String)
      End Class

   End Class

End Namespace
