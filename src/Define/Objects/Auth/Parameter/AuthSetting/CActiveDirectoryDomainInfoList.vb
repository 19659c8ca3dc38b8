Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' List of Active Directory Domain class
    ''' </summary>
    Public Class CActiveDirectoryDomainInfoList

        ''' <summary>
        ''' Array Size
        ''' </summary>
        Private myArraySize As New CDefineItem
        ''' <summary>
        ''' Gets or sets Array Size
        ''' </summary>
        Public Property ArraySize() As CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal Value As CDefineItem)
                myArraySize = Value
            End Set
        End Property

        ''' <summary>
        ''' Active Directory Domain Info of this list
        ''' </summary>
        Private myActiveDirectoryDomainInfo As New CActiveDirectoryDomainInfo
        ''' <summary>
        ''' Gets or sets Active Directory Domain Info of this list
        ''' </summary>
        Public Property ActiveDirectoryDomainInfo() As CActiveDirectoryDomainInfo
            Get
                Return myActiveDirectoryDomainInfo
            End Get
            Set(ByVal Value As CActiveDirectoryDomainInfo)
                ' Nothing is accepted here, but Copy and Equals then call into
                ' ActiveDirectoryDomainInfo and throw a NullReferenceException.
                myActiveDirectoryDomainInfo = Value
            End Set
        End Property

        ''' <summary>
        ''' Copy this CActiveDirectoryDomainInfoList to another Instance
        ''' </summary>
        ''' <returns>Instance of new CActiveDirectoryDomainInfoList copy from this</returns>
        Public Function Copy() As CActiveDirectoryDomainInfoList
            Dim objNew As New CActiveDirectoryDomainInfoList()
            With objNew
                .ArraySize = ArraySize
                ' ArraySize is assigned as is. The domain entry goes through its own Copy, so the
                ' new list holds a separate CActiveDirectoryDomainInfo with the same Index, Entry
                ' and domain.
                .ActiveDirectoryDomainInfo = ActiveDirectoryDomainInfo.Copy()
            End With
            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CActiveDirectoryDomainInfoList Instance
        ''' </summary>
        ''' <param name="objInfo">CActiveDirectoryDomainInfoList Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CActiveDirectoryDomainInfoList) As Boolean
            ' objInfo must not be Nothing. Equal lists need the same ArraySize and an entry that
            ' matches on Index, Entry and domain.
            With objInfo
                If Not Me.ArraySize.Equals(.ArraySize) Then
                    Return False
                End If
                If Not Me.ActiveDirectoryDomainInfo.Equals(.ActiveDirectoryDomainInfo) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
