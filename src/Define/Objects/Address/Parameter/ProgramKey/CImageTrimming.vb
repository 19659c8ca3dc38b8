' Holds an enable item and a mode item, each a CDefineItem created in the constructor. Copy builds
' a new instance and assigns both items to it without calling Copy on them. Equals compares Enable
' then Mode and returns False at the first difference. CImagePrintPositionInfo calls both methods
' when it copies and compares its ImageTrimming member.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CImageTrimming

        ''' <summary>
        ''' イメージトリミング機能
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
        ''' トリミングした範囲を出力する / それ以外を出力する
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
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myEnable = New CDefineItem
            Me.myMode = New CDefineItem
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CImageTrimming
            ' The returned holder is always a new CImageTrimming, so replacing Enable or Mode on
            ' it leaves this instance unchanged.
            Dim cloneObj As New CImageTrimming
            With cloneObj
                .Enable = Me.Enable
                .Mode = Me.Mode
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CImageTrimming) As Boolean
            With objInfo
                If Me.Enable.Equals(.Enable) = False Then Return False
                If Me.Mode.Equals(.Mode) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
