' Describes a tint block watermark with several kinds of members. There are an enable flag and a
' hide-printing option, and seven nested text sources: fixed string, user string, date and time,
' serial number, distribution number, job number and contents ID. Four appearance items (color,
' density, angle, style) follow, plus nested tint block and watermark settings. Copy treats the
' two kinds of members differently. The six CDefineItem members are handed over as they are, while
' the nine nested groups are each duplicated through their own Copy. Equals walks all fifteen
' members in declaration order and returns False at the first mismatch. CTextPrintInfo holds one
' instance and copies and compares it through these methods.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CTintBlockWatermark
#Region "Member Area"
        ''' <summary>
        ''' All fifteen fields are created with the instance, so no property returns Nothing until a
        ''' setter stores Nothing.
        ''' </summary>
        Private myEnable As New CDefineItem
        Private myHidePrinting As New CDefineItem
        ''' <summary>
        ''' From here through ContentsID the members are nested groups, and Copy calls Copy on each
        ''' of them.
        ''' </summary>
        Private myFixationString As New CFixationString
        Private myUserString As New CUserString
        Private myDateTime As New CDateTime
        Private mySerialNumber As New CSerialNumber
        Private myDistributionNumber As New CDistributionNumber
        Private myJobNumber As New CJobNumber
        Private myContentsID As New CContentsID
        ''' <summary>
        ''' Color, Density, Angle and Style, like Enable and HidePrinting, are plain items that Copy
        ''' reuses rather than duplicates.
        ''' </summary>
        Private myColor As New CDefineItem
        Private myDensity As New CDefineItem
        Private myAngle As New CDefineItem
        Private myStyle As New CDefineItem
        ''' <summary>
        ''' TintBlock and Watermark are further nested groups. TintBlock carries effect, priority,
        ''' pattern and contrast.
        ''' </summary>
        Private myTintBlock As New CTintBlock
        Private myWatermark As New CWatermark
#End Region

#Region "property"

        ''' <summary>
        ''' 有効
        ''' </summary>
        Public Property Enable() As CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal value As CDefineItem)
                Me.myEnable = value
            End Set
        End Property

        ''' <summary>
        ''' 印刷を非表示にする
        ''' </summary>
        Public Property HidePrinting() As CDefineItem
            Get
                Return Me.myHidePrinting
            End Get
            Set(ByVal value As CDefineItem)
                Me.myHidePrinting = value
            End Set
        End Property

        ''' <summary>
        ''' 固定文字
        ''' </summary>
        Public Property FixationString() As CFixationString
            Get
                ' Returns the stored group itself, so changes made through it reach this
                ' watermark.
                Return Me.myFixationString
            End Get
            Set(ByVal value As CFixationString)
                ' Stores the reference given. Pass a Copy to avoid sharing the group with another
                ' owner.
                Me.myFixationString = value
            End Set
        End Property

        ''' <summary>
        ''' ユーザー文字
        ''' </summary>
        Public Property UserString() As CUserString
            Get
                Return Me.myUserString
            End Get
            Set(ByVal value As CUserString)
                Me.myUserString = value
            End Set
        End Property

        ''' <summary>
        ''' 日付時刻
        ''' </summary>
        Public Property DateTime() As CDateTime
            Get
                Return Me.myDateTime
            End Get
            Set(ByVal value As CDateTime)
                Me.myDateTime = value
            End Set
        End Property

        ''' <summary>
        ''' 通し番号
        ''' </summary>
        Public Property SerialNumber() As CSerialNumber
            Get
                Return Me.mySerialNumber
            End Get
            Set(ByVal value As CSerialNumber)
                Me.mySerialNumber = value
            End Set
        End Property

        ''' <summary>
        ''' 頒布先
        ''' </summary>
        Public Property DistributionNumber() As CDistributionNumber
            Get
                Return Me.myDistributionNumber
            End Get
            Set(ByVal value As CDistributionNumber)
                Me.myDistributionNumber = value
            End Set
        End Property

        ''' <summary>
        ''' ジョブ番号
        ''' </summary>
        Public Property JobNumber() As CJobNumber
            Get
                Return Me.myJobNumber
            End Get
            Set(ByVal value As CJobNumber)
                Me.myJobNumber = value
            End Set
        End Property

        ''' <summary>
        ''' コンテンツID
        ''' </summary>
        Public Property ContentsID() As CContentsID
            Get
                Return Me.myContentsID
            End Get
            Set(ByVal value As CContentsID)
                Me.myContentsID = value
            End Set
        End Property

        ''' <summary>
        ''' 色
        ''' </summary>
        Public Property Color() As CDefineItem
            Get
                Return Me.myColor
            End Get
            Set(ByVal value As CDefineItem)
                Me.myColor = value
            End Set
        End Property

        ''' <summary>
        ''' 濃度
        ''' </summary>
        Public Property Density() As CDefineItem
            Get
                Return Me.myDensity
            End Get
            Set(ByVal value As CDefineItem)
                Me.myDensity = value
            End Set
        End Property

        ''' <summary>
        ''' 角度
        ''' </summary>
        Public Property Angle() As CDefineItem
            Get
                Return Me.myAngle
            End Get
            Set(ByVal value As CDefineItem)
                Me.myAngle = value
            End Set
        End Property

        ''' <summary>
        ''' 体裁
        ''' </summary>
        Public Property Style() As CDefineItem
            Get
                Return Me.myStyle
            End Get
            Set(ByVal value As CDefineItem)
                Me.myStyle = value
            End Set
        End Property

        ''' <summary>
        ''' 地紋すかし設定
        ''' </summary>
        Public Property TintBlock() As CTintBlock
            Get
                Return Me.myTintBlock
            End Get
            Set(ByVal value As CTintBlock)
                Me.myTintBlock = value
            End Set
        End Property

        ''' <summary>
        ''' すかし合成設定
        ''' </summary>
        Public Property Watermark() As CWatermark
            Get
                Return Me.myWatermark
            End Get
            Set(ByVal value As CWatermark)
                Me.myWatermark = value
            End Set
        End Property

#End Region

#Region "function area"

        ''' <summary>
        ''' クラスのコピーを行う
        ''' </summary>
        Public Function Copy() As CTintBlockWatermark
            ' Adding a member means adding a line here and a check in Equals. A member left out of
            ' this list keeps the new instance's default item instead of this one's value.
            Dim ret As New CTintBlockWatermark()
            With ret
                .Enable = Me.Enable
                .HidePrinting = Me.HidePrinting
                ' Copy is called without parentheses here. Visual Basic allows this for a method
                ' with no arguments, so each line still invokes the nested Copy.
                .FixationString = Me.FixationString.Copy
                .UserString = Me.UserString.Copy
                .DateTime = Me.DateTime.Copy
                .SerialNumber = Me.SerialNumber.Copy
                .DistributionNumber = Me.DistributionNumber.Copy
                .JobNumber = Me.JobNumber.Copy
                .ContentsID = Me.ContentsID.Copy
                ' These four items and the two at the top are assigned directly, so the copy
                ' refers to the same CDefineItem values as this instance.
                .Color = Me.Color
                .Density = Me.Density
                .Angle = Me.Angle
                .Style = Me.Style
                ' TintBlock goes through CTintBlock.Copy, which reuses its four items, so the copy
                ' gets a new CTintBlock that holds the original items.
                .TintBlock = Me.TintBlock.Copy
                .Watermark = Me.Watermark.Copy
            End With
            Return ret
        End Function

        ''' <summary>
        ''' クラスの同一比較を行う
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CTintBlockWatermark) As Boolean
            ' For example, two watermarks that differ only in Angle pass the first eleven checks
            ' and return False at the twelfth, without reading Style, TintBlock or Watermark. A
            ' Nothing argument raises NullReferenceException.
            With objInfo
                If Not Me.Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not Me.HidePrinting.Equals(.HidePrinting) Then
                    Return False
                End If
                If Not Me.FixationString.Equals(.FixationString) Then
                    Return False
                End If
                If Not Me.UserString.Equals(.UserString) Then
                    Return False
                End If
                If Not Me.DateTime.Equals(.DateTime) Then
                    Return False
                End If
                If Not Me.SerialNumber.Equals(.SerialNumber) Then
                    Return False
                End If
                If Not Me.DistributionNumber.Equals(.DistributionNumber) Then
                    Return False
                End If
                If Not Me.JobNumber.Equals(.JobNumber) Then
                    Return False
                End If
                If Not Me.ContentsID.Equals(.ContentsID) Then
                    Return False
                End If
                If Not Me.Color.Equals(.Color) Then
                    Return False
                End If
                If Not Me.Density.Equals(.Density) Then
                    Return False
                End If
                If Not Me.Angle.Equals(.Angle) Then
                    Return False
                End If
                If Not Me.Style.Equals(.Style) Then
                    Return False
                End If
                ' Nested comparisons are delegated, so the result here depends on
                ' CTintBlock.Equals comparing its four items in turn.
                If Not Me.TintBlock.Equals(.TintBlock) Then
                    Return False
                End If
                If Not Me.Watermark.Equals(.Watermark) Then
                    Return False
                End If
            End With
            Return True
        End Function
#End Region

    End Class
End Namespace
