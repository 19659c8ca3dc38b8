' Defines two groups of parameter items, each keeping several DefParameter.CDefineItem values
' behind read-write properties. Both classes follow one pattern. The constructor gives every field
' a fresh item. Copy builds a new instance through that constructor and replaces each property
' with that item's own Copy. A typed Equals overload walks the properties in declaration order and
' returns False at the first item whose Equals fails.
Imports DefParameter = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' PHV2仕様：押下データ（編集系）
    ''' </summary>
    Public Class CPageList
        ''' <summary>
        ''' Created by the constructor. Copy and Equals call members on it directly, so it must not
        ''' be set to Nothing.
        ''' </summary>
        Private myArraySize As DefParameter.CDefineItem
        Private myPage As DefParameter.CDefineItem

        Public Property ArraySize() As DefParameter.CDefineItem
            Get
                Return Me.myArraySize
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myArraySize = value
            End Set
        End Property

        Public Property Page() As DefParameter.CDefineItem
            Get
                Return Me.myPage
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myPage = value
            End Set
        End Property

        ''' <summary>
        ''' Filling both fields here lets a freshly built object be copied or compared at once. Copy
        ''' relies on these items existing before it overwrites them.
        ''' </summary>
        Public Sub New()
            Me.myArraySize = New DefParameter.CDefineItem
            Me.myPage = New DefParameter.CDefineItem
        End Sub

        ''' <summary>
        ''' Each item is passed through a Copy of its own, so the new object holds its own
        ''' instances.
        ''' </summary>
        Public Function Copy() As CPageList
            Dim objCopy As CPageList = New CPageList
            With objCopy
                .ArraySize = Me.ArraySize.Copy()
                .Page = Me.Page.Copy()
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Declared with Overloads, so it sits beside Object.Equals(Object) rather than replacing
        ''' it, and a call whose argument is typed as Object still runs the inherited method.
        ''' objInfo must not be Nothing, because the With block reads its properties.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CPageList) As Boolean
            With objInfo
                ' Page is compared only when ArraySize matched, since the first mismatch returns
                ' at once.
                If Me.ArraySize.Equals(.ArraySize) = False Then Return False
                If Me.Page.Equals(.Page) = False Then Return False
            End With
            Return True
        End Function

    End Class

    ''' <summary>
    ''' PHV2仕様：押下データ（編集系）
    ''' </summary>
    Public Class COverlay
        Private myEnable As DefParameter.CDefineItem
        Private myOverlayID As DefParameter.CDefineItem
        Private myOnly1stPage As DefParameter.CDefineItem
        Private myColor As DefParameter.CDefineItem

        Public Property Enable() As DefParameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myEnable = value
            End Set
        End Property

        Public Property OverlayID() As DefParameter.CDefineItem
            Get
                Return Me.myOverlayID
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myOverlayID = value
            End Set
        End Property

        Public Property Only1stPage() As DefParameter.CDefineItem
            Get
                Return Me.myOnly1stPage
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myOnly1stPage = value
            End Set
        End Property

        Public Property Color() As DefParameter.CDefineItem
            Get
                Return Me.myColor
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myColor = value
            End Set
        End Property

        Public Sub New()
            Me.myEnable = New DefParameter.CDefineItem
            Me.myOverlayID = New DefParameter.CDefineItem
            Me.myOnly1stPage = New DefParameter.CDefineItem
            Me.myColor = New DefParameter.CDefineItem
        End Sub

        ''' <summary>
        ''' Each of the four items goes through its own Copy, as in CPageList.Copy.
        ''' </summary>
        Public Function Copy() As COverlay
            Dim objCopy As COverlay = New COverlay
            With objCopy
                .Enable = Me.Enable.Copy()
                .OverlayID = Me.OverlayID.Copy()
                .Only1stPage = Me.Only1stPage.Copy()
                .Color = Me.Color.Copy()
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Follows the same rules as CPageList.Equals: objInfo must not be Nothing, and the items
        ''' are checked as Enable, OverlayID, Only1stPage, Color, with False returned at the first
        ''' mismatch.
        ''' </summary>
        Public Overloads Function Equals(objInfo As COverlay) As Boolean
            With objInfo
                If Me.Enable.Equals(.Enable) = False Then Return False
                If Me.OverlayID.Equals(.OverlayID) = False Then Return False
                If Me.Only1stPage.Equals(.Only1stPage) = False Then Return False
                If Me.Color.Equals(.Color) = False Then Return False
            End With
            Return True
        End Function

    End Class

End Namespace
