' Holds a user string setting as an enable item and a download file ID item. Copy gives a new
' instance the same two items without copying them. Equals compares Enable, then DownloadFileID.
' CTintBlockWatermark copies it through Copy and compares it through Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CUserString
#Region "Member Area"
        ''' <summary>
        ''' Both fields start as new items, so the properties return an object on a fresh instance.
        ''' </summary>
        Private myEnable As New CDefineItem
        Private myDownloadFileID As New CDefineItem
#End Region

#Region "property"

        Public Property Enable() As CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal value As CDefineItem)
                Me.myEnable = value
            End Set
        End Property

        Public Property DownloadFileID() As CDefineItem
            Get
                Return Me.myDownloadFileID
            End Get
            Set(ByVal value As CDefineItem)
                Me.myDownloadFileID = value
            End Set
        End Property

#End Region

#Region "function area"

        Public Function Copy() As CUserString
            Dim ret As New CUserString()
            With ret
                .Enable = Me.Enable
                .DownloadFileID = Me.DownloadFileID
            End With
            Return ret
        End Function

        Public Overloads Function Equals(ByVal objInfo As CUserString) As Boolean
            ' Returns False as soon as Enable differs, without reading DownloadFileID. A Nothing
            ' argument raises NullReferenceException.
            With objInfo
                If Not Me.Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not Me.DownloadFileID.Equals(.DownloadFileID) Then
                    Return False
                End If
            End With
            Return True
        End Function
#End Region

    End Class
End Namespace
