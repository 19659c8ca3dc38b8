' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV34 (device data model, format v3.4): Device.UserAuth.CUserInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth

   ''' <summary>
   ''' One user in the v3.4 format.
   ''' </summary>
   <Serializable()> _
   Public Class CUserInfo

      ''' <summary>True for a registered entry (False for an empty slot).</summary>
      Public Property IsEntry As Boolean
      Public Property EditFlag As DRADEVIO.bt.psa.v2.DataObject.Device.Common.CEnumDefine.EEditFlag
      Public Property AuthUserSetting As CAuthUserSetting = New CAuthUserSetting
      Public Property UserAuthData As CUserAuthData = New CUserAuthData

      Public Function Copy() As CUserInfo
         Dim ret As CUserInfo = CType(Me.MemberwiseClone(), CUserInfo)
         ret.AuthUserSetting = CType(Me.AuthUserSetting.MemberwiseCloneOf(), CAuthUserSetting)
         ret.UserAuthData = CType(Me.UserAuthData.MemberwiseCloneOf(), CUserAuthData)
         Return ret
      End Function

      <Serializable()> _
      Public Class CAuthUserSetting
         Public Property UserName As String = ""
         Public Property Password As String = ""
         ''' <summary>メールアドレス</summary>
         Public Property Address As String = ""
         Public Property TrackName As String = ""
         Public Property ServerName As String = ""

         Friend Function MemberwiseCloneOf() As Object
            Return Me.MemberwiseClone()
         End Function
      End Class

      ''' <summary>
      ''' The card data of the user.
      ''' </summary>
      <Serializable()> _
      Public Class CUserAuthData
         Public Property AuthData As String = ""

         Friend Function MemberwiseCloneOf() As Object
            Return Me.MemberwiseClone()
         End Function
      End Class

   End Class

End Namespace
