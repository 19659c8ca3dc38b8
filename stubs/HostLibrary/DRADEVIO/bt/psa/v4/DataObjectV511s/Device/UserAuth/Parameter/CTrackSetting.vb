' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTrackSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   <Serializable()>
   Public Class CTrackSetting
      Inherits CDataObject

      Public Property BoxNumberLimit As New CBoxNumberLimit()
      Public Property BwPrint As New Device.UserAuth.Parameter.CBwPrint()
      Public Property ColorPrint As New Device.UserAuth.Parameter.CColorPrint()
      Public Property ColorSend As New CColorSend()
      Public Property TotalPrint As New Device.UserAuth.Parameter.CTotalPrint()
      Public Property TrackID As String = ""
      Public Property TrackInfo As String = ""
      Public Property TrackName As String = ""
      Public Property TrackPassword As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CTrackSetting
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>The BoxNumberLimit part of CTrackSetting.</summary>
      <Serializable()>
      Public Class CBoxNumberLimit
         Inherits CDataObject

         Public Property Limit As String = ""
         Public Property LimitOn As String = Boolean.FalseString
         ''' <summary>The limit as a number (0 when Limit is not one); setting it sets Limit.</summary>
         Public Property LimitValue As Integer
            Get
               Dim intValue As Integer
               Integer.TryParse(Limit, intValue)
               Return intValue
            End Get
            Set(ByVal value As Integer)
               Limit = value.ToString()
            End Set
         End Property

         Public Property IsLimitOn() As Boolean
            Get
               Return CDataModelCopy.IsOn(LimitOn)
            End Get
            Set(ByVal value As Boolean)
               LimitOn = CDataModelCopy.OnText(value)
            End Set
         End Property
      End Class

      ''' <summary>The ColorSend part of CTrackSetting.</summary>
      <Serializable()>
      Public Class CColorSend
         Inherits CDataObject

         Public Property Send As String = Boolean.FalseString

         Public Property IsSend() As Boolean
            Get
               Return CDataModelCopy.IsOn(Send)
            End Get
            Set(ByVal value As Boolean)
               Send = CDataModelCopy.OnText(value)
            End Set
         End Property
      End Class
   End Class

End Namespace
