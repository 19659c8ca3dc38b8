' Aggregates four composite layout settings, each constructed in New so none starts as Nothing:
' CNup, CBookletMode, CImageTrimming and CRepeat. Copy fills a new instance with the result of
' each member's own Copy rather than with the member itself. Equals delegates to each member's
' Equals in the order Nup, BookletMode, ImageTrimming, Repeat and returns False at the first
' difference.
Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CImagePrintPositionInfo

        Private myNup As CNup
        Public Property Nup() As CNup
            Get
                Return myNup
            End Get
            Set(ByVal value As CNup)
                myNup = value
            End Set
        End Property

        Private myBookletMode As CBookletMode
        Public Property BookletMode() As CBookletMode
            Get
                Return myBookletMode
            End Get
            Set(ByVal value As CBookletMode)
                myBookletMode = value
            End Set
        End Property

        Private myImageTrimming As CImageTrimming
        Public Property ImageTrimming() As CImageTrimming
            Get
                Return myImageTrimming
            End Get
            Set(ByVal value As CImageTrimming)
                myImageTrimming = value
            End Set
        End Property

        Private myRepeat As CRepeat
        Public Property Repeat() As CRepeat
            Get
                Return myRepeat
            End Get
            Set(ByVal value As CRepeat)
                myRepeat = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myNup = New CNup
            Me.myBookletMode = New CBookletMode
            Me.myImageTrimming = New CImageTrimming
            Me.myRepeat = New CRepeat
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CImagePrintPositionInfo
            Dim cloneObj As New CImagePrintPositionInfo
            With cloneObj
                ' Nup.Copy is written without parentheses, which VB treats the same as Nup.Copy().
                ' For ImageTrimming, CImageTrimming.Copy builds a new holder object.
                .Nup = Me.Nup.Copy
                .BookletMode = Me.BookletMode.Copy()
                .ImageTrimming = Me.ImageTrimming.Copy()
                .Repeat = Me.Repeat.Copy()
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CImagePrintPositionInfo) As Boolean
            ' The order only decides which check runs first, and any single differing member makes
            ' the result False. A Nothing objInfo raises NullReferenceException at the first
            ' access of .Nup.
            With objInfo
                If Me.Nup.Equals(.Nup) = False Then Return False
                If Me.BookletMode.Equals(.BookletMode) = False Then Return False
                If Me.ImageTrimming.Equals(.ImageTrimming) = False Then Return False
                If Me.Repeat.Equals(.Repeat) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
