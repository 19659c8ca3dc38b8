Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' Active Directory Domain class
    ''' </summary>
    Public Class CActiveDirectoryDomainInfo

        ''' <summary>
        ''' List Index
        ''' </summary>
        Private myIndex As New CDefineItem
        ''' <summary>
        ''' Gets or sets List Index
        ''' </summary>
        Public Property Index() As CDefineItem
            Get
                Return myIndex
            End Get
            Set(ByVal value As CDefineItem)
                myIndex = value
            End Set
        End Property

        ''' <summary>
        ''' Entry
        ''' </summary>
        Private myEntry As New CDefineItem
        ''' <summary>
        ''' Gets or sets Entry
        ''' </summary>
        Public Property Entry() As CDefineItem
            Get
                Return myEntry
            End Get
            Set(ByVal value As CDefineItem)
                myEntry = value
            End Set
        End Property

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
        ''' Copy this CActiveDirectoryDomainInfo to another Instance
        ''' </summary>
        ''' <returns>Instance of new CActiveDirectoryDomainInfo copy from this</returns>
        Public Function Copy() As CActiveDirectoryDomainInfo
            Dim objNew As New CActiveDirectoryDomainInfo()
            With objNew
                ' Index, Entry and the domain are assigned as is, not through a Copy. The new
                ' object is separate, so replacing one of its properties leaves this instance
                ' unchanged.
                .Index = Index
                .Entry = Entry
                .ActiveDirectoryDomain = ActiveDirectoryDomain
            End With
            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CActiveDirectoryDomainInfo Instance
        ''' </summary>
        ''' <param name="objInfo">CActiveDirectoryDomainInfo Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CActiveDirectoryDomainInfo) As Boolean
            ' objInfo must not be Nothing. Index takes part in equality. The same domain and entry
            ' at index 1 and at index 2 compare unequal, so moving an entry to another index
            ' counts as a change.
            With objInfo
                If Not Me.Index.Equals(.Index) Then
                    Return False
                End If
                If Not Me.Entry.Equals(.Entry) Then
                    Return False
                End If
                ' Checked last, and reached only when Index and Entry both matched.
                If Not Me.ActiveDirectoryDomain.Equals(.ActiveDirectoryDomain) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
