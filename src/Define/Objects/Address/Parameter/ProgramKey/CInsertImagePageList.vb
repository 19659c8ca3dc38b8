' Holds an array-size item and a page item, each a CDefineItem created in the constructor.
' CInsertImage calls Copy and Equals here. Copy returns a new holder carrying the two items
' assigned directly, with no Copy call on them, and Equals compares ArraySize and then Page. The
' class itself does not check that ArraySize agrees with Page.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CInsertImagePageList

        ''' <summary>
        ''' 配列数
        ''' </summary>
        Private myArraySize As CDefineItem

        Public Property ArraySize() As CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal value As CDefineItem)
                myArraySize = value
            End Set
        End Property

        ''' <summary>
        ''' ページ
        ''' </summary>
        Private myPage As CDefineItem

        Public Property Page() As CDefineItem
            Get
                Return myPage
            End Get
            Set(ByVal value As CDefineItem)
                myPage = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myArraySize = New CDefineItem
            Me.myPage = New CDefineItem
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CInsertImagePageList
            Dim cloneObj As New CInsertImagePageList
            With cloneObj
                .ArraySize = Me.ArraySize
                .Page = Me.Page
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CInsertImagePageList) As Boolean
            ' A difference in either item makes the result False. ArraySize is checked first, so a
            ' mismatch there skips the Page comparison.
            With objInfo
                If Me.ArraySize.Equals(.ArraySize) = False Then Return False
                If Me.Page.Equals(.Page) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
