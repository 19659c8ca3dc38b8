' Bundles the text printing groups: stamp, page numbering, date stamp, page stamp, watermark, tint
' block watermark, overlay and header/footer stamp. Every member is itself a group with its own
' Copy and Equals. Copy therefore builds a new object tree by calling Copy on each of the eight
' members, and Equals hands each comparison to the member's Equals in order. A comparison's result
' depends on the nested groups down to their items; CStamp checks nine members and
' CTintBlockWatermark fifteen.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CTextPrintInfo
#Region "Member Area"
        ''' <summary>
        ''' All eight groups are created with the instance, so a new CTextPrintInfo can be compared
        ''' or copied right away without setting any property.
        ''' </summary>
        Private myStamp As New CStamp
        Private myNumbering As New CNumbering
        Private myDateStamp As New CDateStamp
        Private myPageStamp As New CPageStamp
        Private myWatermark As New CWatermark
        Private myTintBlockWatermark As New CTintBlockWatermark
        Private myOverlay As New COverlay
        Private myHeaderFooterStamp As New CHeaderFooterStamp
#End Region

#Region "property"

        ''' <summary>
        ''' スタンプ
        ''' </summary>
        Public Property Stamp() As CStamp
            Get
                ' Returns the stored group itself, so editing its members edits this object.
                Return Me.myStamp
            End Get
            Set(ByVal value As CStamp)
                ' The setter keeps the reference passed in. To store an independent group, pass
                ' the result of its Copy.
                Me.myStamp = value
            End Set
        End Property

        ''' <summary>
        ''' ページ番号
        ''' </summary>
        Public Property Numbering() As CNumbering
            Get
                Return Me.myNumbering
            End Get
            Set(ByVal value As CNumbering)
                Me.myNumbering = value
            End Set
        End Property

        ''' <summary>
        ''' 日付スタンプ
        ''' </summary>
        Public Property DateStamp() As CDateStamp
            Get
                Return Me.myDateStamp
            End Get
            Set(ByVal value As CDateStamp)
                Me.myDateStamp = value
            End Set
        End Property

        ''' <summary>
        ''' ページスタンプ
        ''' </summary>
        Public Property PageStamp() As CPageStamp
            Get
                Return Me.myPageStamp
            End Get
            Set(ByVal value As CPageStamp)
                Me.myPageStamp = value
            End Set
        End Property

        ''' <summary>
        ''' すかし合成
        ''' </summary>
        Public Property Watermark() As CWatermark
            Get
                Return Me.myWatermark
            End Get
            Set(ByVal value As CWatermark)
                Me.myWatermark = value
            End Set
        End Property

        ''' <summary>
        ''' 地紋すかし合成
        ''' </summary>
        Public Property TintBlockWatermark() As CTintBlockWatermark
            Get
                Return Me.myTintBlockWatermark
            End Get
            Set(ByVal value As CTintBlockWatermark)
                Me.myTintBlockWatermark = value
            End Set
        End Property

        ''' <summary>
        ''' オーバーレイ
        ''' </summary>
        Public Property Overlay() As COverlay
            Get
                Return Me.myOverlay
            End Get
            Set(ByVal value As COverlay)
                Me.myOverlay = value
            End Set
        End Property

        ''' <summary>
        ''' ヘッダフッダスタンプ
        ''' </summary>
        Public Property HeaderFooterStamp() As CHeaderFooterStamp
            Get
                Return Me.myHeaderFooterStamp
            End Get
            Set(ByVal value As CHeaderFooterStamp)
                Me.myHeaderFooterStamp = value
            End Set
        End Property

#End Region

#Region "function area"

        ''' <summary>
        ''' クラスのコピーを行う
        ''' </summary>
        Public Function Copy() As CTextPrintInfo
            ' Each member is copied through its own Copy, so the depth of duplication is whatever
            ' those methods do. CStamp, for example, copies only PositionAdjust and reuses its
            ' other items.
            Dim ret As New CTextPrintInfo()
            With ret
                .Stamp = Me.Stamp.Copy()
                .Numbering = Me.Numbering.Copy()
                .DateStamp = Me.DateStamp.Copy()
                .PageStamp = Me.PageStamp.Copy()
                .Watermark = Me.Watermark.Copy()
                .TintBlockWatermark = Me.TintBlockWatermark.Copy()
                .Overlay = Me.Overlay.Copy()
                .HeaderFooterStamp = Me.HeaderFooterStamp.Copy()
            End With
            Return ret
        End Function

        ''' <summary>
        ''' クラスの同一比較を行う
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CTextPrintInfo) As Boolean
            ' Checks the groups in field order and returns False at the first that differs. A
            ' Nothing argument raises NullReferenceException.
            With objInfo
                If Not Me.Stamp.Equals(.Stamp) Then
                    Return False
                End If
                If Not Me.Numbering.Equals(.Numbering) Then
                    Return False
                End If
                If Not Me.DateStamp.Equals(.DateStamp) Then
                    Return False
                End If
                If Not Me.PageStamp.Equals(.PageStamp) Then
                    Return False
                End If
                If Not Me.Watermark.Equals(.Watermark) Then
                    Return False
                End If
                If Not Me.TintBlockWatermark.Equals(.TintBlockWatermark) Then
                    Return False
                End If
                If Not Me.Overlay.Equals(.Overlay) Then
                    Return False
                End If
                If Not Me.HeaderFooterStamp.Equals(.HeaderFooterStamp) Then
                    Return False
                End If
            End With
            Return True
        End Function
#End Region

    End Class
End Namespace
