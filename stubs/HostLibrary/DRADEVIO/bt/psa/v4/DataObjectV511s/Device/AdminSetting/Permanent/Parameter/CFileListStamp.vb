' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFileListStamp.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CFileListStamp
      Inherits CDataObject

      Public Property RegistFileStampList As New CRegistFileStampList()

      ''' <summary>The RegistFileStampList part of CFileListStamp.</summary>
      <Serializable()>
      Public Class CRegistFileStampList
         Inherits CDataList(Of CRegistFileStampListItem)

         ''' <summary>The Item() part of RegistFileStampList.</summary>
         <Serializable()>
         Public Class CRegistFileStampListItem
            Inherits CDataObject

            Public Property DownloadFileID As String = ""
            Public Property Entry As String = ""
            Public Property Name As String = ""
         End Class
      End Class
   End Class

End Namespace
