' Holds a chapter setting made of three parameter items (Enable, CopyInfo, PaperSource) and one
' nested CPageList. The constructor creates all four members. Copy copies the page list through
' CPageList.Copy and passes the three items on unchanged. Equals compares Enable, CopyInfo,
' PaperSource and then PageList, returning False at the first mismatch.
Imports ParameterDefinition = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   Chapter設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CChapter

        Private myEnable As ParameterDefinition.CDefineItem
        ''' <summary>
        ''' This field is exposed through the CopyInfo property, not a property named Copy. The
        ''' class's Copy method already uses that name, and VB does not allow a property and a
        ''' method of the same name in one class.
        ''' </summary>
        Private myCopy As ParameterDefinition.CDefineItem
        Private myPaperSource As ParameterDefinition.CDefineItem
        ''' <summary>
        ''' PageList is a nested object with its own Copy and Equals, which this class calls.
        ''' </summary>
        Private myPageList As CPageList

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Enable
        ''--------------------------------------------------------------------------
        Public Property Enable() As ParameterDefinition.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myEnable = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ CopyInfo
        ''--------------------------------------------------------------------------
        Public Property CopyInfo() As ParameterDefinition.CDefineItem
            Get
                Return myCopy
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myCopy = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ PaperSource
        ''--------------------------------------------------------------------------
        Public Property PaperSource() As ParameterDefinition.CDefineItem
            Get
                Return myPaperSource
            End Get
            Set(ByVal value As ParameterDefinition.CDefineItem)
                myPaperSource = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ PageList
        ''--------------------------------------------------------------------------
        Public Property PageList() As CPageList
            Get
                Return myPageList
            End Get
            Set(ByVal value As CPageList)
                ' The setter stores any CPageList unchecked. Copy calls PageList.Copy, so a
                ' Nothing here makes Copy fail.
                myPageList = value
            End Set
        End Property

#End Region

#Region "初期化処理"

        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            MyBase.New()

            myEnable = New ParameterDefinition.CDefineItem
            myCopy = New ParameterDefinition.CDefineItem
            myPaperSource = New ParameterDefinition.CDefineItem
            ' The page list is created together with the items, so every member is non-Nothing
            ' after construction.
            myPageList = New CPageList

        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CChapter
            ' The four defaults from this constructor are all replaced by the assignments below.
            Dim tmpObject As CChapter = New CChapter

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' Enable, CopyInfo and PaperSource are assigned as the same items, without
                ' CDefineItem.Copy. The copy therefore shares them with this object.
                .Enable = Me.Enable
                .CopyInfo = Me.CopyInfo
                .PaperSource = Me.PaperSource
                ' Only the page list is copied. The new chapter owns a separate CPageList, to the
                ' depth CPageList.Copy provides.
                .PageList = Me.PageList.Copy
            End With
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CChapter) As Boolean
            ' objInfo must not be Nothing, because its members are read directly.
            With objInfo
                'Enable
                If Not (Me.Enable.Equals(.Enable)) Then
                    Return False
                End If
                'CopyInfo
                If Not (Me.CopyInfo.Equals(.CopyInfo)) Then
                    Return False
                End If
                'PaperSource
                If Not (Me.PaperSource.Equals(.PaperSource)) Then
                    Return False
                End If
                'PageList
                If Not (Me.PageList.Equals(.PageList)) Then
                    Return False
                End If
            End With
            ' Reached only when the three item comparisons and the page list comparison all
            ' returned True.
            Return True
        End Function

#End Region

    End Class
End Namespace
