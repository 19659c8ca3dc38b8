Namespace GUI.Common
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FWhichIconOrPic
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pnlButtons_No = New System.Windows.Forms.Panel
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.rdbIcon = New System.Windows.Forms.RadioButton
        Me.rdbPic = New System.Windows.Forms.RadioButton
        Me.pnlPic = New System.Windows.Forms.Panel
        Me.btnPic_AcsD = New System.Windows.Forms.Button
        Me.pnlIcon = New System.Windows.Forms.Panel
        Me.btnIconSet_AcsD = New System.Windows.Forms.Button
        Me.pctImage = New System.Windows.Forms.PictureBox
        Me.lblSetImage = New System.Windows.Forms.Label
        Me.imglstIcon = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlButtons_No.SuspendLayout()
        Me.pnlPic.SuspendLayout()
        Me.pnlIcon.SuspendLayout()
        CType(Me.pctImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlButtons_No
        '
        Me.pnlButtons_No.Controls.Add(Me.lnkHelp)
        Me.pnlButtons_No.Controls.Add(Me.btnCancel)
        Me.pnlButtons_No.Controls.Add(Me.btnOK)
        Me.pnlButtons_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons_No.Location = New System.Drawing.Point(0, 289)
        Me.pnlButtons_No.Name = "pnlButtons_No"
        Me.pnlButtons_No.Size = New System.Drawing.Size(472, 44)
        Me.pnlButtons_No.TabIndex = 15
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(12, 16)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 16)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "Help"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(352, 9)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Tag = ""
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(236, 9)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "76187"
        Me.btnOK.Text = "OK"
        '
        'rdbIcon
        '
        Me.rdbIcon.Location = New System.Drawing.Point(14, 94)
        Me.rdbIcon.Name = "rdbIcon"
        Me.rdbIcon.Size = New System.Drawing.Size(110, 42)
        Me.rdbIcon.TabIndex = 0
        Me.rdbIcon.TabStop = True
        Me.rdbIcon.Text = "アイコンを選択する"
        Me.rdbIcon.UseVisualStyleBackColor = True
        '
        'rdbPic
        '
        Me.rdbPic.Location = New System.Drawing.Point(14, 147)
        Me.rdbPic.Name = "rdbPic"
        Me.rdbPic.Size = New System.Drawing.Size(110, 42)
        Me.rdbPic.TabIndex = 1
        Me.rdbPic.TabStop = True
        Me.rdbPic.Text = "写真を選択します"
        Me.rdbPic.UseVisualStyleBackColor = True
        '
        'pnlPic
        '
        Me.pnlPic.Controls.Add(Me.btnPic_AcsD)
        Me.pnlPic.Location = New System.Drawing.Point(130, 144)
        Me.pnlPic.Name = "pnlPic"
        Me.pnlPic.Size = New System.Drawing.Size(330, 51)
        Me.pnlPic.TabIndex = 18
        '
        'btnPic_AcsD
        '
        Me.btnPic_AcsD.Location = New System.Drawing.Point(3, 13)
        Me.btnPic_AcsD.Name = "btnPic_AcsD"
        Me.btnPic_AcsD.Size = New System.Drawing.Size(108, 23)
        Me.btnPic_AcsD.TabIndex = 4
        Me.btnPic_AcsD.Text = "参照"
        '
        'pnlIcon
        '
        Me.pnlIcon.Controls.Add(Me.btnIconSet_AcsD)
        Me.pnlIcon.Location = New System.Drawing.Point(130, 91)
        Me.pnlIcon.Name = "pnlIcon"
        Me.pnlIcon.Size = New System.Drawing.Size(330, 47)
        Me.pnlIcon.TabIndex = 19
        '
        'btnIconSet_AcsD
        '
        Me.btnIconSet_AcsD.Location = New System.Drawing.Point(3, 13)
        Me.btnIconSet_AcsD.Name = "btnIconSet_AcsD"
        Me.btnIconSet_AcsD.Size = New System.Drawing.Size(108, 23)
        Me.btnIconSet_AcsD.TabIndex = 2
        Me.btnIconSet_AcsD.Text = "設定"
        '
        'pctImage
        '
        Me.pctImage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pctImage.Location = New System.Drawing.Point(14, 35)
        Me.pctImage.Name = "pctImage"
        Me.pctImage.Size = New System.Drawing.Size(48, 48)
        Me.pctImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctImage.TabIndex = 20
        Me.pctImage.TabStop = False
        '
        'lblSetImage
        '
        Me.lblSetImage.AutoSize = True
        Me.lblSetImage.Location = New System.Drawing.Point(12, 9)
        Me.lblSetImage.Name = "lblSetImage"
        Me.lblSetImage.Size = New System.Drawing.Size(127, 12)
        Me.lblSetImage.TabIndex = 21
        Me.lblSetImage.Text = "現在設定しているイメージ"
        '
        'imglstIcon
        '
        Me.imglstIcon.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imglstIcon.ImageSize = New System.Drawing.Size(48, 48)
        Me.imglstIcon.TransparentColor = System.Drawing.Color.Transparent
        '
        'FWhichIconOrPic
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(472, 333)
        Me.Controls.Add(Me.lblSetImage)
        Me.Controls.Add(Me.pctImage)
        Me.Controls.Add(Me.pnlIcon)
        Me.Controls.Add(Me.pnlPic)
        Me.Controls.Add(Me.rdbPic)
        Me.Controls.Add(Me.rdbIcon)
        Me.Controls.Add(Me.pnlButtons_No)
        Me.HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressEdit.html#Photo")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FWhichIconOrPic"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "FWhichIconOrPic"
        Me.pnlButtons_No.ResumeLayout(False)
        Me.pnlPic.ResumeLayout(False)
        Me.pnlIcon.ResumeLayout(False)
        CType(Me.pctImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlButtons_No As System.Windows.Forms.Panel
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Protected WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents rdbIcon As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPic As System.Windows.Forms.RadioButton
    Friend WithEvents pnlPic As System.Windows.Forms.Panel
    Friend WithEvents pnlIcon As System.Windows.Forms.Panel
    Friend WithEvents btnIconSet_AcsD As System.Windows.Forms.Button
    Friend WithEvents btnPic_AcsD As System.Windows.Forms.Button
    Friend WithEvents pctImage As System.Windows.Forms.PictureBox
    Friend WithEvents lblSetImage As System.Windows.Forms.Label
    Friend WithEvents imglstIcon As System.Windows.Forms.ImageList
End Class
End Namespace
