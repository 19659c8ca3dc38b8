Namespace GUI.Setting.Authentication.UserControl
Partial Public Class UCtlReferSetting
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
    Friend WithEvents clbReferGroup As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblReferGroup_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbReferLevel As System.Windows.Forms.ComboBox
    Friend WithEvents lblReferLevel_Acs As System.Windows.Forms.Label
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents chkReferGroupEnable_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkReferLevelEnable_Acs As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        'Windows フォーム デザイナーを使って変更できます。  
        'コード エディターを使って変更しないでください。
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlReferSetting))
        Me.clbReferGroup = New System.Windows.Forms.CheckedListBox
        Me.lblReferGroup_Acs = New System.Windows.Forms.Label
        Me.cmbReferLevel = New System.Windows.Forms.ComboBox
        Me.lblReferLevel_Acs = New System.Windows.Forms.Label
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.chkReferGroupEnable_Acs = New System.Windows.Forms.CheckBox
        Me.chkReferLevelEnable_Acs = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'clbReferGroup
        '
        Me.clbReferGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clbReferGroup.CheckOnClick = True
        Me.clbReferGroup.Location = New System.Drawing.Point(324, 28)
        Me.clbReferGroup.Name = "clbReferGroup"
        Me.clbReferGroup.Size = New System.Drawing.Size(232, 158)
        Me.clbReferGroup.TabIndex = 5
        '
        'lblReferGroup_Acs
        '
        Me.lblReferGroup_Acs.Location = New System.Drawing.Point(2, 32)
        Me.lblReferGroup_Acs.Name = "lblReferGroup_Acs"
        Me.lblReferGroup_Acs.Size = New System.Drawing.Size(194, 24)
        Me.lblReferGroup_Acs.TabIndex = 3
        Me.lblReferGroup_Acs.Text = "参照許可グループ"
        '
        'cmbReferLevel
        '
        Me.cmbReferLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReferLevel.Location = New System.Drawing.Point(324, 4)
        Me.cmbReferLevel.Name = "cmbReferLevel"
        Me.cmbReferLevel.Size = New System.Drawing.Size(232, 20)
        Me.cmbReferLevel.TabIndex = 2
        '
        'lblReferLevel_Acs
        '
        Me.lblReferLevel_Acs.Location = New System.Drawing.Point(2, 4)
        Me.lblReferLevel_Acs.Name = "lblReferLevel_Acs"
        Me.lblReferLevel_Acs.Size = New System.Drawing.Size(194, 24)
        Me.lblReferLevel_Acs.TabIndex = 0
        Me.lblReferLevel_Acs.Text = "参照許可レベル"
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(4, 72)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 65
        Me.pctInformation.TabStop = False
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(28, 72)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(284, 116)
        Me.lblDetail.TabIndex = 6
        Me.lblDetail.Text = "ログイン時に、ここで設定したレベル、もしくは該当するグループが持つレベル以下の宛先を参照" & _
            "できます。レベルは「0」がもっとも許可制限が弱く、「5」が最も強くなります。"
        '
        'chkReferGroupEnable_Acs
        '
        Me.chkReferGroupEnable_Acs.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkReferGroupEnable_Acs.Location = New System.Drawing.Point(200, 32)
        Me.chkReferGroupEnable_Acs.Name = "chkReferGroupEnable_Acs"
        Me.chkReferGroupEnable_Acs.Size = New System.Drawing.Size(116, 24)
        Me.chkReferGroupEnable_Acs.TabIndex = 4
        Me.chkReferGroupEnable_Acs.Text = "設定する"
        Me.chkReferGroupEnable_Acs.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'chkReferLevelEnable_Acs
        '
        Me.chkReferLevelEnable_Acs.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkReferLevelEnable_Acs.Location = New System.Drawing.Point(200, 4)
        Me.chkReferLevelEnable_Acs.Name = "chkReferLevelEnable_Acs"
        Me.chkReferLevelEnable_Acs.Size = New System.Drawing.Size(116, 24)
        Me.chkReferLevelEnable_Acs.TabIndex = 1
        Me.chkReferLevelEnable_Acs.Text = "設定する"
        Me.chkReferLevelEnable_Acs.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'UCtlReferSetting
        '
        Me.Controls.Add(Me.chkReferLevelEnable_Acs)
        Me.Controls.Add(Me.chkReferGroupEnable_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.clbReferGroup)
        Me.Controls.Add(Me.lblReferGroup_Acs)
        Me.Controls.Add(Me.cmbReferLevel)
        Me.Controls.Add(Me.lblReferLevel_Acs)
        Me.Name = "UCtlReferSetting"
        Me.Size = New System.Drawing.Size(560, 192)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
