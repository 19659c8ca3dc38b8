Namespace GUI.Setting.Authentication.Track.Template
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FList
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ttlSelectAuthMode As System.Windows.Forms.ToolTip
    Friend WithEvents hlpSelectAuthMode As System.Windows.Forms.HelpProvider
    Friend WithEvents lblExplain As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents rdoUseTemplate As System.Windows.Forms.RadioButton
    Friend WithEvents rdoUseDefault As System.Windows.Forms.RadioButton
    Friend WithEvents lstAuthTemplate As System.Windows.Forms.ListView

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ttlSelectAuthMode = New System.Windows.Forms.ToolTip(Me.components)
        Me.hlpSelectAuthMode = New System.Windows.Forms.HelpProvider
        Me.lstAuthTemplate = New System.Windows.Forms.ListView
        Me.lblExplain = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnOK = New System.Windows.Forms.Button
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.rdoUseTemplate = New System.Windows.Forms.RadioButton
        Me.rdoUseDefault = New System.Windows.Forms.RadioButton
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'hlpSelectAuthMode
        '
        Me.hlpSelectAuthMode.HelpNamespace = "AdminToolHelp.chm"
        '
        'lstAuthTemplate
        '
        Me.lstAuthTemplate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstAuthTemplate.Location = New System.Drawing.Point(8, 84)
        Me.lstAuthTemplate.Name = "lstAuthTemplate"
        Me.lstAuthTemplate.Size = New System.Drawing.Size(576, 274)
        Me.lstAuthTemplate.TabIndex = 21
        Me.lstAuthTemplate.UseCompatibleStateImageBehavior = False
        '
        'lblExplain
        '
        Me.lblExplain.Location = New System.Drawing.Point(8, 3)
        Me.lblExplain.Name = "lblExplain"
        Me.lblExplain.Size = New System.Drawing.Size(572, 23)
        Me.lblExplain.TabIndex = 25
        Me.lblExplain.Text = "部門のテンプレートを選択して下さい"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnOK)
        Me.Panel1.Controls.Add(Me.lnkHelp)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 369)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(592, 44)
        Me.Panel1.TabIndex = 27
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(358, 11)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 27
        Me.btnOK.Text = "OK"
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(11, 11)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 18)
        Me.lnkHelp.TabIndex = 29
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(474, 11)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 28
        Me.btnCancel.Text = "キャンセル"
        '
        'rdoUseTemplate
        '
        Me.rdoUseTemplate.Location = New System.Drawing.Point(8, 57)
        Me.rdoUseTemplate.Name = "rdoUseTemplate"
        Me.rdoUseTemplate.Size = New System.Drawing.Size(572, 22)
        Me.rdoUseTemplate.TabIndex = 28
        Me.rdoUseTemplate.Text = "テンプレートを使う"
        Me.rdoUseTemplate.UseVisualStyleBackColor = True
        '
        'rdoUseDefault
        '
        Me.rdoUseDefault.Checked = True
        Me.rdoUseDefault.Location = New System.Drawing.Point(8, 30)
        Me.rdoUseDefault.Name = "rdoUseDefault"
        Me.rdoUseDefault.Size = New System.Drawing.Size(572, 22)
        Me.rdoUseDefault.TabIndex = 29
        Me.rdoUseDefault.TabStop = True
        Me.rdoUseDefault.Text = "テンプレートを使わない"
        Me.rdoUseDefault.UseVisualStyleBackColor = True
        '
        'FList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(592, 413)
        Me.Controls.Add(Me.rdoUseTemplate)
        Me.Controls.Add(Me.rdoUseDefault)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lstAuthTemplate)
        Me.Controls.Add(Me.lblExplain)
        Me.hlpSelectAuthMode.SetHelpKeyword(Me, "/data/PSDA_Template.html")
        Me.Name = "FList"
        Me.hlpSelectAuthMode.SetShowHelp(Me, True)
        Me.Text = "FList"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
