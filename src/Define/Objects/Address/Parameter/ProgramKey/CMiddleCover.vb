' Holds an enable item, an insertion item and a CSheetList, all created in the constructor.
' CInterSheet owns one as MiddleCover and relies on its Copy and Equals. Copy assigns the two
' CDefineItem members to the clone directly but duplicates the sheet list through CSheetList.Copy.
' Equals checks Enable, Insertion and SheetList in that order and returns False at the first
' difference.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CMiddleCover

        ''' <summary>
        ''' 中差し機能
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
        ''' 挿入
        ''' </summary>
        Private myInsertion As CDefineItem

        Public Property Insertion() As CDefineItem
            Get
                Return myInsertion
            End Get
            Set(ByVal value As CDefineItem)
                myInsertion = value
            End Set
        End Property

        ''' <summary>
        ''' シートリスト
        ''' </summary>
        Private mySheetList As CSheetList

        Public Property SheetList() As CSheetList
            Get
                Return mySheetList
            End Get
            Set(ByVal value As CSheetList)
                mySheetList = value
            End Set
        End Property

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me.myEnable = New CDefineItem
            Me.myInsertion = New CDefineItem
            Me.mySheetList = New CSheetList
        End Sub

        ''' <summary>
        ''' 複製処理
        ''' </summary>
        Public Function Copy() As CMiddleCover
            Dim cloneObj As New CMiddleCover
            With cloneObj
                .Enable = Me.Enable
                .Insertion = Me.Insertion
                ' SheetList is the only composite member, so it alone goes through its own Copy.
                ' The two items above are handed over as they are.
                .SheetList = Me.SheetList.Copy()
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        Public Function [Equals](ByVal objInfo As CMiddleCover) As Boolean
            With objInfo
                If Me.Enable.Equals(.Enable) = False Then Return False
                If Me.Insertion.Equals(.Insertion) = False Then Return False
                ' The sheet-list comparison is left entirely to CSheetList.Equals. A Nothing
                ' objInfo throws NullReferenceException at .Enable before this line is reached.
                If Me.SheetList.Equals(.SheetList) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
