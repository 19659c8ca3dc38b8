' Groups a host item and a port-number item, both CDefineItem values created in the constructor,
' so Copy and Equals find a member set unless a setter stores Nothing. Copy builds a new instance
' and assigns the two items to it without calling any Copy on them. Equals checks the host before
' the port and stops at the first mismatch.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CIPAddressFaxMode

        ''' <summary>
        ''' ホスト
        ''' </summary>
        Private myHost As CDefineItem

        Public Property Host() As CDefineItem
            Get
                Return myHost
            End Get
            Set(ByVal value As CDefineItem)
                myHost = value
            End Set
        End Property

        ''' <summary>
        ''' ポート番号
        ''' </summary>
        Private myPortNo As CDefineItem

        Public Property PortNo() As CDefineItem
            Get
                Return myPortNo
            End Get
            Set(ByVal value As CDefineItem)
                myPortNo = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' Creating both items here means a freshly built instance can be copied or compared at
            ' once without a NullReferenceException.
            Me.myHost = New CDefineItem
            Me.myPortNo = New CDefineItem
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CIPAddressFaxMode
            Dim cloneObj As New CIPAddressFaxMode
            With cloneObj
                .Host = Me.Host
                .PortNo = Me.PortNo
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CIPAddressFaxMode) As Boolean
            ' Passing Nothing as objInfo raises NullReferenceException at the first member access
            ' inside the With block.
            With objInfo
                If Me.Host.Equals(.Host) = False Then Return False
                If Me.PortNo.Equals(.PortNo) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
