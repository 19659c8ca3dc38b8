Namespace GUI.Main.ChangeAuthMode
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWizardMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ttpWizardBase As System.Windows.Forms.ToolTip
    Protected WithEvents pnlHeader_No As System.Windows.Forms.Panel
    Friend WithEvents lblProcess_No As System.Windows.Forms.Label
    Protected WithEvents lblTitle_No As System.Windows.Forms.Label
    Friend WithEvents pnlFooter_No As System.Windows.Forms.Panel
    Friend WithEvents pnlClient_No As System.Windows.Forms.Panel
    Friend WithEvents btnBack_Acs As System.Windows.Forms.Button
    Friend WithEvents btnNext_Acs As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ttpWizardBase = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnBack_Acs = New System.Windows.Forms.Button
        Me.btnNext_Acs = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.pnlHeader_No = New System.Windows.Forms.Panel
        Me.lblProcess_No = New System.Windows.Forms.Label
        Me.lblTitle_No = New System.Windows.Forms.Label
        Me.pnlFooter_No = New System.Windows.Forms.Panel
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.pnlClient_No = New System.Windows.Forms.Panel
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.pnlHeader_No.SuspendLayout()
        Me.pnlFooter_No.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnBack_Acs
        '
        Me.btnBack_Acs.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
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
        Me.btnNext_Acs.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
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
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(474, 15)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Tag = "02394"
        Me.btnCancel.Text = "キャンセル"
        Me.ttpWizardBase.SetToolTip(Me.btnCancel, "40003")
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
        Me.lblProcess_No.Text = " 2/4"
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
        Me.lblTitle_No.Text = "タイトル"
        '
        'pnlFooter_No
        '
        Me.pnlFooter_No.Controls.Add(Me.btnBack_Acs)
        Me.pnlFooter_No.Controls.Add(Me.btnNext_Acs)
        Me.pnlFooter_No.Controls.Add(Me.btnCancel)
        Me.pnlFooter_No.Controls.Add(Me.lnkHelp)
        Me.pnlFooter_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFooter_No.Location = New System.Drawing.Point(0, 367)
        Me.pnlFooter_No.Name = "pnlFooter_No"
        Me.pnlFooter_No.Size = New System.Drawing.Size(594, 48)
        Me.pnlFooter_No.TabIndex = 2
        '
        'lnkHelp
        '
        Me.lnkHelp.Location = New System.Drawing.Point(12, 15)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(84, 20)
        Me.lnkHelp.TabIndex = 3
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Text = "ヘルプ(F1)"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlClient_No
        '
        Me.pnlClient_No.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlClient_No.Location = New System.Drawing.Point(0, 48)
        Me.pnlClient_No.Name = "pnlClient_No"
        Me.pnlClient_No.Size = New System.Drawing.Size(594, 319)
        Me.pnlClient_No.TabIndex = 1
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "AdminToolHelp.chm"
        '
        'FWizardMain
        '
        Me.AcceptButton = Me.btnNext_Acs
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(594, 415)
        Me.Controls.Add(Me.pnlClient_No)
        Me.Controls.Add(Me.pnlHeader_No)
        Me.Controls.Add(Me.pnlFooter_No)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceModeChange.html")
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FWizardMain"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.Text = "認証モード変更ウィザード"
        Me.pnlHeader_No.ResumeLayout(False)
        Me.pnlFooter_No.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
