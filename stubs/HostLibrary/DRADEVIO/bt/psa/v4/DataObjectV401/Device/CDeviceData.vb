' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV401 (device data model, format v4.0.1): Device.CDeviceData.
Namespace DRADEVIO.bt.psa.v4.DataObjectV401.Device

   ''' <summary>
   ''' The settings of one device in the v4.0.1 format that the converters carry.
   ''' </summary>
   <Serializable()> _
   Public Class CDeviceData

      Public Property Address As CAddress = New CAddress
      Public Property Authentication As CAuthentication = New CAuthentication

      Public Function Copy() As CDeviceData
         Dim ret As New CDeviceData
         ret.Address.AbbrCollection = Me.Address.AbbrCollection.Copy()
         ret.Authentication.AuthSetting = Me.Authentication.AuthSetting.Copy()
         ret.Authentication.TrackCollection = Me.Authentication.TrackCollection.Copy()
         ret.Authentication.UserCollection = Me.Authentication.UserCollection.Copy()
         Return ret
      End Function

      ''' <summary>
      ''' 宛先
      ''' </summary>
      <Serializable()> _
      Public Class CAddress
         Public Property AbbrCollection As Address.CAbbrCollection = New Address.CAbbrCollection
      End Class

      ''' <summary>
      ''' 認証
      ''' </summary>
      <Serializable()> _
      Public Class CAuthentication
         Public Property AuthSetting As UserAuth.CAuthSetting = New UserAuth.CAuthSetting
         Public Property TrackCollection As UserAuth.CTrackInfoCollection = New UserAuth.CTrackInfoCollection
         Public Property UserCollection As UserAuth.CUserInfoCollection = New UserAuth.CUserInfoCollection
      End Class

   End Class

End Namespace
