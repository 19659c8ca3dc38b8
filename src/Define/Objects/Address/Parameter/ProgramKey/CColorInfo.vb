' Bundles five CDefineItem settings with a CMonoColor and a CBaseColor into one object that can be
' duplicated and compared member by member. The constructor gives every member a fresh instance,
' and Copy and Equals depend on that because neither checks for Nothing. Copy assigns the five
' CDefineItem members as they stand but duplicates the two nested objects through their own Copy.
' Equals compares the same seven members in declaration order.
Option Explicit On
Option Compare Binary

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' カラー情報クラス
    ''' </summary>
    Public Class CColorInfo
        ''' <summary>オート設定定義アイテム</summary>
        Private myAutoInfo As CDefineItem
        ''' <summary>出力モード設定定義アイテム</summary>
        Private myMode As CDefineItem
        ''' <summary>二色設定定義アイテム</summary>
        Private myBiColor As CDefineItem
        ''' <summary>グロスモード定義アイテム</summary>
        Private myGlossMode As CDefineItem
        ''' <summary>文字モード補正定義アイテム</summary>
        Private myTextLevel As CDefineItem
        ''' <summary>モノカラー情報</summary>
        Private myMonoColor As CMonoColor
        ''' <summary>ベースカラー情報</summary>
        Private myBaseColor As CBaseColor

#Region "プロパティ"
        ''' <summary>
        ''' オート設定有無プロパティ
        ''' </summary>
        Public Property AutoInfo() As CDefineItem
            Get
                Return myAutoInfo
            End Get
            Set(ByVal Value As CDefineItem)
                myAutoInfo = Value
            End Set
        End Property

        ''' <summary>
        ''' 出力モード設定プロパティ
        ''' </summary>
        Public Property Mode() As CDefineItem
            Get
                Return myMode
            End Get
            Set(ByVal Value As CDefineItem)
                myMode = Value
            End Set
        End Property

        ''' <summary>
        ''' 二色設定プロパティ
        ''' </summary>
        Public Property BiColor() As CDefineItem
            Get
                Return myBiColor
            End Get
            Set(ByVal Value As CDefineItem)
                myBiColor = Value
            End Set
        End Property

        ''' <summary>
        ''' グロスモードプロパティ
        ''' </summary>
        Public Property GlossMode() As CDefineItem
            Get
                Return myGlossMode
            End Get
            Set(ByVal Value As CDefineItem)
                myGlossMode = Value
            End Set
        End Property

        ''' <summary>
        ''' 文字モード補正プロパティ
        ''' </summary>
        Public Property TextLevel() As CDefineItem
            Get
                Return myTextLevel
            End Get
            Set(ByVal Value As CDefineItem)
                myTextLevel = Value
            End Set
        End Property

        ''' <summary>
        ''' モノカラー情報クラスプロパティ
        ''' </summary>
        Public Property MonoColor() As CMonoColor
            Get
                Return Me.myMonoColor
            End Get
            Set(ByVal Value As CMonoColor)
                ' Storing Nothing here makes both Copy and Equals throw a NullReferenceException,
                ' since each of them calls a method on this member.
                myMonoColor = Value
            End Set
        End Property

        ''' <summary>
        ''' ベースカラー情報クラスプロパティ
        ''' </summary>
        Public Property BaseColor() As CBaseColor
            Get
                Return Me.myBaseColor
            End Get
            Set(ByVal Value As CBaseColor)
                Me.myBaseColor = Value
            End Set
        End Property
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            myAutoInfo = New CDefineItem()
            myMode = New CDefineItem()
            myBiColor = New CDefineItem()
            myGlossMode = New CDefineItem()
            myTextLevel = New CDefineItem()
            myMonoColor = New CMonoColor()
            myBaseColor = New CBaseColor()
        End Sub
#End Region

#Region "メソッド"
        ''' <summary>
        ''' インスタンス値コピー
        ''' </summary>
        ''' <returns>このインスタンスと等価なインスタンス</returns>
        Public Function Copy() As CColorInfo
            ' The New call already fills the copy with default members, but the With block below
            ' replaces every one of them, so none of those defaults reach the caller.
            Dim copyToData As New CColorInfo

            With copyToData
                ' The CDefineItem members are assigned without a Copy call, so how far the copy is
                ' detached from this object for these five depends on CDefineItem.
                .AutoInfo = AutoInfo
                .Mode = Mode
                .BiColor = BiColor
                .GlossMode = GlossMode
                .TextLevel = TextLevel
                ' Only the nested objects are duplicated through their own Copy, so how deep this
                ' part of the copy goes is decided by CMonoColor.Copy and CBaseColor.Copy.
                .MonoColor = MonoColor.Copy()
                .BaseColor = BaseColor.Copy()
            End With 'copyToDataに対するコピー終了

            Return copyToData
        End Function

        ''' <summary>
        ''' 比較処理
        ''' </summary>
        ''' <param name="objInfo">比較対象のインスタンス</param>
        ''' <returns>True:一致／False:不一致</returns>
        Public Overloads Function Equals(ByVal objInfo As CColorInfo) As Boolean
            ' A Nothing argument throws a NullReferenceException at the first member read, because
            ' there is no guard. The first mismatch returns False at once: for example, if Mode
            ' differs, BiColor through BaseColor are never compared.
            With objInfo
                If AutoInfo.Equals(.AutoInfo) = False Then
                    Return False
                End If

                If Mode.Equals(.Mode) = False Then
                    Return False
                End If

                If BiColor.Equals(.BiColor) = False Then
                    Return False
                End If

                If GlossMode.Equals(.GlossMode) = False Then
                    Return False
                End If

                If TextLevel.Equals(.TextLevel) = False Then
                    Return False
                End If

                ' The nested objects are judged by their own Equals, so their rules for equality
                ' carry straight into this result.
                If MonoColor.Equals(.MonoColor) = False Then
                    Return False
                End If

                If BaseColor.Equals(.BaseColor) = False Then
                    Return False
                End If
            End With 'objInfoに対する処理終了

            ' This line is reached only when all seven members match. Because the method is
            ' declared Overloads and not Overrides, a call made through an Object-typed reference
            ' or argument goes to the inherited Equals instead.
            Return True
        End Function
#End Region
    End Class
End Namespace
