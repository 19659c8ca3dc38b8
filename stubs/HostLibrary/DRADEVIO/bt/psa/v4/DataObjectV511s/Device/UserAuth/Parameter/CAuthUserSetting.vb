' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAuthUserSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>Device.UserAuth.Parameter.CAuthUserSetting</summary>
   <Serializable()>
   Public Class CAuthUserSetting

      Public Property Address As String = ""
      Public Property AuthNo As String = ""
      Public Property BiometricAuthData As String = ""
      Public Property BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting.CBoxNumberLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting.CBoxNumberLimit()
      Public Property BwPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CBwPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CBwPrint()
      Public Property CardAuthData As String = ""
      Public Property ColorPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CColorPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CColorPrint()
      Public Property ColorSend As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting.CColorSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting.CColorSend()
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CFunctionLimit()
      Public Property IconID As String = ""
      Public Property Password As String = ""
      Public Property ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserReferLicence()
      Public Property ServerName As String = ""
      Public Property TotalPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTotalPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTotalPrint()
      Public Property TrackID As String = ""
      Public Property TrackName As String = ""
      Public Property UserName As String = ""
      Public Property UserType As String = ""

      ''' <summary>‹CAuthUserSetting.BoxNumberLimit›</summary>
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
      End Class

      ''' <summary>‹CAuthUserSetting.ColorSend›</summary>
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
