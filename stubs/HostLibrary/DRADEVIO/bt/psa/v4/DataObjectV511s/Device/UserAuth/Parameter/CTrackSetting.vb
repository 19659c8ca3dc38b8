' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTrackSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>Device.UserAuth.Parameter.CTrackSetting</summary>
   <Serializable()>
   Public Class CTrackSetting

      Public Property BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting.CBoxNumberLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting.CBoxNumberLimit()
      Public Property BwPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CBwPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CBwPrint()
      Public Property ColorPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CColorPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CColorPrint()
      Public Property ColorSend As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting.CColorSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting.CColorSend()
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property TotalPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTotalPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTotalPrint()
      Public Property TrackID As String = ""
      Public Property TrackInfo As String = ""
      Public Property TrackName As String = ""
      Public Property TrackPassword As String = ""

      ''' <summary>‹CTrackSetting.BoxNumberLimit›</summary>
      <Serializable()>
      Public Class CBoxNumberLimit

         Public Property IsLimitOn() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(LimitOn)
            End Get
            Set(ByVal value As Boolean)
               LimitOn = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property Limit As String = ""
         Public Property LimitOn As String = ""
         Public Property LimitValue As Integer
      End Class

      ''' <summary>‹CTrackSetting.ColorSend›</summary>
      <Serializable()>
      Public Class CColorSend

         Public Property IsSend() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Send)
            End Get
            Set(ByVal value As Boolean)
               Send = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property Send As String = ""
      End Class
   End Class

End Namespace
