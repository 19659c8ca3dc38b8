' Holds a mode item and a colour item, both CDefineItem values created in the constructor. Copy
' returns a new instance with the two items assigned directly. Equals compares Mode first and
' Color second and returns False at the first mismatch.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CMonoColor

        ''' <summary>
        ''' モノクロ カラーモード
        ''' </summary>
        Private myMode As CDefineItem

        Public Property Mode() As CDefineItem
            Get
                Return myMode
            End Get
            Set(ByVal value As CDefineItem)
                myMode = value
            End Set
        End Property

        ''' <summary>
        ''' モノクロ 単色カラー
        ''' </summary>
        Private myColor As CDefineItem

        Public Property Color() As CDefineItem
            Get
                Return myColor
            End Get
            Set(ByVal value As CDefineItem)
                myColor = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myMode = New CDefineItem
            Me.myColor = New CDefineItem
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CMonoColor
            Dim cloneObj As New CMonoColor
            With cloneObj
                .Mode = Me.Mode
                .Color = Me.Color
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CMonoColor) As Boolean
            ' Passing Nothing throws NullReferenceException at .Mode. Both items must compare
            ' equal for True.
            With objInfo
                If Me.Mode.Equals(.Mode) = False Then Return False
                If Me.Color.Equals(.Color) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
