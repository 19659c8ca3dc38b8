' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFileListStamp.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CFileListStamp</summary>
   <Serializable()>
   Public Class CFileListStamp

      Public Property RegistFileStampList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFileListStamp.CRegistFileStampList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFileListStamp.CRegistFileStampList()

      ''' <summary>‹CFileListStamp.RegistFileStampList›</summary>
      <Serializable()>
      Public Class CRegistFileStampList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFileListStamp.CRegistFileStampList.CRegistFileStampListItem)


         ''' <summary>‹CFileListStamp.RegistFileStampList.Item()›</summary>
         <Serializable()>
         Public Class CRegistFileStampListItem

            Public Property DownloadFileID As String = ""
            Public Property Entry As Boolean
            Public Property Name As String = ""
         End Class
      End Class
   End Class

End Namespace
