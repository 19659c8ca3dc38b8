' Holds a lock job ID and a lock password as two CDefineItem values built in the constructor.
' CJobInfo owns one as its LockJobInfo member. Copy gives back a new holder with both items
' assigned directly. Equals checks the ID before the password and returns False at the first
' mismatch.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CLockJobInfo

        ''' <summary>
        ''' ロックジョブID
        ''' </summary>
        Private myLockJobID As CDefineItem

        Public Property LockJobID() As CDefineItem
            Get
                Return myLockJobID
            End Get
            Set(ByVal value As CDefineItem)
                myLockJobID = value
            End Set
        End Property

        ''' <summary>
        ''' ロックパスワード
        ''' </summary>
        Private myLockPassword As CDefineItem

        Public Property LockPassword() As CDefineItem
            Get
                Return myLockPassword
            End Get
            Set(ByVal value As CDefineItem)
                myLockPassword = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myLockJobID = New CDefineItem
            Me.myLockPassword = New CDefineItem
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CLockJobInfo
            ' Replacing LockJobID or LockPassword on the returned holder does not affect this one,
            ' since the holder is a separate object.
            Dim cloneObj As New CLockJobInfo
            With cloneObj
                .LockJobID = Me.LockJobID
                .LockPassword = Me.LockPassword
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CLockJobInfo) As Boolean
            With objInfo
                ' Both the ID and the password must match for True. A Nothing objInfo throws
                ' NullReferenceException at .LockJobID.
                If Me.LockJobID.Equals(.LockJobID) = False Then Return False
                If Me.LockPassword.Equals(.LockPassword) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
