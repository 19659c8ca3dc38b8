Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Main.FileIO

    ''' <summary>
    ''' 暗号化キー入力画面
    ''' Asks for the crypto key of a backup file: twice (with confirmation) when a file is written,
    ''' once when a file is read.
    ''' </summary>
    Public Class FInputCryptoKey

        ''' <summary>
        ''' 画面の用途
        ''' </summary>
        Public Enum OpenMode
            ''' <summary>バックアップ(ファイルへの保存)</summary>
            DoBackUp
            ''' <summary>リストア(ファイルからの読込み)</summary>
            DoRestore
        End Enum

        ''' <summary>
        ''' Set once by the constructor, before myInit reads it to choose the label text.
        ''' </summary>
        Private m_OpenMode As OpenMode
        Private m_EnableConfirm As Boolean = False

        'コンストラクタ
        Public Sub New(ByVal strHelpFolderPath As String, ByVal enmOpenMode As OpenMode)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            m_OpenMode = enmOpenMode
            ' myInit reads m_OpenMode, so the mode has to be assigned before this call.
            myInit(strHelpFolderPath)

        End Sub

        ''' <summary>
        ''' 確認入力欄の表示有無
        ''' </summary>
        Public Property EnableConfirm() As Boolean
            Get
                Return m_EnableConfirm
            End Get
            Set(ByVal value As Boolean)
                ' The flag, the confirmation label and the confirmation field change together, so
                ' btnOK_Click only compares against a field the user can see.
                m_EnableConfirm = value
                lblPasswordConfirm_Acs.Visible = value
                txtPasswordConfirm.Visible = value
            End Set
        End Property

        ''' <summary>
        ''' 入力された暗号化キー
        ''' </summary>
        Public ReadOnly Property Key() As String
            Get
                ' Only the first field is returned; the confirmation field is used only for the
                ' comparison in btnOK_Click.
                Return txtPassword.Text
            End Get
        End Property

        Private Sub myInit(ByVal strHelpFolderPath As String)
            'フォームの初期設定を行う
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, Me.ToolTip1, Me.HelpProvider1, strHelpFolderPath, True, False, True)

            'バックアップ時は保存用の説明を表示する
            If m_OpenMode = OpenMode.DoBackUp Then
                ' For a restore the label keeps the text it was given by the designer.
                lblPassword.Text = CResource.GetResource("InputCryptoKey_BackUp")
            End If
            ' The confirmation starts hidden in either mode; a caller that wants the second entry
            ' sets EnableConfirm to True after construction.
            Me.EnableConfirm = False
        End Sub

        ''' <summary>
        ''' [OK]ボタン押下処理
        ''' </summary>
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            '確認入力と一致しない場合は閉じない
            If Me.EnableConfirm AndAlso Not txtPassword.Text.Equals(txtPasswordConfirm.Text) Then
                ' On a mismatch DialogResult is left unset, so the modal dialog stays open and
                ' focus goes to the confirmation field for another try.
                Dim msgBox As New CMessageBox(Me.Text)
                msgBox.ShowErrorMsg("GUI.Main.FileIO.FInputCryptoKey.PasswordError")
                txtPasswordConfirm.Focus()
                Return
            End If
            ' Setting DialogResult on a modal form closes it and makes ShowDialog return this
            ' value.
            Me.DialogResult = DialogResult.OK
        End Sub

        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            ' Cancel closes the dialog; the caller should not use Key in this case.
            Me.DialogResult = DialogResult.Cancel
        End Sub

        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
        End Sub

    End Class
End Namespace
