' Stand-in for the host library DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity (conversion between data format versions): V511stoV20.UserAuth.CTrack.
Namespace DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V511stoV20.UserAuth

   ''' <summary>
   ''' Converts departments (tracks) from the v5.1s format to the v2.0 format.
   ''' </summary>
   Public Class CTrack

      Public Shared Function CreateCollection(ByVal srcCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfoCollection) As DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfoCollection
         Dim retCollection As New DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfoCollection
         For Each src As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfo In srcCollection
            retCollection.Add(ConvertItem(src))
         Next
         Return retCollection
      End Function

      Public Shared Function ConvertItem(ByVal src As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfo) As DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfo
         Dim ret As New DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfo
         ret.EditFlag = CConvertCommon.ToOldEditFlag(src.EditFlag)
         ret.IsEntry = src.IsEntry
         ret.TrackSetting.TrackName = src.TrackSetting.TrackName
         ret.TrackSetting.TrackPassword = src.TrackSetting.TrackPassword
         ret.TrackSetting.TrackInfo = src.TrackSetting.TrackInfo
         Return ret
      End Function

   End Class

End Namespace
