' Holds an enable item plus front-cover, back-cover and middle-cover members, each created in the
' constructor. Copy passes Enable to the clone as it is and duplicates the three cover members
' through their own Copy methods. CMiddleCover.Copy in turn duplicates its sheet list. Equals
' checks Enable, FrontCover, BackCover and MiddleCover in that order and returns True only if
' every one matches.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CInterSheet

        ''' <summary>
        ''' 挿入紙機能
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
        ''' 表紙
        ''' </summary>
        Private myFrontCover As CFrontCover

        Public Property FrontCover() As CFrontCover
            Get
                Return myFrontCover
            End Get
            Set(ByVal value As CFrontCover)
                myFrontCover = value
            End Set
        End Property

        ''' <summary>
        ''' 裏表紙
        ''' </summary>
        Private myBackCover As CBackCover

        Public Property BackCover() As CBackCover
            Get
                Return myBackCover
            End Get
            Set(ByVal value As CBackCover)
                myBackCover = value
            End Set
        End Property

        ''' <summary>
        ''' 中差し
        ''' </summary>
        Private myMiddleCover As CMiddleCover

        Public Property MiddleCover() As CMiddleCover
            Get
                Return myMiddleCover
            End Get
            Set(ByVal value As CMiddleCover)
                myMiddleCover = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' Creating every member here lets Copy and Equals call methods on them without null
            ' checks. This holds as long as no setter stores Nothing.
            Me.myEnable = New CDefineItem
            Me.myFrontCover = New CFrontCover
            Me.myBackCover = New CBackCover
            Me.myMiddleCover = New CMiddleCover
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CInterSheet
            Dim cloneObj As New CInterSheet
            With cloneObj
                .Enable = Me.Enable
                ' Unlike Enable, each cover member is replaced in the clone with the result of its
                ' own Copy.
                .FrontCover = Me.FrontCover.Copy()
                .BackCover = Me.BackCover.Copy()
                .MiddleCover = Me.MiddleCover.Copy()
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CInterSheet) As Boolean
            With objInfo
                If Me.Enable.Equals(.Enable) = False Then Return False
                If Me.FrontCover.Equals(.FrontCover) = False Then Return False
                If Me.BackCover.Equals(.BackCover) = False Then Return False
                ' The MiddleCover comparison continues into its Enable, Insertion and SheetList
                ' members, so it goes deepest of the four checks.
                If Me.MiddleCover.Equals(.MiddleCover) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
