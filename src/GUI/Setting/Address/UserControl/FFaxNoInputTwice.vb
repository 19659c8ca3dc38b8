' A modal dialog in which the user types a fax number a second time so it can be checked against a
' value the caller already holds. The constructor stores the caller's parameter info and that
' value, applies the shared form style and creates the message box. InitControl then sets up the
' number box as a phone-number field from the fax definition. OK compares the typed text with the
' stored value; Cancel and the help link only close the dialog or open help.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Namespace GUI.Setting.Address.UserControl
Public Class FFaxNoInputTwice

#Region "〜　変数宣言　〜"

    ''' <summary>親画面から受け継ぐ固有情報</summary>
    Private myParameterInfo As CParameterInfo

    ''' <summary>親画面から受け継ぐパスワード</summary>
    Private myPassword As String = ""

    ''' <summary>CMessageBoxクラスのオブジェクト</summary>
    Private myMessageBox As CMessageBox

#End Region

#Region "〜　コンストラクタ　〜"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     コンストラクタ </summary>
    ''' <param name="strPassword">[IN]MasterSave時のパスワード</param>
    ''' <param name="_ParameterInfo">[IN]Pluginの固有情報</param>
    ''' <param name="helpKeyWord">[IN]呼び出し元の画面のタグ</param>
    ''' -----------------------------------------------------------------------------
    Public Sub New(ByVal strPassword As String, _
                ByVal _ParameterInfo As CParameterInfo, _
                ByVal helpKeyWord As String)

        ' この呼び出しはデザイナーで必要です。
        Me.InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        HelpProvider1.SetHelpKeyword(Me, helpKeyWord)

        ' Both fields must be assigned before myInit runs, because myInit reads the help folder
        ' path and message box title from myParameterInfo.
        Me.myParameterInfo = _ParameterInfo
        Me.myPassword = strPassword

        Call myInit()

        ' The OK handler is attached here at run time, while Cancel and Help are wired through
        ' Handles clauses.
        AddHandler btnOK.Click, AddressOf btnOK_Click
    End Sub

#End Region

#Region "〜　イベントプロシージャ　〜"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     初期処理を行います。 </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub myInit()

        '共通で持つフォームのスタイルを設定する。
        Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_400_180, Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Me.HelpProvider1, Me.myParameterInfo.HelpFolderPath, True, False, True)

        'CMessageBoxクラスのインスタンス生成
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     宛先追加時と同じ形式で画面を表示します。</summary>
    ''' <param name="objDefine">[IN]FAX宛先の定義情報</param>
    ''' <param name="objLabelNecessary">確認用ラベル</param>
    ''' <param name="objToolTip">ツールチップ</param>
    ''' -----------------------------------------------------------------------------
    Public Sub InitControl(ByVal objDefine As Define.Objects.Address.Parameter.ProgramKey.CFaxMode, _
                            ByRef objLabelNecessary As Label, _
                            ByRef objToolTip As ToolTip, _
                            ByVal blnSupportFax2nd As Boolean)

        '文字種ごとの設定
        Me.txtNumber.InitControl(objDefine.PhoneNumber, UserComponent.PsaInputText.ControlType.Phone, Me.lblNumber_Acs, objLabelNecessary, objToolTip)

    End Sub

#End Region

    ''' <summary>
    ''' The number typed again must equal the one entered in the edit dialog; otherwise the
    ''' dialog stays open with an error.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This is a plain string inequality against the value passed in as strPassword. If both
        ' are empty, the check passes.
        If Me.txtNumber.Text <> Me.myPassword Then
            myMessageBox.ShowErrorMsg("ValidateError_PasswordNotMatch", "")
            Me.txtNumber.Focus()
            ' Leaving without setting DialogResult keeps the modal dialog open, so the user can
            ' correct the entry.
            Exit Sub
        End If
        ' Setting DialogResult on a modally shown form closes it and returns OK to the caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes the dialog without any comparison.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        ' Opens help through the HelpProvider, whose keyword was set in the constructor from the
        ' caller's tag.
        Call Library.CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub
End Class
End Namespace
