Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.UserComponent
''' <summary>
''' 入力テキストコンポーネント
''' A text box with a supplement label docked right. InitControl takes the length limit and the
''' necessary mark from the define item, and the ControlType decides which characters a key
''' may enter; text set from code is taken as it is.
''' </summary>
Public Class PsaInputText

    ''' <summary>入力種別</summary>
    Public Enum ControlType
        ''' <summary>
        ''' Members that no case in IsAllowedChar names accept any key. Only Password, PASSWORD_BOX,
        ''' MultiLine, MultiTextBox and Upper_Alphabet_Number_Hyphen change the box in InitControl,
        ''' so members such as Label or ComboBox behave like Normal.
        ''' </summary>
        Normal
        ' 数字のみ
        Numeric
        NUMERICPOSITIVE
        OnlyNumeric
        CtlNumber
        EasyClearNumber
        TextNumber
        TextNumber10
        TextNumberWidth
        TextNumberTime
        PortNumber
        PORT_2
        LIMITED_LIBS_PORT_NO
        PollingTime
        ReadWriteNumber
        ReadNumber
        ' 数字とピリオド(IPv4 アドレス)
        NumericAndPeriod
        NumericIP
        IP
        IPv4
        IPv4Address
        IPAddress
        ' 16進数
        CtlHexaNumber
        ' IPv6 アドレス(16進数、: と .)
        IPV6
        ' 電話番号(数字と - * #)
        Phone
        AdminFacsimile
        ReadWriteTel
        ' 半角英数記号
        Alphanumeric
        AlphaNumericSymbols
        BothNumeric_Alphabet
        AsciiInput
        CharInput
        HalfWidth
        HALF_SIZE
        TrimHalfWidthAlphabet
        EasyClearAlphaString
        HOST_1
        ' 英大文字、数字とハイフン(入力は大文字になる)
        Upper_Alphabet_Number_Hyphen
        ' パスワード(* で表示)
        Password
        PASSWORD_BOX
        ' 複数行
        MultiLine
        MultiTextBox
        ' 制限なし
        TextBox
        TEXT_BOX
        Text
        [String]
        ctlText
        TextWord
        Input
        InputText
        SingleLine
        TypeGeneral
        FullWidth
        NamePath
        Traffic
        Label
        ComboBox
        BorderControl
        GroupTextBox
        GroupTextBoxLast
        Necessary
        Custom
        All
        Read
    End Enum

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#Region "Member"
    ''' <summary>
    ''' This stays Normal until InitControl runs, so a control that is never initialised lets every
    ''' key through.
    ''' </summary>
    Private myControlType As ControlType = ControlType.Normal
#End Region

#Region "Public Property"
    ''' <summary>入力文字列</summary>
    <System.ComponentModel.Browsable(True)> _
    Public Overrides Property Text() As String
        Get
            ' Overriding Text makes the owner's Text read and write the inner box rather than the
            ' user control's own caption.
            Return Me.txtData.Text
        End Get
        Set(ByVal Value As String)
            ' Text set here is not checked against the ControlType. It raises txtData.TextChanged,
            ' which txtData_TextChanged passes on as this control's TextChanged.
            Me.txtData.Text = Value
        End Set
    End Property

    Public Property MaxLength() As Integer
        Get
            Return Me.txtData.MaxLength
        End Get
        Set(ByVal Value As Integer)
            ' The text box limits only what the user enters; text set through Text is not cut to
            ' this length.
            Me.txtData.MaxLength = Value
        End Set
    End Property

    Public Property PasswordChar() As Char
        Get
            Return Me.txtData.PasswordChar
        End Get
        Set(ByVal Value As Char)
            Me.txtData.PasswordChar = Value
        End Set
    End Property

    Public Property TextReadOnly() As Boolean
        Get
            Return Me.txtData.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            Me.txtData.ReadOnly = Value
        End Set
    End Property

    Public Property SupplementText() As String
        Get
            Return Me.lblSupplement.Text
        End Get
        Set(ByVal Value As String)
            Me.lblSupplement.Text = Value
        End Set
    End Property

    Public Property TextAlign() As HorizontalAlignment
        Get
            Return Me.txtData.TextAlign
        End Get
        Set(ByVal Value As HorizontalAlignment)
            Me.txtData.TextAlign = Value
        End Set
    End Property

    Public ReadOnly Property TextControl() As TextBox
        Get
            Return Me.txtData
        End Get
    End Property
#End Region

#Region "Public Function"
    ''' <summary>
    ''' [ PsaInputText UserComponent : InitControl ]  UserComponent 初期処理
    ''' [機能概要] 初期処理 (入力制限 + ToolTip + 必須項目表示)
    ''' </summary>
    ''' <param name="objDefineItem">定義情報(Nothing 可)</param>
    ''' <param name="enmControlType">入力種別</param>
    ''' <param name="objLabelTitle">項目名ラベル(Nothing 可)</param>
    ''' <param name="objLabelNecessary">必須入力の凡例ラベル(Nothing 可)</param>
    ''' <param name="objToolTip">ToolTip</param>
    Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByVal enmControlType As ControlType, _
                           ByVal objLabelTitle As Control, ByVal objLabelNecessary As Control, _
                           ByRef objToolTip As ToolTip)
        ' Stored for IsAllowedChar, which the KeyPress handler consults for every typed character.
        myControlType = enmControlType

        ' These settings are only switched on. A later call with another type leaves an earlier
        ' password character, multi-line mode or upper casing in place.
        Select Case enmControlType
            Case ControlType.Password, ControlType.PASSWORD_BOX
                Me.txtData.PasswordChar = "*"c
            Case ControlType.MultiLine, ControlType.MultiTextBox
                Me.txtData.Multiline = True
                Me.txtData.ScrollBars = ScrollBars.Vertical
            Case ControlType.Upper_Alphabet_Number_Hyphen
                ' The allowed set for this type includes lower-case letters, so they pass the key
                ' filter and the box then shows them in upper case.
                Me.txtData.CharacterCasing = CharacterCasing.Upper
        End Select

        If Not objDefineItem Is Nothing Then
            ' The define item gives the length as text; an empty or unreadable one leaves the
            ' designer's limit.
            Dim intMaxLength As Integer
            ' Example: "32" sets 32, while "0", "-5", "" or "abc" keep the limit the designer set.
            If Integer.TryParse(objDefineItem.MaxLength, intMaxLength) AndAlso intMaxLength > 0 Then
                Me.txtData.MaxLength = intMaxLength
            End If
        End If

        '初期処理 ToolTip
        If Not objLabelTitle Is Nothing Then
            ' The tool tip is set up only when a title label is given. This shared text goes to
            ' DispToolTip with the item name taken from the title label's text.
            Dim strToolTipDefault As String = CResource.GetResource("ToolTipDefault_TextBox", "", "")
            Call CTitle.DispToolTip(Me.txtData, objToolTip, CTitle.GetItemName(objLabelTitle.Text), strToolTipDefault)
        End If

        If Not objDefineItem Is Nothing Then
            '必須項目表示
            Call CTitle.DispNecessary(objDefineItem, objLabelTitle)
            ' The legend that explains the mark shows once any field on the screen is necessary.
            If objDefineItem.Necessary AndAlso Not objLabelNecessary Is Nothing Then
                ' The legend is only ever made visible here, never hidden, so one necessary field
                ' on a screen is enough to show it.
                objLabelNecessary.Visible = True
            End If
        End If
    End Sub

#End Region

#Region "Private Function"
    ''' <summary>
    ''' 入力種別で許される文字か
    ''' </summary>
    Private Function IsAllowedChar(ByVal chrKey As Char) As Boolean
        ' Each case lists the characters a type accepts. A new type needs a case here, or it falls
        ' to Case Else and accepts any key.
        Select Case myControlType
            Case ControlType.Numeric, ControlType.NUMERICPOSITIVE, ControlType.OnlyNumeric, ControlType.CtlNumber, _
                 ControlType.EasyClearNumber, ControlType.TextNumber, ControlType.TextNumber10, ControlType.TextNumberWidth, _
                 ControlType.TextNumberTime, ControlType.PortNumber, ControlType.PORT_2, ControlType.LIMITED_LIBS_PORT_NO, _
                 ControlType.PollingTime, ControlType.ReadWriteNumber, ControlType.ReadNumber
                ' IndexOf gives -1 for a character outside the string: '7' passes, 'a' or '.' is
                ' refused.
                Return "0123456789".IndexOf(chrKey) >= 0
            Case ControlType.NumericAndPeriod, ControlType.NumericIP, ControlType.IP, ControlType.IPv4, _
                 ControlType.IPv4Address, ControlType.IPAddress
                ' Only digits and the period pass; the order or count of periods is not checked
                ' here.
                Return "0123456789.".IndexOf(chrKey) >= 0
            Case ControlType.CtlHexaNumber
                ' Both cases of A to F pass, and no case change is applied for this type.
                Return "0123456789ABCDEFabcdef".IndexOf(chrKey) >= 0
            Case ControlType.IPV6
                ' The colon and the period are added to the hex digits.
                Return "0123456789ABCDEFabcdef:.".IndexOf(chrKey) >= 0
            Case ControlType.Phone, ControlType.AdminFacsimile, ControlType.ReadWriteTel
                ' Digits plus '-', '*' and '#' pass; spaces and parentheses are refused.
                Return "0123456789-*#".IndexOf(chrKey) >= 0
            Case ControlType.Alphanumeric, ControlType.AlphaNumericSymbols, ControlType.BothNumeric_Alphabet, _
                 ControlType.AsciiInput, ControlType.CharInput, ControlType.HalfWidth, ControlType.HALF_SIZE, _
                 ControlType.TrimHalfWidthAlphabet, ControlType.EasyClearAlphaString, ControlType.HOST_1
                ' Half-width: the printable ASCII characters, space included.
                Return AscW(chrKey) >= &H20 AndAlso AscW(chrKey) <= &H7E
            Case ControlType.Upper_Alphabet_Number_Hyphen
                ' Letters of both cases, digits and the hyphen pass; underscore, space and other
                ' symbols are refused.
                Return "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz-".IndexOf(chrKey) >= 0
            Case Else
                ' Normal, the unrestricted types and any member not listed above accept every
                ' character, full-width ones included.
                Return True
        End Select
    End Function

    ''' <summary>
    ''' KeyPress sees each typed character before it reaches the box.
    ''' </summary>
    Private Sub txtData_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtData.KeyPress
        ' Backspace and the other control keys always pass.
        If Char.IsControl(e.KeyChar) Then
            Return
        End If
        If Not IsAllowedChar(e.KeyChar) Then
            ' Handled = True drops the character so it never reaches the text.
            e.Handled = True
        End If
    End Sub

    Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtData.TextChanged
        ' The owner's TextChanged handlers watch this control, not the inner box.
        Me.OnTextChanged(e)
    End Sub
#End Region
End Class
End Namespace
