' Wraps an input text box with a title label and an edit check box, so a field on the
' authentication settings tab can be left untouched. InitControl runs first to apply the item
' definition and tooltips. SetData then loads a value together with its CTextBox state, and
' GetData writes the value and state back. While the check box is unchecked the text box is
' disabled and GetData returns an empty string. The check box is hidden when the data arrives
' already marked for editing, so the user can toggle it only when it started unchecked.
Namespace GUI.Setting.Authentication.UserControl
''' <summary>
''' 入力テキストユーザーコントロール(Authentication Setting タブ用)
''' </summary>
''' <remarks></remarks>
Public Class UCtlInputText

    Public Property LabelTitle() As String
        Get
            Return lblTitle_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblTitle_Acs.Text = Value
        End Set
    End Property

    Public Property LabelSupplement() As String
        Get
            ' The supplement label belongs to txtData itself, not to this control, so this text
            ' sits next to the input box.
            Return txtData.lblSupplement.Text
        End Get
        Set(ByVal Value As String)
            txtData.lblSupplement.Text = Value
        End Set
    End Property

    Public Property PasswordChar() As Char
        Get
            Return txtData.PasswordChar
        End Get
        Set(ByVal value As Char)
            ' Passes straight through to the inner text box; a non-zero character masks what the
            ' user types.
            txtData.PasswordChar = value
        End Set
    End Property


    ''' <summary>
    ''' コントロール初期化関数
    ''' </summary>
    Public Sub InitControl(ByVal objDefineItem As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem, _
                           ByVal objTextBoxType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText.ControlType, _
                           ByRef objLabelNecessary As Label, _
                           ByRef objToolTip As ToolTip)

        '初期化定義文字をコントロールに設定する
        txtData.InitControl(objDefineItem, objTextBoxType, Me.lblTitle_Acs, objLabelNecessary, objToolTip)

        'チェックボックスのツールチップを設定する
        Call DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl(chkEdit_Acs, objToolTip)

    End Sub

    '2011/02/18 Setting実装 edit ------------------------------------------start----------------------------------------
    ''' <summary>コントロールのデータを設定するメソッド</summary>
    ''' <param name="strData">データ(Value)</param>
    ''' <param name="objTextBox">編集状態</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal strData As String, _
                         ByVal objTextBox As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter.CTextBox)

        'ユーザー情報データを外部からコントロールに設定する際に使用する関数

        '表示状態(Enabled)を設定する
        If objTextBox.Equals Then

            ' When the CTextBox Equals flag is set, the field loads as already edited: the value
            ' is shown, the box is enabled, and the check box is ticked and hidden.
            Me.txtData.Text = strData       '値を設定する
            Me.txtData.Enabled = True       '編集可能に設定
            ' Changing the check state also runs chkEdit_Acs_CheckedChanged, which sets Enabled to
            ' the same value as the line above.
            Me.chkEdit_Acs.CheckState = Windows.Forms.CheckState.Checked   'チェックボックスチェック状態に設定する
            Me.chkEdit_Acs.Visible = False  'チェックボックス非表示

        Else

            ' Otherwise strData is discarded and the field starts blank and locked until the user
            ' ticks the check box, which the handler below turns into an enabled box.
            Me.txtData.Text = ""            '値をクリア
            Me.txtData.Enabled = False      '編集禁止に設定
            Me.chkEdit_Acs.CheckState = Windows.Forms.CheckState.Unchecked   'チェックボックスチェック外状態に設定する
            Me.chkEdit_Acs.Visible = True   'チェックボックス表示

        End If

    End Sub
    '2011/02/18 Setting実装 edit ------------------------------------------end------------------------------------------

    '2011/02/18 Setting実装 edit ------------------------------------------start----------------------------------------
    ''' <summary>コントロールのデータを元データへ設定する</summary>
    ''' <param name="strData">データ</param>
    Public Sub GetData(ByRef strData As String, _
                        ByRef objTextBox As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter.CTextBox)

        ' The check box decides the result, not the text. A ticked box with empty text returns ""
        ' with Equals True, and an unticked box returns "" with Equals False, so callers must read
        ' Equals to tell the two apart.
        If Me.chkEdit_Acs.Checked Then

            '編集する(X)がOnの場合
            strData = Me.txtData.Text               'Text値
            objTextBox.Equals = True                'Onの場合True
            objTextBox.CheckState = Windows.Forms.CheckState.Checked   'チェックボックスチェック状態

        Else

            '編集する(X)がOffの場合
            strData = ""
            objTextBox.Equals = False               'Offの場合False
            objTextBox.CheckState = Windows.Forms.CheckState.Unchecked   'チェックボックスチェック外状態

        End If

    End Sub
    '2011/02/18 Setting実装 edit ------------------------------------------end------------------------------------------

    Private Sub chkEdit_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEdit_Acs.CheckedChanged

        ' An Indeterminate state matches neither case and leaves Enabled as it was.
        Select Case Me.chkEdit_Acs.CheckState
            Case CheckState.Checked
                Me.txtData.Enabled = True

            Case CheckState.Unchecked
                Me.txtData.Enabled = False

        End Select


    End Sub
End Class
End Namespace
