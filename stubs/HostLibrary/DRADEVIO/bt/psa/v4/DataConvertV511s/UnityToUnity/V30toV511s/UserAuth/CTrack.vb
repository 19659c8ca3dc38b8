' Stand-in for the host library DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity (conversion between data format versions): V30toV511s.UserAuth.CTrack.
Namespace DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V30toV511s.UserAuth

   ''' <summary>
   ''' Converts departments (tracks) from the v3.0 format to the v5.1s format.
   ''' </summary>
   Public Class CTrack

      Public Shared Function CreateCollection(ByVal srcCollection As DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackInfoCollection) As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfoCollection
         Dim retCollection As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfoCollection
         For Each src As DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackInfo In srcCollection
            retCollection.Add(ConvertItem(src))
         Next
         Return retCollection
      End Function

      Public Shared Function ConvertItem(ByVal src As DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CTrackInfo) As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfo
         Dim ret As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfo
         ret.EditFlag = CConvertCommon.ToV511sEditFlag(src.EditFlag)
         ret.IsEntry = src.IsEntry
         ret.TrackSetting.TrackName = src.TrackSetting.TrackName
         ret.TrackSetting.TrackPassword = src.TrackSetting.TrackPassword
         ret.TrackSetting.TrackInfo = src.TrackSetting.TrackInfo
         Return ret
      End Function

   End Class

End Namespace
