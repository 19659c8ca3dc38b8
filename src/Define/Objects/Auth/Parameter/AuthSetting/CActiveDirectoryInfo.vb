Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' Active Directory class
    ''' </summary>
    Public Class CActiveDirectoryInfo

        ''' <summary>
        ''' Active Directory Domain
        ''' </summary>
        Private myActiveDirectoryDomain As New CDefineItem
        ''' <summary>
        ''' Gets or sets Active Directory Domain
        ''' </summary>
        Public Property ActiveDirectoryDomain() As CDefineItem
            Get
                Return myActiveDirectoryDomain
            End Get
            Set(ByVal value As CDefineItem)
                myActiveDirectoryDomain = value
            End Set
        End Property

        ''' <summary>
        ''' Copy this CActiveDirectoryInfo to another Instance
        ''' </summary>
        ''' <returns>Instance of new CActiveDirectoryInfo copy from this</returns>
        Public Function Copy() As CActiveDirectoryInfo
            Dim objNew As New CActiveDirectoryInfo()
            With objNew
                ' The domain item is assigned as is, not through a Copy. The new object is still
                ' separate, so replacing its domain leaves this one unchanged.
                .ActiveDirectoryDomain = ActiveDirectoryDomain
            End With
            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CActiveDirectoryInfo Instance
        ''' </summary>
        ''' <param name="objInfo">CActiveDirectoryInfo Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CActiveDirectoryInfo) As Boolean
            ' objInfo must not be Nothing. Equality rests on the domain item alone.
            ' CAuthenticationServerInfo relies on this to compare its Active Directory part.
            With objInfo
                If Not Me.ActiveDirectoryDomain.Equals(.ActiveDirectoryDomain) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
