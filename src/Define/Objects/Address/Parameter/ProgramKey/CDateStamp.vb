' Gathers eight CDefineItem settings and one CPositionAdjust object into a unit that can be
' duplicated and compared. The constructor creates all nine members, which lets Copy and Equals
' call them without Nothing checks. Copy hands the eight CDefineItem values to the new object as
' they stand, and only the CPositionAdjust goes through its own Copy. Equals compares the nine
' members in declaration order, Enable first and Color last, and leaves at the first mismatch.
Option Explicit On
Option Compare Binary

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 日付スタンプ定義クラス
    ''' </summary>
    Public Class CDateStamp
        ''' <summary>オート設定有無定義アイテム</summary>
        Private myEnable As CDefineItem
        ''' <summary>1ページ目のみ付加定義アイテム</summary>
        Private myOnly1stPage As CDefineItem
        ''' <summary>日付定義アイテム</summary>
        Private myDateType As CDefineItem
        ''' <summary>時刻定義アイテム</summary>
        Private myTimeType As CDefineItem
        ''' <summary>文字サイズ定義アイテム</summary>
        Private myCharacterSize As CDefineItem
        ''' <summary>文字間隔定義アイテム</summary>
        Private myCharacterPoint As CDefineItem
        ''' <summary>位置定義アイテム</summary>
        Private myPosition As CDefineItem
        ''' <summary>位置調整情報</summary>
        Private myPositionAdjust As CPositionAdjust
        ''' <summary>カラー定義アイテム</summary>
        Private myColor As CDefineItem

#Region "プロパティ"
        ''' <summary>
        ''' オート設定有無プロパティ
        ''' </summary>
        Public Property Enable() As CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal Value As CDefineItem)
                myEnable = Value
            End Set
        End Property

        ''' <summary>
        ''' 1ページ目のみ付加プロパティ
        ''' </summary>
        Public Property Only1stPage() As CDefineItem
            Get
                Return myOnly1stPage
            End Get
            Set(ByVal Value As CDefineItem)
                myOnly1stPage = Value
            End Set
        End Property

        ''' <summary>
        ''' 日付プロパティ
        ''' </summary>
        Public Property DateType() As CDefineItem
            Get
                Return myDateType
            End Get
            Set(ByVal Value As CDefineItem)
                myDateType = Value
            End Set
        End Property

        ''' <summary>
        ''' 時刻プロパティ
        ''' </summary>
        Public Property TimeType() As CDefineItem
            Get
                Return myTimeType
            End Get
            Set(ByVal Value As CDefineItem)
                myTimeType = Value
            End Set
        End Property

        ''' <summary>
        ''' 文字サイズプロパティ
        ''' </summary>
        Public Property CharacterSize() As CDefineItem
            Get
                Return myCharacterSize
            End Get
            Set(ByVal Value As CDefineItem)
                myCharacterSize = Value
            End Set
        End Property

        ''' <summary>
        ''' 文字間隔プロパティ
        ''' </summary>
        Public Property CharacterPoint() As CDefineItem
            Get
                Return myCharacterPoint
            End Get
            Set(ByVal Value As CDefineItem)
                myCharacterPoint = Value
            End Set
        End Property

        ''' <summary>
        ''' 位置プロパティ
        ''' </summary>
        Public Property Position() As CDefineItem
            Get
                Return myPosition
            End Get
            Set(ByVal Value As CDefineItem)
                myPosition = Value
            End Set
        End Property

        ''' <summary>
        ''' 位置調整プロパティ
        ''' </summary>
        Public Property PositionAdjust() As CPositionAdjust
            Get
                Return Me.myPositionAdjust
            End Get
            Set(ByVal Value As CPositionAdjust)
                ' Storing Nothing here makes both Copy and Equals throw, as both call a method on
                ' this member; a Nothing in any CDefineItem member makes only Equals throw.
                myPositionAdjust = Value
            End Set
        End Property

        ''' <summary>
        ''' カラープロパティ
        ''' </summary>
        Public Property Color() As CDefineItem
            Get
                Return myColor
            End Get
            Set(ByVal Value As CDefineItem)
                myColor = Value
            End Set
        End Property
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            myEnable = New CDefineItem()
            myOnly1stPage = New CDefineItem()
            myDateType = New CDefineItem()
            myTimeType = New CDefineItem()
            myCharacterSize = New CDefineItem()
            myCharacterPoint = New CDefineItem()
            myPosition = New CDefineItem()
            ' The one nested object is created here as well, so the PositionAdjust.Copy call in
            ' Copy has an instance to work on.
            myPositionAdjust = New CPositionAdjust()
            myColor = New CDefineItem()
        End Sub
#End Region

#Region "メソッド"
        ''' <summary>
        ''' インスタンス値コピー
        ''' </summary>
        ''' <returns>このインスタンスと等価なインスタンス</returns>
        Public Function Copy() As CDateStamp
            ' Every default created by this New call is overwritten below, including
            ' PositionAdjust, so the result carries nothing from a fresh instance.
            Dim copyToData As New CDateStamp

            With copyToData
                ' The CDefineItem values pass through without a Copy call, so how independent they
                ' are from this object depends on CDefineItem.
                .Enable = Enable
                .Only1stPage = Only1stPage
                .DateType = DateType
                .TimeType = TimeType
                .CharacterSize = CharacterSize
                .CharacterPoint = CharacterPoint
                .Position = Position
                ' PositionAdjust is the only member that goes through a Copy call, so the depth of
                ' this part of the copy is set by CPositionAdjust.Copy.
                .PositionAdjust = PositionAdjust.Copy()
                .Color = Color
            End With 'copyToDataに対するコピー終了

            Return copyToData
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        ''' <param name="objInfo">比較対象のインスタンス</param>
        ''' <returns>True:一致／False:不一致</returns>
        Public Overloads Function Equals(ByVal objInfo As CDateStamp) As Boolean
            ' A Nothing argument throws a NullReferenceException at the read of .Enable. Order
            ' only changes how much work is done: with Enable equal and Only1stPage different, the
            ' method returns False after two comparisons and skips the remaining seven.
            With objInfo
                If Enable.Equals(.Enable) = False Then
                    Return False
                End If

                If Only1stPage.Equals(.Only1stPage) = False Then
                    Return False
                End If

                If DateType.Equals(.DateType) = False Then
                    Return False
                End If

                If TimeType.Equals(.TimeType) = False Then
                    Return False
                End If

                If CharacterSize.Equals(.CharacterSize) = False Then
                    Return False
                End If

                If CharacterPoint.Equals(.CharacterPoint) = False Then
                    Return False
                End If

                If Position.Equals(.Position) = False Then
                    Return False
                End If

                ' The nested object is judged by CPositionAdjust's own Equals, so its rules for
                ' equality carry into this result.
                If PositionAdjust.Equals(.PositionAdjust) = False Then
                    Return False
                End If

                If Color.Equals(.Color) = False Then
                    Return False
                End If
            End With 'objInfoに対する処理終了

            ' This line is reached only if all nine members match; as an Overloads, this method is
            ' not what a call through an Object-typed reference reaches.
            Return True
        End Function
#End Region
    End Class
End Namespace
