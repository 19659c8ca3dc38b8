Namespace GUI.Main.AuthRestore
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuthRestoreWizard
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlHeader_No = New System.Windows.Forms.Panel()
        Me.lblProcess_No = New System.Windows.Forms.Label()
        Me.lblTitle_No = New System.Windows.Forms.Label()
        Me.pnlFooter_No = New System.Windows.Forms.Panel()
        Me.btnBack_Acs = New System.Windows.Forms.Button()
        Me.btnNext_Acs = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ttpWizardBase = New System.Windows.Forms.ToolTip(Me.components)
        Me.hlpWizardBase = New System.Windows.Forms.HelpProvider()
        Me.pnlClient_No = New System.Windows.Forms.Panel()
        Me.pnlHeader_No.SuspendLayout()
        Me.pnlFooter_No.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlHeader_No
        '
        Me.pnlHeader_No.BackColor = System.Drawing.SystemColors.Window
        Me.pnlHeader_No.Controls.Add(Me.lblProcess_No)
        Me.pnlHeader_No.Controls.Add(Me.lblTitle_No)
        Me.pnlHeader_No.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader_No.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader_No.Name = "pnlHeader_No"
        Me.pnlHeader_No.Size = New System.Drawing.Size(594, 48)
        Me.pnlHeader_No.TabIndex = 0
        '
        'lblProcess_No
        '
        Me.lblProcess_No.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProcess_No.Location = New System.Drawing.Point(536, 4)
        Me.lblProcess_No.Name = "lblProcess_No"
        Me.lblProcess_No.Size = New System.Drawing.Size(56, 40)
        Me.lblProcess_No.TabIndex = 1
        Me.lblProcess_No.Tag = "02591"
        Me.lblProcess_No.Text = "88 / 88"
        Me.lblProcess_No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle_No
        '
        Me.lblTitle_No.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle_No.Location = New System.Drawing.Point(4, 4)
        Me.lblTitle_No.Name = "lblTitle_No"
        Me.lblTitle_No.Size = New System.Drawing.Size(530, 40)
        Me.lblTitle_No.TabIndex = 0
        Me.lblTitle_No.Tag = "02971"
        Me.lblTitle_No.Text = "認証設定の復元ウィザード"
        '
        'pnlFooter_No
        '
        Me.pnlFooter_No.Controls.Add(Me.btnBack_Acs)
        Me.pnlFooter_No.Controls.Add(Me.btnNext_Acs)
        Me.pnlFooter_No.Controls.Add(Me.btnCancel)
        Me.pnlFooter_No.Controls.Add(Me.LinkLabel1)
        Me.pnlFooter_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFooter_No.Location = New System.Drawing.Point(0, 367)
        Me.pnlFooter_No.Name = "pnlFooter_No"
        Me.pnlFooter_No.Size = New System.Drawing.Size(594, 48)
        Me.pnlFooter_No.TabIndex = 2
        '
        'btnBack_Acs
        '
        Me.btnBack_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack_Acs.Location = New System.Drawing.Point(228, 15)
        Me.btnBack_Acs.Name = "btnBack_Acs"
        Me.btnBack_Acs.Size = New System.Drawing.Size(108, 23)
        Me.btnBack_Acs.TabIndex = 1
        Me.btnBack_Acs.Tag = "02071"
        Me.btnBack_Acs.Text = "戻る(&B)"
        Me.ttpWizardBase.SetToolTip(Me.btnBack_Acs, "40002")
        '
        'btnNext_Acs
        '
        Me.btnNext_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext_Acs.Location = New System.Drawing.Point(338, 15)
        Me.btnNext_Acs.Name = "btnNext_Acs"
        Me.btnNext_Acs.Size = New System.Drawing.Size(108, 23)
        Me.btnNext_Acs.TabIndex = 0
        Me.btnNext_Acs.Tag = "02831"
        Me.btnNext_Acs.Text = "次へ(&N)"
        Me.ttpWizardBase.SetToolTip(Me.btnNext_Acs, "40001")
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(474, 15)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Tag = "02394"
        Me.btnCancel.Text = "キャンセル"
        Me.ttpWizardBase.SetToolTip(Me.btnCancel, "40003")
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 15)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(84, 20)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "ヘルプ(F1)"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hlpWizardBase
        '
        Me.hlpWizardBase.HelpNamespace = "AdminToolHelp.chm"
        '
        'pnlClient_No
        '
        Me.pnlClient_No.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlClient_No.Location = New System.Drawing.Point(0, 48)
        Me.pnlClient_No.Name = "pnlClient_No"
        Me.pnlClient_No.Size = New System.Drawing.Size(594, 319)
        Me.pnlClient_No.TabIndex = 1
        '
        'AuthRestoreWizard
        '
        Me.AcceptButton = Me.btnNext_Acs
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(594, 415)
        Me.Controls.Add(Me.pnlClient_No)
        Me.Controls.Add(Me.pnlFooter_No)
        Me.Controls.Add(Me.pnlHeader_No)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AuthRestoreWizard"
        Me.ShowInTaskbar = False
        Me.Text = "認証設定の復元"
        Me.pnlHeader_No.ResumeLayout(False)
        Me.pnlFooter_No.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents pnlHeader_No As System.Windows.Forms.Panel
    Friend WithEvents pnlFooter_No As System.Windows.Forms.Panel
    Friend WithEvents ttpWizardBase As System.Windows.Forms.ToolTip
    Private WithEvents hlpWizardBase As System.Windows.Forms.HelpProvider
    Friend WithEvents pnlClient_No As System.Windows.Forms.Panel
    Friend WithEvents btnBack_Acs As System.Windows.Forms.Button
    Friend WithEvents btnNext_Acs As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblProcess_No As System.Windows.Forms.Label
    Protected WithEvents lblTitle_No As System.Windows.Forms.Label

End Class
End Namespace
