' A dialog collects two Mifare(PID) key strings, a block number and which of the two keys is
' active, and exposes them through read-only properties. The constructor builds the designer
' controls, then myInit applies the shared form style and the defaults. Clicking OK runs
' InputValidate, which checks the fields in a fixed order and stops at the first failure, showing
' a message and focusing that box. Only a full pass sets DialogResult to OK, so the property
' values are checked only when the dialog ends that way.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.Main

    Public Class FLocalFileSettingMifarePID
        'コンテナプラグインデータオブジェクト
        Private m_CtrPh10Plugin As New CCtrPh10Plugin()
        'メッセージ管理
        Private m_MessageBox As New CMessageBox(m_CtrPh10Plugin.MessageBoxTitle)

        'コンストラクタ
        Public Sub New(ByVal strHelpFolderPath As String)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit(strHelpFolderPath)

        End Sub

        ''' <summary>
        ''' Mifare(PID)鍵1の取得
        ''' </summary>
        Public ReadOnly Property MifareKey1() As String
            Get
                Return txtMifareKeyA.Text
            End Get
        End Property

        ''' <summary>
        ''' Mifare(PID)鍵2の取得
        ''' </summary>
        Public ReadOnly Property MifareKey2() As String
            Get
                Return txtMifareKeyB.Text
            End Get
        End Property

        ''' <summary>
        ''' ブロック番号の取得
        ''' </summary>
        Public ReadOnly Property BlockNo() As String
            Get
                Return txtBlockNo.Text
            End Get
        End Property

        ''' <summary>
        ''' 有効鍵の取得
        ''' </summary>
        Public ReadOnly Property KeyNo() As String
            Get
                ' The radio buttons decide the result, so the value is always "1" or "2"; because
                ' myInit checks rdoKeyA, the default is "1".
                If rdoKeyA.Checked Then
                    Return "1"
                End If

                Return "2"
            End Get
        End Property

        Private Sub myInit(ByVal strHelpFolderPath As String)
            'フォームの初期設定を行う
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, btnOK, Nothing, Nothing, Me.ToolTip1, Me.HelpProvider1, strHelpFolderPath, False, False, True)

            'ラジオボタン初期設定
            CRadioButton.InitControl(rdoKeyA, Me.ToolTip1)
            CRadioButton.InitControl(rdoKeyB, Me.ToolTip1)

            '初期値設定
            txtBlockNo.Text = "0"
            ' Both keys start empty, so OK fails the required check until the user types both of
            ' them.
            txtMifareKeyA.Text = ""
            txtMifareKeyB.Text = ""
            rdoKeyA.Checked = True
        End Sub

        ''' <summary>
        ''' [OK]ボタン押下処理
        ''' </summary>
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            If InputValidate() = True Then
                ' On failure DialogResult is left unset, which keeps the dialog open so the
                ' focused field can be corrected.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If

        End Sub

        ''' <summary>
        ''' 入力値チェック
        ''' </summary>
        Private Function InputValidate() As Boolean

            Dim value As Integer
            Dim regex As System.Text.RegularExpressions.Match
            ' The character class covers digits, letters and printable ASCII punctuation but not
            ' the space character; anchored with ^ and $ below, it rejects any string holding a
            ' space or a non-ASCII (for example full-width) character. The * would allow an empty
            ' string, but empty fields are already rejected by the required checks.
            Dim strEachNumAscii As String = "[0-9a-zA-Z!#$%&'()*+,\-./:;<=>?@\[\\\]^_`{|}~]*"

            '必須チェック
            If Me.txtMifareKeyA.Text = "" Then
                ' The required checks run first, in the order key A, key B, block number, so focus
                ' lands on the first empty field.
                m_MessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
                Me.txtMifareKeyA.Focus()
                Return False
            End If

            If Me.txtMifareKeyB.Text = "" Then
                m_MessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
                Me.txtMifareKeyB.Focus()
                Return False
            End If

            If Me.txtBlockNo.Text = "" Then
                m_MessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
                Me.txtBlockNo.Focus()
                Return False
            End If

            'ASCII範囲外文字チェック
            regex = System.Text.RegularExpressions.Regex.Match(Me.txtMifareKeyA.Text, "^" + strEachNumAscii + "$")
            If (regex.Success <> True) Then
                m_MessageBox.ShowErrorMsg("ValidateError_Unavailable", "")
                Me.txtMifareKeyA.Focus()
                Return False
            End If

            regex = System.Text.RegularExpressions.Regex.Match(Me.txtMifareKeyB.Text, "^" + strEachNumAscii + "$")
            If (regex.Success <> True) Then
                m_MessageBox.ShowErrorMsg("ValidateError_Unavailable", "")
                Me.txtMifareKeyB.Focus()
                Return False
            End If

            regex = System.Text.RegularExpressions.Regex.Match(Me.txtBlockNo.Text, "^" + strEachNumAscii + "$")
            If (regex.Success <> True) Then
                m_MessageBox.ShowErrorMsg("ValidateError_Unavailable", "")
                Me.txtBlockNo.Focus()
                Return False
            End If

            'ブロック番号の範囲チェック
            If Integer.TryParse(Me.txtBlockNo.Text, value) Then
                ' A value can pass the ASCII check and still be out of range: "-1" is allowed
                ' because '-' is in the class, parses to -1, and is rejected here, as is "300".
                If value < 0 OrElse value > 255 Then
                    m_MessageBox.ShowErrorMsg("ValidateError_InputArea", "")
                    Me.txtBlockNo.Focus()
                    Return False
                End If
            Else
                ' Text such as "abc" passes the ASCII check but fails TryParse, so it gets the
                ' numeric-input message instead of the range message.
                m_MessageBox.ShowErrorMsg("ValidateError_InputNumeric", "")
                Me.txtBlockNo.Focus()
                Return False
            End If

            Return True
        End Function
    End Class
End Namespace
