' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAuthentication.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device

   ''' <summary>Device.CAuthentication</summary>
   <Serializable()>
   Public Class CAuthentication

      Public Property AuthCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAuthentication.CAuthCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAuthentication.CAuthCapability()
      Public Property AuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CAuthSetting()
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAuthentication
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Function GetTrackMaxEntryCount() As Integer
         Throw New NotImplementedException()
      End Function

      Public Function GetUserMaxEntryCount() As Integer
         Throw New NotImplementedException()
      End Function

      Public Property TrackCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfoCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfoCollection()
      Public Property UserCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection()

      ''' <summary>‹CAuthentication.AuthCapability›</summary>
      <Serializable()>
      Public Class CAuthCapability

         Public Property MaxEntry As String = ""
      End Class
   End Class

End Namespace
