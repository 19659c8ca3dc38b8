Namespace GUI.Setting.Authentication.Track
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FEdit
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblSetByFunc As System.Windows.Forms.Label
    Public WithEvents hlpTrackEdit As System.Windows.Forms.HelpProvider
    Friend WithEvents ttpTrackEdit As System.Windows.Forms.ToolTip
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtTrackName As UserComponent.PsaInputText
    Friend WithEvents lblNecessary As System.Windows.Forms.Label
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents txtPassword As UserControl.UCtlInputText
    Friend WithEvents txtTrackInfo As UserControl.UCtlInputText
    Friend WithEvents clbEnabled As UserControl.UCtlCheckList
    Friend WithEvents lblTrackName_Acs As System.Windows.Forms.Label
    Friend WithEvents tbFuncLimit As System.Windows.Forms.TabControl
    Friend WithEvents tabCounterLimit As System.Windows.Forms.TabPage
    Friend WithEvents tabBoxLimit As System.Windows.Forms.TabPage
    Friend WithEvents ctlLimit As UserControl.UCtlLimitSettingAll
    Friend WithEvents cmbEnableColorPrint As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEnableMonoPrint As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEnableColorSend As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetByFuncCalor As System.Windows.Forms.Label
    Friend WithEvents lblSetByFuncMono As System.Windows.Forms.Label
    Friend WithEvents lblSetBySendColor As System.Windows.Forms.Label
    Friend WithEvents lblSetBySend As System.Windows.Forms.Label
    Friend WithEvents ctlEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents ctlBoxLimit As UserControl.UCtlLimitSettingNum

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblTrackName_Acs = New System.Windows.Forms.Label
        Me.lblSetByFunc = New System.Windows.Forms.Label
        Me.hlpTrackEdit = New System.Windows.Forms.HelpProvider
        Me.ttpTrackEdit = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.pnlFooter = New System.Windows.Forms.Panel
        Me.lblNecessary = New System.Windows.Forms.Label
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.tbFuncLimit = New System.Windows.Forms.TabControl
        Me.tabCounterLimit = New System.Windows.Forms.TabPage
        Me.ctlLimit = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl.UCtlLimitSettingAll
        Me.tabBoxLimit = New System.Windows.Forms.TabPage
        Me.ctlBoxLimit = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl.UCtlLimitSettingNum
        Me.cmbEnableColorPrint = New System.Windows.Forms.ComboBox
        Me.cmbEnableMonoPrint = New System.Windows.Forms.ComboBox
        Me.cmbEnableColorSend = New System.Windows.Forms.ComboBox
        Me.lblSetByFuncCalor = New System.Windows.Forms.Label
        Me.lblSetByFuncMono = New System.Windows.Forms.Label
        Me.lblSetBySendColor = New System.Windows.Forms.Label
        Me.lblSetBySend = New System.Windows.Forms.Label
        Me.clbEnabled = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl.UCtlCheckList
        Me.txtTrackInfo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl.UCtlInputText
        Me.txtPassword = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl.UCtlInputText
        Me.txtTrackName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.ctlEnabled = New System.Windows.Forms.CheckBox
        Me.pnlFooter.SuspendLayout()
        Me.tbFuncLimit.SuspendLayout()
        Me.tabCounterLimit.SuspendLayout()
        Me.tabBoxLimit.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTrackName_Acs
        '
        Me.lblTrackName_Acs.Location = New System.Drawing.Point(8, 9)
        Me.lblTrackName_Acs.Name = "lblTrackName_Acs"
        Me.lblTrackName_Acs.Size = New System.Drawing.Size(208, 20)
        Me.lblTrackName_Acs.TabIndex = 0
        Me.lblTrackName_Acs.Tag = "03041"
        Me.lblTrackName_Acs.Text = "部門名"
        Me.lblTrackName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSetByFunc
        '
        Me.lblSetByFunc.Location = New System.Drawing.Point(8, 81)
        Me.lblSetByFunc.Name = "lblSetByFunc"
        Me.lblSetByFunc.Size = New System.Drawing.Size(208, 23)
        Me.lblSetByFunc.TabIndex = 4
        Me.lblSetByFunc.Tag = ""
        Me.lblSetByFunc.Text = "出力許可(印刷)"
        '
        'hlpTrackEdit
        '
        Me.hlpTrackEdit.HelpNamespace = ""
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(474, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = "02124"
        Me.btnCancel.Text = "Cancel"
        Me.ttpTrackEdit.SetToolTip(Me.btnCancel, "40017")
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(358, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        Me.ttpTrackEdit.SetToolTip(Me.btnOK, "40016")
        '
        'pnlFooter
        '
        Me.pnlFooter.Controls.Add(Me.lblNecessary)
        Me.pnlFooter.Controls.Add(Me.lnkHelp)
        Me.pnlFooter.Controls.Add(Me.btnCancel)
        Me.pnlFooter.Controls.Add(Me.btnOK)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFooter.Location = New System.Drawing.Point(0, 362)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(592, 44)
        Me.pnlFooter.TabIndex = 7
        '
        'lblNecessary
        '
        Me.lblNecessary.Location = New System.Drawing.Point(132, 16)
        Me.lblNecessary.Name = "lblNecessary"
        Me.lblNecessary.Size = New System.Drawing.Size(176, 16)
        Me.lblNecessary.TabIndex = 3
        Me.lblNecessary.Tag = "40689"
        Me.lblNecessary.Text = "*;必須入力"
        Me.lblNecessary.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(13, 16)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 16)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbFuncLimit
        '
        Me.tbFuncLimit.Controls.Add(Me.tabCounterLimit)
        Me.tbFuncLimit.Controls.Add(Me.tabBoxLimit)
        Me.tbFuncLimit.Location = New System.Drawing.Point(12, 200)
        Me.tbFuncLimit.Name = "tbFuncLimit"
        Me.tbFuncLimit.SelectedIndex = 0
        Me.tbFuncLimit.Size = New System.Drawing.Size(572, 158)
        Me.tbFuncLimit.TabIndex = 8
        '
        'tabCounterLimit
        '
        Me.tabCounterLimit.Controls.Add(Me.ctlLimit)
        Me.tabCounterLimit.Location = New System.Drawing.Point(4, 21)
        Me.tabCounterLimit.Name = "tabCounterLimit"
        Me.tabCounterLimit.Size = New System.Drawing.Size(564, 133)
        Me.tabCounterLimit.TabIndex = 0
        Me.tabCounterLimit.Text = "カウンタ上限値"
        '
        'ctlLimit
        '
        Me.ctlLimit.LabelCounterValue = "カウンタ値"
        Me.ctlLimit.LabelLimitSetting = "上限値設定"
        Me.ctlLimit.LabelLimitValue = "現在の上限値"
        Me.ctlLimit.Location = New System.Drawing.Point(4, 3)
        Me.ctlLimit.Name = "ctlLimit"
        Me.ctlLimit.Size = New System.Drawing.Size(556, 127)
        Me.ctlLimit.TabIndex = 1
        '
        'tabBoxLimit
        '
        Me.tabBoxLimit.Controls.Add(Me.ctlBoxLimit)
        Me.tabBoxLimit.Location = New System.Drawing.Point(4, 21)
        Me.tabBoxLimit.Name = "tabBoxLimit"
        Me.tabBoxLimit.Size = New System.Drawing.Size(564, 133)
        Me.tabBoxLimit.TabIndex = 1
        Me.tabBoxLimit.Text = "ボックス上限値"
        '
        'ctlBoxLimit
        '
        Me.ctlBoxLimit.LabelLimitSetting = "上限値設定"
        Me.ctlBoxLimit.Location = New System.Drawing.Point(4, 8)
        Me.ctlBoxLimit.Name = "ctlBoxLimit"
        Me.ctlBoxLimit.Size = New System.Drawing.Size(556, 132)
        Me.ctlBoxLimit.TabIndex = 0
        '
        'cmbEnableColorPrint
        '
        Me.cmbEnableColorPrint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEnableColorPrint.FormattingEnabled = True
        Me.cmbEnableColorPrint.Location = New System.Drawing.Point(220, 99)
        Me.cmbEnableColorPrint.Name = "cmbEnableColorPrint"
        Me.cmbEnableColorPrint.Size = New System.Drawing.Size(356, 20)
        Me.cmbEnableColorPrint.TabIndex = 9
        '
        'cmbEnableMonoPrint
        '
        Me.cmbEnableMonoPrint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEnableMonoPrint.FormattingEnabled = True
        Me.cmbEnableMonoPrint.Location = New System.Drawing.Point(220, 125)
        Me.cmbEnableMonoPrint.Name = "cmbEnableMonoPrint"
        Me.cmbEnableMonoPrint.Size = New System.Drawing.Size(356, 20)
        Me.cmbEnableMonoPrint.TabIndex = 10
        '
        'cmbEnableColorSend
        '
        Me.cmbEnableColorSend.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEnableColorSend.FormattingEnabled = True
        Me.cmbEnableColorSend.Location = New System.Drawing.Point(220, 174)
        Me.cmbEnableColorSend.Name = "cmbEnableColorSend"
        Me.cmbEnableColorSend.Size = New System.Drawing.Size(356, 20)
        Me.cmbEnableColorSend.TabIndex = 11
        '
        'lblSetByFuncCalor
        '
        Me.lblSetByFuncCalor.Location = New System.Drawing.Point(18, 102)
        Me.lblSetByFuncCalor.Name = "lblSetByFuncCalor"
        Me.lblSetByFuncCalor.Size = New System.Drawing.Size(99, 16)
        Me.lblSetByFuncCalor.TabIndex = 12
        Me.lblSetByFuncCalor.Tag = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMaxValue_No_ToolTip
        Me.lblSetByFuncCalor.Text = "カラー"
        '
        'lblSetByFuncMono
        '
        Me.lblSetByFuncMono.Location = New System.Drawing.Point(18, 128)
        Me.lblSetByFuncMono.Name = "lblSetByFuncMono"
        Me.lblSetByFuncMono.Size = New System.Drawing.Size(123, 16)
        Me.lblSetByFuncMono.TabIndex = 13
        Me.lblSetByFuncMono.Tag = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMaxValue_No_ToolTip
        Me.lblSetByFuncMono.Text = "ブラック"
        '
        'lblSetBySendColor
        '
        Me.lblSetBySendColor.Location = New System.Drawing.Point(18, 177)
        Me.lblSetBySendColor.Name = "lblSetBySendColor"
        Me.lblSetBySendColor.Size = New System.Drawing.Size(119, 16)
        Me.lblSetBySendColor.TabIndex = 14
        Me.lblSetBySendColor.Tag = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMaxValue_No_ToolTip
        Me.lblSetBySendColor.Text = "カラー"
        '
        'lblSetBySend
        '
        Me.lblSetBySend.Location = New System.Drawing.Point(10, 148)
        Me.lblSetBySend.Name = "lblSetBySend"
        Me.lblSetBySend.Size = New System.Drawing.Size(568, 23)
        Me.lblSetBySend.TabIndex = 15
        Me.lblSetBySend.Tag = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMaxValue_No_ToolTip
        Me.lblSetBySend.Text = "出力許可(送信)"
        '
        'clbEnabled
        '
        Me.clbEnabled.Location = New System.Drawing.Point(247, 91)
        Me.clbEnabled.Name = "clbEnabled"
        Me.clbEnabled.Size = New System.Drawing.Size(364, 92)
        Me.clbEnabled.TabIndex = 5
        Me.clbEnabled.Visible = False
        '
        'txtTrackInfo
        '
        Me.txtTrackInfo.LabelSupplement = "(全角xx字、半角xx字以内)"
        Me.txtTrackInfo.LabelTitle = "部門情報"
        Me.txtTrackInfo.Location = New System.Drawing.Point(8, 58)
        Me.txtTrackInfo.Name = "txtTrackInfo"
        Me.txtTrackInfo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTrackInfo.Size = New System.Drawing.Size(576, 20)
        Me.txtTrackInfo.TabIndex = 3
        '
        'txtPassword
        '
        Me.txtPassword.LabelSupplement = "(全角xx字、半角xx字以内)"
        Me.txtPassword.LabelTitle = "パスワード"
        Me.txtPassword.Location = New System.Drawing.Point(8, 32)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(576, 20)
        Me.txtPassword.TabIndex = 2
        '
        'txtTrackName
        '
        Me.txtTrackName.Location = New System.Drawing.Point(220, 9)
        Me.txtTrackName.MaxLength = 19
        Me.txtTrackName.Name = "txtTrackName"
        Me.txtTrackName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTrackName.Size = New System.Drawing.Size(364, 20)
        Me.txtTrackName.SupplementText = "(全角xx字、半角xx字以内)"
        Me.txtTrackName.TabIndex = 1
        Me.txtTrackName.TextReadOnly = False
        '
        'ctlEnabled
        '
        Me.ctlEnabled.AutoSize = True
        Me.ctlEnabled.Location = New System.Drawing.Point(123, 101)
        Me.ctlEnabled.Name = "ctlEnabled"
        Me.ctlEnabled.Size = New System.Drawing.Size(67, 16)
        Me.ctlEnabled.TabIndex = 16
        Me.ctlEnabled.Text = "編集する"
        Me.ctlEnabled.UseVisualStyleBackColor = True
        '
        'FEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(592, 406)
        Me.Controls.Add(Me.ctlEnabled)
        Me.Controls.Add(Me.lblSetBySendColor)
        Me.Controls.Add(Me.lblSetBySend)
        Me.Controls.Add(Me.lblSetByFuncMono)
        Me.Controls.Add(Me.lblSetByFuncCalor)
        Me.Controls.Add(Me.cmbEnableColorSend)
        Me.Controls.Add(Me.cmbEnableMonoPrint)
        Me.Controls.Add(Me.cmbEnableColorPrint)
        Me.Controls.Add(Me.tbFuncLimit)
        Me.Controls.Add(Me.clbEnabled)
        Me.Controls.Add(Me.txtTrackInfo)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtTrackName)
        Me.Controls.Add(Me.lblSetByFunc)
        Me.Controls.Add(Me.pnlFooter)
        Me.Controls.Add(Me.lblTrackName_Acs)
        Me.hlpTrackEdit.SetHelpKeyword(Me, "/data/ABU2_authTrackEdit.html")
        Me.Name = "FEdit"
        Me.hlpTrackEdit.SetShowHelp(Me, True)
        Me.Text = "FEdit"
        Me.pnlFooter.ResumeLayout(False)
        Me.tbFuncLimit.ResumeLayout(False)
        Me.tabCounterLimit.ResumeLayout(False)
        Me.tabBoxLimit.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
