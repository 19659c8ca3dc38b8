' Wraps a single CDefineItem, Enable, created in the constructor. Copy returns a new CJobNumber
' holding that item assigned directly, and Equals reduces to comparing the two Enable items.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CJobNumber

        ''' <summary>
        ''' ジョブナンバ画面スキップ機能
        ''' </summary>
        Private myEnable As CDefineItem

        Public Property Enable() As CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As CDefineItem)
                myEnable = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myEnable = New CDefineItem
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CJobNumber
            Dim cloneObj As New CJobNumber
            With cloneObj
                .Enable = Me.Enable
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CJobNumber) As Boolean
            With objInfo
                ' With only one member, the result is exactly CDefineItem.Equals on Enable. A
                ' Nothing objInfo throws NullReferenceException here.
                If Me.Enable.Equals(.Enable) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
