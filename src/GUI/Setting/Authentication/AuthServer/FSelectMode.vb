' A dialog for choosing the authentication server type, where each of six radio buttons maps to a
' fixed type name string. Setting AuthServerType stores the name and checks the matching button.
' Reading AuthServerType first copies the checked button's name back into serverType. The
' constructor stores the parameter and device info and styles the form. OK returns
' DialogResult.OK, and Alt+F4 is routed through the Cancel button.
Namespace GUI.Setting.Authentication.AuthServer
Public Class FSelectMode
    Dim devInfo As DataObjectV511s.CDevice
    Dim paramInfo As CParameterInfo
    Dim msgBox As Plugin.CtrPh10Plugin.Library.CMessageBox
    Private serverType As String
    '----------------------------------------------------------------------
    '機能：コンストラクタ
    '引数：_ParameterInfo CParameterInfo
    '      _DeviceInfo DataObjectV511s.CDevice
    '戻値：N/A
    '----------------------------------------------------------------------
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice)
        '
        'Windows フォーム デザイナ サポートに必須です
        InitializeComponent()

        ' This must run after InitializeComponent, because SetFormStyle receives btnOK, btnCancel
        ' and the help controls, which only exist once the designer code has created them.
        myInit(_ParameterInfo, _DeviceInfo)

        ' No Handles clause is used here, so this line is the only place the help link's click is
        ' connected.
        AddHandler lnkHelp.LinkClicked, AddressOf lnkHelp_LinkClicked
    End Sub
#Region "コントロール"
    '----------------------------------------------------------------------
    '機能：OKボタンイベント
    '引数：sender Object
    '      e System.EventArgs
    '戻値：N/A
    '----------------------------------------------------------------------
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Setting DialogResult on a modal form closes it and returns OK to the ShowDialog caller.
        Me.DialogResult = DialogResult.OK
    End Sub
#End Region

    '----------------------------------------------------------------------
    '機能：サーバタイプ
    '引数：N/A
    '戻値：String サーバタイプ
    '----------------------------------------------------------------------
    Public Property AuthServerType() As String
        Get
            ' The getter reads the radio buttons on every call, so it reflects the user's current
            ' choice rather than the last value set.
            GUIToObject()
            Return serverType
        End Get
        Set(ByVal value As String)
            serverType = value
            ' For example, setting "Ldap" checks rdoLdap and unchecks the other five buttons. A
            ' name not in the table leaves every button unchecked.
            ObjectToGUI()
        End Set
    End Property

#Region "初期化"
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice)
        paramInfo = _ParameterInfo
        devInfo = _DeviceInfo
        ' paramInfo is dereferenced here, so the constructor needs a non-null parameter object.
        msgBox = New Plugin.CtrPh10Plugin.Library.CMessageBox(paramInfo.MessageBoxTitle)
        Plugin.CtrPh10Plugin.Library.CFormUtility.SetFormStyle(Me, Plugin.CtrPh10Plugin.Library.CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ttpServerType, hlpServerType, paramInfo.HelpFolderPath, True, False, True)
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Plugin.CtrPh10Plugin.Library.CFormUtility.DoShowHelp(Me, hlpServerType)
    End Sub
#End Region

#Region "データ"
    ''' <summary>
    ''' The radio buttons stand for the server type names that MfpServerSetting.CreateForm knows.
    ''' </summary>
    Private Function typeButtons() As Object(,)
        ' Column 0 holds the button and column 1 holds its type name. Both ObjectToGUI and
        ' GUIToObject read this same table, so adding a type here covers both directions.
        Return New Object(,) {{rdoAD, "ActiveDirectory"}, {rdoSmb, "Ntlm"}, {rdoSmb2, "Ntlmv2"}, _
                              {rdoNds, "Nds"}, {rdoLdap, "Ldap"}, {rdoNdsTcpip, "NdsOverTcpIp"}}
    End Function

    Private Sub ObjectToGUI()
        Dim buttons As Object(,) = typeButtons()
        For i As Integer = 0 To buttons.GetUpperBound(0)
            CType(buttons(i, 0), RadioButton).Checked = (CStr(buttons(i, 1)) = serverType)
        Next
    End Sub

    Private Sub GUIToObject()
        Dim buttons As Object(,) = typeButtons()
        For i As Integer = 0 To buttons.GetUpperBound(0)
            ' There is no early exit, so if several buttons were checked, the last matching row
            ' would win. If none is checked, serverType keeps its previous value.
            If CType(buttons(i, 0), RadioButton).Checked Then serverType = CStr(buttons(i, 1))
        Next
    End Sub
#End Region

#Region "未使用UI関連"
    '----------------------------------------------------------------------
    '機能：キー押下時のキーイベント
    '引数：sender Object
    '          [in]発生オブジェクト
    '      e System.Windows.Forms.KeyEventArgs 
    '          [in/out]キーイベント 
    '戻値：無し
    '機能説明：
    '引数の説明【キー＝＞機能】
    'F4キー ＝＞ 【[Alt]キーの押下との複合キー】呼出されたダイアログ画面を閉じる
    '----------------------------------------------------------------------
    Private Sub FSelectMode_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
                                Handles MyBase.KeyDown

        '[Alt]キーの押下との複合キーチェック
        If e.Alt = True _
            AndAlso e.KeyCode = System.Windows.Forms.Keys.F4 Then 'F4キー＝＞呼出されたダイアログ画面を閉じる

            '「キャンセル」ボタンが押されたときの処理
            Me.btnCancel.PerformClick()
        End If

    End Sub
#End Region

End Class
End Namespace
