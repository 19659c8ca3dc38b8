' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSupportFunction.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo

   ''' <summary>Device.AdminSetting.DetailInfo.CSupportFunction</summary>
   <Serializable()>
   Public Class CSupportFunction

      Public Property CopyInfo As String = ""
      Public Property Fax As String = ""
      Public Property Fax2 As String = ""
      Public Property IsSupportFax As Boolean
      Public Property IsSupportFax2nd As Boolean
      Public Property IsSupportIfax As Boolean
      Public Property IsSupportScan As Boolean
      Public Property IsSupportSipAdapter As Boolean
      Public Property Print As String = ""
      Public Property Scan As String = ""
   End Class

End Namespace
