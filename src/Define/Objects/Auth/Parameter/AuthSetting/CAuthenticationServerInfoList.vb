Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' List Of Auth Server Setting class
    ''' </summary>
    Public Class CAuthenticationServerInfoList

        ''' <summary>
        ''' Auth Server Setting
        ''' </summary>
        Private myAuthenticationServerInfo As New CAuthenticationServerInfo()
        ''' <summary>
        ''' Gets or sets Auth Server Setting
        ''' </summary>
        Public Property AuthenticationServerInfo() As CAuthenticationServerInfo
            Get
                Return myAuthenticationServerInfo
            End Get
            Set(ByVal Value As CAuthenticationServerInfo)
                ' Nothing is accepted here, but Copy and Equals then call into
                ' AuthenticationServerInfo and throw a NullReferenceException.
                myAuthenticationServerInfo = Value
            End Set
        End Property

        ''' <summary>
        ''' Copy this CAuthenticationServerInfoList to another Instance
        ''' </summary>
        ''' <returns>Instance of new CAuthenticationServerInfoList copy from this</returns>
        Public Function Copy() As CAuthenticationServerInfoList
            Dim objNew As New CAuthenticationServerInfoList()
            With objNew
                ' Unlike the other list classes, this one has no ArraySize. The copy consists only
                ' of the copied server entry.
                .AuthenticationServerInfo = AuthenticationServerInfo.Copy()
            End With
            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CAuthenticationServerInfoList Instance
        ''' </summary>
        ''' <param name="objInfo">CAuthenticationServerInfoList Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CAuthenticationServerInfoList) As Boolean
            ' objInfo must not be Nothing. Equality is exactly that of the one server entry,
            ' including its Index and all nested settings.
            With objInfo
                If Not Me.AuthenticationServerInfo.Equals(.AuthenticationServerInfo) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
