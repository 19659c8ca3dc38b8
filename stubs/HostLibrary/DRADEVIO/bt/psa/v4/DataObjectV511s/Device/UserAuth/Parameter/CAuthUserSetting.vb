' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAuthUserSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>
   ''' Holds one user's authentication settings, mostly as text, with nested limit objects; Copy
   ''' delegates to CDataModelCopy.DeepCopy, and CColorSend shows its text Send flag as the Boolean
   ''' IsSend through CDataModelCopy.IsOn and OnText.
   ''' </summary>
   <Serializable()>
   Public Class CAuthUserSetting
      Inherits CDataObject

      Public Property Address As String = ""
      Public Property AuthNo As String = ""
      Public Property BiometricAuthData As String = ""
      Public Property BoxNumberLimit As New Device.UserAuth.Parameter.CUserBoxLimit()
      Public Property BwPrint As New Device.UserAuth.Parameter.CBwPrint()
      Public Property CardAuthData As String = ""
      Public Property ColorPrint As New Device.UserAuth.Parameter.CColorPrint()
      Public Property ColorSend As New CColorSend()
      Public Property FunctionLimit As New Device.UserAuth.Parameter.CFunctionLimit()
      Public Property IconID As String = ""
      Public Property Password As String = ""
      Public Property ReferLicence As New Device.UserAuth.Parameter.CUserReferLicence()
      Public Property ServerName As String = ""
      Public Property TotalPrint As New Device.UserAuth.Parameter.CTotalPrint()
      Public Property TrackID As String = ""
      Public Property TrackName As String = ""
      Public Property UserName As String = ""
      Public Property UserType As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CAuthUserSetting
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>The ColorSend part of CAuthUserSetting.</summary>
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
