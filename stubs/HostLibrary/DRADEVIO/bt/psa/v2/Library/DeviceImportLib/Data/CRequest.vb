' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.DeviceImportLib (import from an old device): Data.CRequest.
Namespace DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Data

   ''' <summary>
   ''' What the plug-in asks the import for.
   ''' </summary>
   Public Class CRequest

      Public Property CommonSetting As Info.Parameter.CCommonSetting = New Info.Parameter.CCommonSetting
      Public Property ImportItem As Constant.Fixed.EImportItem
      Public Property ImportLimitSetting As CImportLimitSetting = New CImportLimitSetting
      Public Property AbbrRequestItems As CAbbrRequestItems = New CAbbrRequestItems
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
         ''' The send modes the device supports; entries of other modes are not taken.
         ''' </summary>
         Public Class CSendModeOptions
            Public Property Email As Boolean
            Public Property Fax As Boolean
            Public Property FAX2Support As Boolean
            Public Property IFax As Boolean
            Public Property FTP As Boolean
            Public Property SMB As Boolean
            Public Property Scanner As Boolean
            Public Property IsJapan As Boolean
         End Class
      End Class

      Public Class CTrackRequestItems
         Public Property TrackTypePassword As Boolean
         ''' <summary>The department names the device already holds.</summary>
         Public Property KeyList As List(Of String) = New List(Of String)
      End Class

   End Class

End Namespace
