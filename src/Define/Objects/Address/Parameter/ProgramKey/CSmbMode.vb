' Describes an SMB destination as host, user, password and folder items; Copy hands all four to a
' new instance and Equals compares them in that order.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
#Region "CSmbMode"
    Public Class CSmbMode
#Region "Constructor"
        Public Sub New()
        End Sub
#End Region

#Region "Properties"
        Public Property Host As New CDefineItem
        Public Property User As New CDefineItem
        Public Property Password As New CDefineItem
        Public Property Folder As New CDefineItem
#End Region

#Region "Methods"
        ''' <summary>
        ''' All four items, including Password, are assigned as-is; none goes through a Copy() call.
        ''' </summary>
        Public Function Copy() As CSmbMode
            Dim smb As New CSmbMode
            With smb
                .Host = Me.Host
                .User = Me.User
                .Password = Me.Password
                .Folder = Me.Folder
            End With
            Return smb
        End Function

        ''' <summary>
        ''' Password takes part in the comparison, so two destinations that differ only in password
        ''' are not equal.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CSmbMode) As Boolean
            With objInfo
                If Not Me.Host.Equals(.Host) Then Return False
                If Not Me.User.Equals(.User) Then Return False
                If Not Me.Password.Equals(.Password) Then Return False
                If Not Me.Folder.Equals(.Folder) Then Return False
            End With
            Return True
        End Function
#End Region
    End Class
#End Region
End Namespace
