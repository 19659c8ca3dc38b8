' Holds one user's authentication settings as a set of parameter items and limit objects, and
' offers two operations over the whole set. Copy builds a new instance property by property, and
' Equals compares two instances property by property. Both walk the same seventeen properties in
' declaration order. The print and send limit objects are the same kinds used for group settings
' in CTrackSetting, but the box limit here is CUserBoxLimit rather than CTrackBoxLimit.
Namespace Define.Objects.Auth
    '''
    '''ユーザー設定情報パラメータ
    '''
    Public Class CAuthUserSetting

#Region " Property "
        ''' <summary>
        ''' Every property starts with its own new instance, so a freshly constructed setting has no
        ''' Nothing members, and Copy and Equals can call into each one without a null check.
        ''' </summary>
        Public Property AuthNo As New Objects.Defines.Parameter.CDefineItem
        Public Property UserType As New Objects.Defines.Parameter.CDefineItem
        Public Property Address As New Objects.Defines.Parameter.CDefineItem
        Public Property UserName As New Objects.Defines.Parameter.CDefineItem
        Public Property Password As New Objects.Defines.Parameter.CDefineItem
        Public Property TrackID As New Objects.Defines.Parameter.CDefineItem
        Public Property TrackName As New Objects.Defines.Parameter.CDefineItem
        Public Property FunctionLimit As New Parameter.AuthUserSetting.CFunctionLimit
        Public Property TotalPrint As New Parameter.AuthUserSetting.CTotalPrint
        Public Property BwPrint As New Parameter.AuthUserSetting.CBwPrint
        Public Property ColorPrint As New Parameter.AuthUserSetting.CColorPrint
        Public Property BwSend As New Parameter.AuthUserSetting.CTrackBwSend
        Public Property ColorSend As New Parameter.AuthUserSetting.CTrackColorSend
        Public Property CardAuthData As New Objects.Defines.Parameter.CDefineItem
        Public Property BiometricAuthData As New Objects.Defines.Parameter.CDefineItem
        Public Property BoxNumberLimit As New Parameter.AuthUserSetting.CUserBoxLimit
        ''' <summary>
        ''' Referのサーバライセンス条項No
        ''' </summary>
        Public Property ReferLicence As New Parameter.AuthUserSetting.CUserReferLicence

#End Region '" Property "

#Region " Method "

        ''' <summary>
        ''' コピー
        ''' </summary>
        Public Function Copy() As CAuthUserSetting
            Dim ret As New CAuthUserSetting
            With ret
                ' CDefineItem properties are assigned as they stand, while the limit objects below
                ' are produced by their own Copy. Any property added to the class must be added
                ' here too, or the copy keeps its fresh default instead of this object's value.
                .AuthNo = Me.AuthNo
                .UserType = Me.UserType
                .Address = Me.Address
                .UserName = Me.UserName
                .Password = Me.Password
                .TrackID = Me.TrackID
                .TrackName = Me.TrackName
                .FunctionLimit = Me.FunctionLimit.Copy
                .TotalPrint = Me.TotalPrint.Copy
                .BwPrint = Me.BwPrint.Copy
                .ColorPrint = Me.ColorPrint.Copy
                .BwSend = Me.BwSend.Copy
                .ColorSend = Me.ColorSend.Copy
                .CardAuthData = Me.CardAuthData
                .BiometricAuthData = Me.BiometricAuthData
                .BoxNumberLimit = Me.BoxNumberLimit.Copy
                .ReferLicence = Me.ReferLicence.Copy
            End With
            Return ret
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CAuthUserSetting) As Boolean
            ' Declared Overloads, so only calls whose argument is typed as CAuthUserSetting reach
            ' it, and objInfo must not be Nothing. Checks stop at the first mismatch, so a
            ' differing UserName returns False before Password or any later property is compared.
            With objInfo
                If Not Me.AuthNo.Equals(.AuthNo) Then Return False
                If Not Me.UserType.Equals(.UserType) Then Return False
                If Not Me.Address.Equals(.Address) Then Return False
                If Not Me.UserName.Equals(.UserName) Then Return False
                If Not Me.Password.Equals(.Password) Then Return False
                If Not Me.TrackID.Equals(.TrackID) Then Return False
                If Not Me.TrackName.Equals(.TrackName) Then Return False
                If Not Me.FunctionLimit.Equals(.FunctionLimit) Then Return False
                If Not Me.TotalPrint.Equals(.TotalPrint) Then Return False
                If Not Me.BwPrint.Equals(.BwPrint) Then Return False
                If Not Me.ColorPrint.Equals(.ColorPrint) Then Return False
                If Not Me.BwSend.Equals(.BwSend) Then Return False
                If Not Me.ColorSend.Equals(.ColorSend) Then Return False
                If Not Me.CardAuthData.Equals(.CardAuthData) Then Return False
                If Not Me.BiometricAuthData.Equals(.BiometricAuthData) Then Return False
                If Not Me.BoxNumberLimit.Equals(.BoxNumberLimit) Then Return False
                If Not Me.ReferLicence.Equals(.ReferLicence) Then Return False
            End With
            Return True
        End Function
#End Region
    End Class
End Namespace
