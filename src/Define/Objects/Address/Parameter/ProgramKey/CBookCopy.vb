' Represents a book copy setting through three parameter items: Enable, BookCopyType and Bind.
' Bind here is a plain CDefineItem, not the CBind class. The constructor creates all three items.
' Copy hands them to a new CBookCopy without copying them. Equals compares them in order and
' returns False on the first mismatch.
Imports ParameterDefinition = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   BookCopy設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CBookCopy

        Private myEnable As ParameterDefinition.CDefineItem
        Private myBookCopyType As ParameterDefinition.CDefineItem
        ''' <summary>
        ''' This field is typed as a CDefineItem even though a CBind class exists in the same
        ''' namespace. Code that expects CBind's AutoInfo, Direction and Value members will not find
        ''' them here.
        ''' </summary>
        Private myBind As ParameterDefinition.CDefineItem

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Enable
        ''--------------------------------------------------------------------------
        Public Property Enable() As ParameterDefinition.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                ' The setter stores the item unchecked. Copy and Equals need Enable to be
                ' non-Nothing.
                myEnable = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ BookCopyType
        ''--------------------------------------------------------------------------
        Public Property BookCopyType() As ParameterDefinition.CDefineItem
            Get
                Return myBookCopyType
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myBookCopyType = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Bind
        ''--------------------------------------------------------------------------
        Public Property Bind() As ParameterDefinition.CDefineItem
            Get
                Return myBind
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myBind = value
            End Set
        End Property

#End Region

#Region "初期化処理"

        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            MyBase.New()

            ' Creating all three items here lets Copy and Equals be called on a brand-new object.
            myEnable = New ParameterDefinition.CDefineItem
            myBookCopyType = New ParameterDefinition.CDefineItem
            myBind = New ParameterDefinition.CDefineItem

        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CBookCopy
            ' The default items created by this constructor are overwritten right away.
            Dim tmpObject As CBookCopy = New CBookCopy

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' Enable, BookCopyType and Bind are passed on as the same item objects, not as
                ' CDefineItem.Copy results. Both CBookCopy objects therefore point at one set of
                ' items.
                .Enable = Me.Enable
                .BookCopyType = Me.BookCopyType
                .Bind = Me.Bind
            End With
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CBookCopy) As Boolean
            ' objInfo must not be Nothing, because each of its items is read directly.
            With objInfo
                'Enable
                If Not (Me.Enable.Equals(.Enable)) Then
                    Return False
                End If
                'BookCopyType
                If Not (Me.BookCopyType.Equals(.BookCopyType)) Then
                    Return False
                End If
                'Bind
                If Not (Me.Bind.Equals(.Bind)) Then
                    Return False
                End If
            End With
            ' Reached only when all three item comparisons returned True.
            Return True
        End Function

#End Region

    End Class
End Namespace
