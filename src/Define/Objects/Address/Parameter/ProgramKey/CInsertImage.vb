' Pairs an enable item with a CInsertImagePageList, both created in the constructor. Copy assigns
' Enable to the clone as it is but duplicates the page list through CInsertImagePageList.Copy,
' which builds a new list holder. Equals compares Enable first and then delegates to the page
' list's Equals, which checks its ArraySize and Page items in turn.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CInsertImage

        ''' <summary>
        ''' イメージ挿入機能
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
        ''' イメージを挿入するページ
        ''' </summary>
        Private myInsertImagePageList As CInsertImagePageList

        Public Property InsertImagePageList() As CInsertImagePageList
            Get
                Return myInsertImagePageList
            End Get
            Set(ByVal value As CInsertImagePageList)
                myInsertImagePageList = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myEnable = New CDefineItem
            Me.myInsertImagePageList = New CInsertImagePageList
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CInsertImage
            Dim cloneObj As New CInsertImage
            With cloneObj
                .Enable = Me.Enable
                ' Because CInsertImagePageList.Copy returns a new holder, setting ArraySize or
                ' Page on the clone's list leaves this instance's list untouched.
                .InsertImagePageList = Me.InsertImagePageList.Copy()
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CInsertImage) As Boolean
            With objInfo
                If Me.Enable.Equals(.Enable) = False Then Return False
                If Me.InsertImagePageList.Equals(.InsertImagePageList) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
