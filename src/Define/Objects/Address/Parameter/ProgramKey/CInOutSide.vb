' Holds an enable item and a selected-side item, both CDefineItem values built in the constructor
' so neither starts as Nothing. Copy returns a new instance whose two members are assigned
' straight from this one. Equals compares Enable before Side and stops at the first difference.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CInOutSide

        ''' <summary>
        ''' 内外貼り分け機能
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
        ''' 選択面
        ''' </summary>
        Private mySide As CDefineItem

        Public Property Side() As CDefineItem
            Get
                Return mySide
            End Get
            Set(ByVal value As CDefineItem)
                mySide = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myEnable = New CDefineItem
            Me.mySide = New CDefineItem
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CInOutSide
            Dim cloneObj As New CInOutSide
            With cloneObj
                .Enable = Me.Enable
                .Side = Me.Side
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CInOutSide) As Boolean
            ' Passing Nothing raises NullReferenceException at .Enable. Both members must match
            ' for the result to be True.
            With objInfo
                If Me.Enable.Equals(.Enable) = False Then Return False
                If Me.Side.Equals(.Side) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
