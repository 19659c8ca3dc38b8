' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV40 (device data model, format v4.0): Device.UserAuth.CTrackInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV40.Device.UserAuth

   ''' <summary>
   ''' One department (track) in the v4.0 format.
   ''' </summary>
   <Serializable()> _
   Public Class CTrackInfo

      ''' <summary>True for a registered entry (False for an empty slot).</summary>
      Public Property IsEntry As Boolean
      Public Property EditFlag As DRADEVIO.bt.psa.v2.DataObject.Device.Common.CEnumDefine.EEditFlag
      Public Property TrackSetting As CTrackSetting = New CTrackSetting

      Public Function Copy() As CTrackInfo
         Dim ret As CTrackInfo = CType(Me.MemberwiseClone(), CTrackInfo)
         ret.TrackSetting = CType(Me.TrackSetting.MemberwiseCloneOf(), CTrackSetting)
         Return ret
      End Function

      <Serializable()> _
      Public Class CTrackSetting
         Public Property TrackName As String = ""
         Public Property TrackPassword As String = ""
         Public Property TrackInfo As String = ""

         Friend Function MemberwiseCloneOf() As Object
            Return Me.MemberwiseClone()
         End Function
      End Class

   End Class

End Namespace
