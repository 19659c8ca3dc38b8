' Groups parameter items into small classes, each keeping DefParameter.CDefineItem values, or
' nested groups, behind read-write properties. Every class follows one pattern. The constructor
' gives each field a fresh instance. Copy builds a new object through that constructor and then
' assigns every property from this one. A typed Equals overload compares the properties in
' declaration order, returning False at the first mismatch. CPageEditInfo nests COhpInterleaving
' and three other group types and hands Copy and Equals down to each of them, while COriginalSize
' does the same for its CDimension2 member only.
Imports DefParameter = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' PHV2仕様：押下データ（編集系）
    ''' </summary>
    Public Class CPageEditInfo
        ''' <summary>
        ''' Holds nested groups rather than single items. The constructor fills all four, and Copy
        ''' and Equals call members on each, so none of them may be set to Nothing.
        ''' </summary>
        Private myOhpInterleaving As COhpInterleaving
        Private myInterSheet As CInterSheet
        Private myChapter As CChapter
        Private myInsertImage As CInsertImage

        Public Property OhpInterleaving() As COhpInterleaving
            Get
                Return Me.myOhpInterleaving
            End Get
            Set(value As COhpInterleaving)
                Me.myOhpInterleaving = value
            End Set
        End Property

        Public Property InterSheet() As CInterSheet
            Get
                Return Me.myInterSheet
            End Get
            Set(value As CInterSheet)
                Me.myInterSheet = value
            End Set
        End Property

        Public Property Chapter() As CChapter
            Get
                Return Me.myChapter
            End Get
            Set(value As CChapter)
                Me.myChapter = value
            End Set
        End Property

        Public Property InsertImage() As CInsertImage
            Get
                Return Me.myInsertImage
            End Get
            Set(value As CInsertImage)
                Me.myInsertImage = value
            End Set
        End Property

        ''' <summary>
        ''' Each nested group is built through its own constructor. For COhpInterleaving, that
        ''' constructor in turn creates all three of its items, so that part of a new instance has
        ''' no Nothing fields at either level.
        ''' </summary>
        Public Sub New()
            Me.myOhpInterleaving = New COhpInterleaving
            Me.myInterSheet = New CInterSheet
            Me.myChapter = New CChapter
            Me.myInsertImage = New CInsertImage
        End Sub

        ''' <summary>
        ''' Delegates to the Copy of each nested group, so how far the result is separated from this
        ''' object is decided by each group's own Copy. COhpInterleaving.Copy, for one, builds a new
        ''' group object but assigns its items straight from the source's getters.
        ''' </summary>
        Public Function Copy() As CPageEditInfo
            Dim objCopy As CPageEditInfo = New CPageEditInfo
            With objCopy
                .OhpInterleaving = Me.OhpInterleaving.Copy()
                .InterSheet = Me.InterSheet.Copy()
                .Chapter = Me.Chapter.Copy()
                .InsertImage = Me.InsertImage.Copy()
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Declared with Overloads, so it sits beside Object.Equals(Object) rather than replacing
        ''' it, and a call with an argument typed as Object still runs the inherited method. objInfo
        ''' must not be Nothing, since the With block reads its properties.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CPageEditInfo) As Boolean
            With objInfo
                ' Each nested group's typed Equals decides the result for that group. The first
                ' group that differs ends the comparison, so later groups are not examined.
                If Me.OhpInterleaving.Equals(.OhpInterleaving) = False Then Return False
                If Me.InterSheet.Equals(.InterSheet) = False Then Return False
                If Me.Chapter.Equals(.Chapter) = False Then Return False
                If Me.InsertImage.Equals(.InsertImage) = False Then Return False
            End With
            Return True
        End Function
    End Class

    ''' <summary>
    ''' PHV2仕様：押下データ（編集系）
    ''' </summary>
    Public Class COutputTrayInfo
        ''' <summary>
        ''' Backs the AutoInfo property.
        ''' </summary>
        Private myAuto As DefParameter.CDefineItem
        Private myOutputTrayID As DefParameter.CDefineItem

        Public Property AutoInfo() As DefParameter.CDefineItem
            Get
                Return Me.myAuto
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myAuto = value
            End Set
        End Property

        Public Property OutputTrayID() As DefParameter.CDefineItem
            Get
                Return Me.myOutputTrayID
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myOutputTrayID = value
            End Set
        End Property

        Public Sub New()
            Me.myAuto = New DefParameter.CDefineItem
            Me.myOutputTrayID = New DefParameter.CDefineItem
        End Sub

        ''' <summary>
        ''' The new object's constructor creates two items, which are then replaced by this object's
        ''' AutoInfo and OutputTrayID as returned by the getters. No Copy is called on them here.
        ''' </summary>
        Public Function Copy() As COutputTrayInfo
            Dim objCopy As COutputTrayInfo = New COutputTrayInfo
            With objCopy
                .AutoInfo = Me.AutoInfo
                .OutputTrayID = Me.OutputTrayID
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' OutputTrayID is compared only if AutoInfo matched. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(objInfo As COutputTrayInfo) As Boolean
            With objInfo
                If Me.AutoInfo.Equals(.AutoInfo) = False Then Return False
                If Me.OutputTrayID.Equals(.OutputTrayID) = False Then Return False
            End With
            Return True
        End Function
    End Class

    ''' <summary>
    ''' PHV2仕様：押下データ（編集系）
    ''' </summary>
    Public Class CNumbering
        ''' <summary>
        ''' Six items, all created by the constructor. Equals calls a member on each of them, so
        ''' none may be Nothing when it runs.
        ''' </summary>
        Private myEnable As DefParameter.CDefineItem
        Private myOnly1stPage As DefParameter.CDefineItem
        Private myStartDocument As DefParameter.CDefineItem
        Private myType As DefParameter.CDefineItem
        Private myDensity As DefParameter.CDefineItem
        Private myColor As DefParameter.CDefineItem

        Public Property Enable() As DefParameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myEnable = value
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

        Public Property StartDocument() As DefParameter.CDefineItem
            Get
                Return Me.myStartDocument
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myStartDocument = value
            End Set
        End Property

        Public Property Type() As DefParameter.CDefineItem
            Get
                Return Me.myType
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myType = value
            End Set
        End Property

        Public Property Density() As DefParameter.CDefineItem
            Get
                Return Me.myDensity
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myDensity = value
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
            Me.myOnly1stPage = New DefParameter.CDefineItem
            Me.myStartDocument = New DefParameter.CDefineItem
            Me.myType = New DefParameter.CDefineItem
            Me.myDensity = New DefParameter.CDefineItem
            Me.myColor = New DefParameter.CDefineItem
        End Sub

        ''' <summary>
        ''' Assigns all six items from this object's getters into the freshly constructed copy,
        ''' replacing the items its constructor created.
        ''' </summary>
        Public Function Copy() As CNumbering
            Dim objCopy As CNumbering = New CNumbering
            With objCopy
                .Enable = Me.Enable
                .Only1stPage = Me.Only1stPage
                .StartDocument = Me.StartDocument
                .Type = Me.Type
                .Density = Me.Density
                .Color = Me.Color
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Checks the six items in declaration order, Enable through Color, and returns False at
        ''' the first that differs. With all six equal it returns True. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CNumbering) As Boolean
            With objInfo
                If Me.Enable.Equals(.Enable) = False Then Return False
                If Me.Only1stPage.Equals(.Only1stPage) = False Then Return False
                If Me.StartDocument.Equals(.StartDocument) = False Then Return False
                If Me.Type.Equals(.Type) = False Then Return False
                If Me.Density.Equals(.Density) = False Then Return False
                If Me.Color.Equals(.Color) = False Then Return False
            End With
            Return True
        End Function
    End Class

    ''' <summary>
    ''' PHV2仕様：押下データ（編集系）
    ''' </summary>
    Public Class COriginalSize
        ''' <summary>
        ''' Three plain items plus a nested CDimension2 group, which Copy and Equals handle through
        ''' that group's own methods.
        ''' </summary>
        Private myAutoInfo As DefParameter.CDefineItem
        Private mySizeCode As DefParameter.CDefineItem
        Private myDimension2 As CDimension2
        Private myFeedDirection As DefParameter.CDefineItem

        Public Property AutoInfo() As DefParameter.CDefineItem
            Get
                Return Me.myAutoInfo
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myAutoInfo = value
            End Set
        End Property

        Public Property SizeCode() As DefParameter.CDefineItem
            Get
                Return Me.mySizeCode
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.mySizeCode = value
            End Set
        End Property

        Public Property Dimension2() As CDimension2
            Get
                Return Me.myDimension2
            End Get
            Set(value As CDimension2)
                Me.myDimension2 = value
            End Set
        End Property

        Public Property FeedDirection() As DefParameter.CDefineItem
            Get
                Return Me.myFeedDirection
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myFeedDirection = value
            End Set
        End Property

        Public Sub New()
            Me.myAutoInfo = New DefParameter.CDefineItem
            Me.mySizeCode = New DefParameter.CDefineItem
            ' Creates the nested group so Dimension2 is not Nothing after construction, because
            ' Copy and Equals call members on it.
            Me.myDimension2 = New CDimension2
            Me.myFeedDirection = New DefParameter.CDefineItem
        End Sub

        ''' <summary>
        ''' Of the four members, only Dimension2 is passed through its own Copy. AutoInfo, SizeCode
        ''' and FeedDirection are assigned as returned by this object's getters.
        ''' </summary>
        Public Function Copy() As COriginalSize
            Dim objCopy As COriginalSize = New COriginalSize
            With objCopy
                .AutoInfo = Me.AutoInfo
                .SizeCode = Me.SizeCode
                .Dimension2 = Me.Dimension2.Copy()
                .FeedDirection = Me.FeedDirection
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Checks run in the order AutoInfo, SizeCode, Dimension2, FeedDirection. The nested group
        ''' is compared by CDimension2's own typed Equals, and the first mismatch returns False.
        ''' objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(objInfo As COriginalSize) As Boolean
            With objInfo
                If Me.AutoInfo.Equals(.AutoInfo) = False Then Return False
                If Me.SizeCode.Equals(.SizeCode) = False Then Return False
                If Me.Dimension2.Equals(.Dimension2) = False Then Return False
                If Me.FeedDirection.Equals(.FeedDirection) = False Then Return False
            End With
            Return True
        End Function
    End Class

    ''' <summary>
    ''' PHV2仕様：押下データ（編集系）
    ''' </summary>
    Public Class COriginalOrientation
        ''' <summary>
        ''' The only item in this group. The constructor creates it so Equals can call it directly.
        ''' </summary>
        Private myDirection As DefParameter.CDefineItem

        Public Property Direction() As DefParameter.CDefineItem
            Get
                Return Me.myDirection
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myDirection = value
            End Set
        End Property

        Public Sub New()
            Me.myDirection = New DefParameter.CDefineItem
        End Sub

        ''' <summary>
        ''' The copy receives this object's Direction as returned by the getter, replacing the item
        ''' the constructor made.
        ''' </summary>
        Public Function Copy() As COriginalOrientation
            Dim objCopy As COriginalOrientation = New COriginalOrientation
            With objCopy
                .Direction = Me.Direction
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' With a single item, the result is exactly Direction's Equals result against
        ''' objInfo.Direction. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(objInfo As COriginalOrientation) As Boolean
            With objInfo
                If Me.Direction.Equals(.Direction) = False Then Return False
            End With
            Return True
        End Function
    End Class

    ''' <summary>
    ''' PHV2仕様：押下データ（編集系）
    ''' </summary>
    Public Class COriginalErase
        ''' <summary>
        ''' Six items created by the constructor. Equals calls a member on each, so none may be set
        ''' to Nothing before comparing.
        ''' </summary>
        Private myFrameErase As DefParameter.CDefineItem
        Private myCenter As DefParameter.CDefineItem
        Private myTop As DefParameter.CDefineItem
        Private myBottom As DefParameter.CDefineItem
        Private myLeft As DefParameter.CDefineItem
        Private myRight As DefParameter.CDefineItem

        Public Property FrameErase() As DefParameter.CDefineItem
            Get
                Return Me.myFrameErase
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myFrameErase = value
            End Set
        End Property

        Public Property Center() As DefParameter.CDefineItem
            Get
                Return Me.myCenter
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myCenter = value
            End Set
        End Property

        Public Property Top() As DefParameter.CDefineItem
            Get
                Return Me.myTop
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myTop = value
            End Set
        End Property

        Public Property Bottom() As DefParameter.CDefineItem
            Get
                Return Me.myBottom
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myBottom = value
            End Set
        End Property

        Public Property Left() As DefParameter.CDefineItem
            Get
                Return Me.myLeft
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myLeft = value
            End Set
        End Property

        Public Property Right() As DefParameter.CDefineItem
            Get
                Return Me.myRight
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myRight = value
            End Set
        End Property

        Public Sub New()
            Me.myFrameErase = New DefParameter.CDefineItem
            Me.myCenter = New DefParameter.CDefineItem
            Me.myTop = New DefParameter.CDefineItem
            Me.myBottom = New DefParameter.CDefineItem
            Me.myLeft = New DefParameter.CDefineItem
            Me.myRight = New DefParameter.CDefineItem
        End Sub

        ''' <summary>
        ''' All six items are assigned from this object's getters after the constructor has made its
        ''' own items, which these assignments replace.
        ''' </summary>
        Public Function Copy() As COriginalErase
            Dim objCopy As COriginalErase = New COriginalErase
            With objCopy
                .FrameErase = Me.FrameErase
                .Center = Me.Center
                .Top = Me.Top
                .Bottom = Me.Bottom
                .Left = Me.Left
                .Right = Me.Right
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Stops at the first differing item in the order FrameErase, Center, Top, Bottom, Left,
        ''' Right. For example, when only Right differs, the five earlier checks pass and the sixth
        ''' returns False. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(objInfo As COriginalErase) As Boolean
            With objInfo
                If Me.FrameErase.Equals(.FrameErase) = False Then Return False
                If Me.Center.Equals(.Center) = False Then Return False
                If Me.Top.Equals(.Top) = False Then Return False
                If Me.Bottom.Equals(.Bottom) = False Then Return False
                If Me.Left.Equals(.Left) = False Then Return False
                If Me.Right.Equals(.Right) = False Then Return False
            End With
            Return True
        End Function
    End Class

    ''' <summary>
    ''' PHV2仕様：押下データ（編集系）
    ''' </summary>
    Public Class COriginalImage
        ''' <summary>
        ''' Single item backing the Type property. It is created by the constructor so Equals can
        ''' call it directly.
        ''' </summary>
        Private myType As DefParameter.CDefineItem

        Public Property Type() As DefParameter.CDefineItem
            Get
                Return Me.myType
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myType = value
            End Set
        End Property

        Public Sub New()
            Me.myType = New DefParameter.CDefineItem
        End Sub

        ''' <summary>
        ''' Assigns this object's Type item to the new object as returned by the getter.
        ''' </summary>
        Public Function Copy() As COriginalImage
            Dim objCopy As COriginalImage = New COriginalImage
            With objCopy
                .Type = Me.Type
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' The result is the Type item's own Equals result. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(objInfo As COriginalImage) As Boolean
            With objInfo
                If Me.Type.Equals(.Type) = False Then Return False
            End With
            Return True
        End Function
    End Class

    ''' <summary>
    ''' PHV2仕様：押下データ（編集系）
    ''' </summary>
    Public Class CNup
        Private myMode As DefParameter.CDefineItem
        Private myNupModeOrder As DefParameter.CDefineItem

        Public Property Mode() As DefParameter.CDefineItem
            Get
                Return Me.myMode
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myMode = value
            End Set
        End Property

        Public Property NupModeOrder() As DefParameter.CDefineItem
            Get
                Return Me.myNupModeOrder
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myNupModeOrder = value
            End Set
        End Property

        Public Sub New()
            Me.myMode = New DefParameter.CDefineItem
            Me.myNupModeOrder = New DefParameter.CDefineItem
        End Sub

        ''' <summary>
        ''' Both items are assigned from this object's getters into the newly constructed copy.
        ''' </summary>
        Public Function Copy() As CNup
            Dim objCopy As CNup = New CNup
            With objCopy
                .Mode = Me.Mode
                .NupModeOrder = Me.NupModeOrder
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Mode is checked first, and NupModeOrder is examined only when Mode matched. objInfo must
        ''' not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CNup) As Boolean
            With objInfo
                If Me.Mode.Equals(.Mode) = False Then Return False
                If Me.NupModeOrder.Equals(.NupModeOrder) = False Then Return False
            End With
            Return True
        End Function
    End Class

    ''' <summary>
    ''' PHV2仕様：押下データ（編集系）
    ''' </summary>
    Public Class COhpInterleaving
        ''' <summary>
        ''' CPageEditInfo keeps one instance of this group in its OhpInterleaving property and
        ''' reaches this Copy and Equals through it.
        ''' </summary>
        Private myEnable As DefParameter.CDefineItem
        Private myOhpInterleavingImage As DefParameter.CDefineItem
        Private myPaperSource As DefParameter.CDefineItem

        Public Property Enable() As DefParameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myEnable = value
            End Set
        End Property

        Public Property OhpInterleavingImage() As DefParameter.CDefineItem
            Get
                Return Me.myOhpInterleavingImage
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myOhpInterleavingImage = value
            End Set
        End Property

        Public Property PaperSource() As DefParameter.CDefineItem
            Get
                Return Me.myPaperSource
            End Get
            Set(value As DefParameter.CDefineItem)
                Me.myPaperSource = value
            End Set
        End Property

        ''' <summary>
        ''' Fills all three items, so a new group has no Nothing fields. This includes the group
        ''' that CPageEditInfo's constructor creates.
        ''' </summary>
        Public Sub New()
            Me.myEnable = New DefParameter.CDefineItem
            Me.myOhpInterleavingImage = New DefParameter.CDefineItem
            Me.myPaperSource = New DefParameter.CDefineItem
        End Sub

        ''' <summary>
        ''' Builds a new group object, then assigns Enable, OhpInterleavingImage and PaperSource
        ''' from this object's getters. CPageEditInfo.Copy calls this for its OhpInterleaving
        ''' member.
        ''' </summary>
        Public Function Copy() As COhpInterleaving
            Dim objCopy As COhpInterleaving = New COhpInterleaving
            With objCopy
                .Enable = Me.Enable
                .OhpInterleavingImage = Me.OhpInterleavingImage
                .PaperSource = Me.PaperSource
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Compares Enable, OhpInterleavingImage, PaperSource in that order, returning False at the
        ''' first mismatch. CPageEditInfo.Equals uses this result as its first check, so a False
        ''' here ends that comparison too. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(objInfo As COhpInterleaving) As Boolean
            With objInfo
                If Me.Enable.Equals(.Enable) = False Then Return False
                If Me.OhpInterleavingImage.Equals(.OhpInterleavingImage) = False Then Return False
                If Me.PaperSource.Equals(.PaperSource) = False Then Return False
            End With
            ' Reached only when all three items compared equal.
            Return True
        End Function
    End Class

End Namespace
