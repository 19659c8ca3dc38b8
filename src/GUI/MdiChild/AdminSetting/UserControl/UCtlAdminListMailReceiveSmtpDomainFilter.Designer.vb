Namespace GUI.MdiChild.AdminSetting.UserControl
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class UCtlAdminListMailReceiveSmtpDomainFilter
        Inherits System.Windows.Forms.UserControl

        'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Windows フォーム デザイナーで必要です。
        Private components As System.ComponentModel.IContainer

        Friend WithEvents lblDetail As System.Windows.Forms.TextBox
        Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
        Friend WithEvents lstSetting As System.Windows.Forms.ListView
        Friend WithEvents btnDelete_Acs As System.Windows.Forms.Button
        Friend WithEvents btnEdit_AcsD As System.Windows.Forms.Button
        Friend WithEvents btnAdd_AcsD As System.Windows.Forms.Button
        Friend WithEvents EditContextMenu As System.Windows.Forms.ContextMenu
        Friend WithEvents ctmLine1 As System.Windows.Forms.MenuItem
        Friend WithEvents ctmRemove As System.Windows.Forms.MenuItem
        Friend WithEvents lblCount As System.Windows.Forms.Label
        Friend WithEvents ctmEdit_AcsD As System.Windows.Forms.MenuItem
        Friend WithEvents chkEnable_Acs As System.Windows.Forms.CheckBox

        'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
        'Windows フォーム デザイナーを使用して変更できます。  
        'コード エディターを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminListMailReceiveSmtpDomainFilter))
            Me.lblDetail = New System.Windows.Forms.TextBox()
            Me.pctInformation = New System.Windows.Forms.PictureBox()
            Me.lstSetting = New System.Windows.Forms.ListView()
            Me.btnDelete_Acs = New System.Windows.Forms.Button()
            Me.btnEdit_AcsD = New System.Windows.Forms.Button()
            Me.btnAdd_AcsD = New System.Windows.Forms.Button()
            Me.EditContextMenu = New System.Windows.Forms.ContextMenu()
            Me.ctmEdit_AcsD = New System.Windows.Forms.MenuItem()
            Me.ctmLine1 = New System.Windows.Forms.MenuItem()
            Me.ctmRemove = New System.Windows.Forms.MenuItem()
            Me.lblCount = New System.Windows.Forms.Label()
            Me.chkEnable_Acs = New System.Windows.Forms.CheckBox()
            Me.SuspendLayout()
            '
            'lblDetail
            '
            Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
            Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.lblDetail.Location = New System.Drawing.Point(40, 148)
            Me.lblDetail.Multiline = True
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.ReadOnly = True
            Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            Me.lblDetail.Size = New System.Drawing.Size(520, 36)
            Me.lblDetail.TabIndex = 6
            Me.lblDetail.Text = ""
            '
            'pctInformation
            '
            Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
            Me.pctInformation.Location = New System.Drawing.Point(16, 148)
            Me.pctInformation.Name = "pctInformation"
            Me.pctInformation.Size = New System.Drawing.Size(16, 16)
            Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
            Me.pctInformation.TabIndex = 85
            Me.pctInformation.TabStop = False
            '
            'lstSetting
            '
            Me.lstSetting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lstSetting.Location = New System.Drawing.Point(16, 24)
            Me.lstSetting.Name = "lstSetting"
            Me.lstSetting.Size = New System.Drawing.Size(384, 112)
            Me.lstSetting.TabIndex = 2
            '
            'btnDelete_Acs
            '
            Me.btnDelete_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.btnDelete_Acs.Image = CType(resources.GetObject("btnDelete_Acs.Image"), System.Drawing.Image)
            Me.btnDelete_Acs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnDelete_Acs.Location = New System.Drawing.Point(416, 64)
            Me.btnDelete_Acs.Name = "btnDelete_Acs"
            Me.btnDelete_Acs.Size = New System.Drawing.Size(144, 29)
            Me.btnDelete_Acs.TabIndex = 5
            Me.btnDelete_Acs.Text = "削除"
            '
            'btnEdit_AcsD
            '
            Me.btnEdit_AcsD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.btnEdit_AcsD.Image = CType(resources.GetObject("btnEdit_AcsD.Image"), System.Drawing.Image)
            Me.btnEdit_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnEdit_AcsD.Location = New System.Drawing.Point(416, 24)
            Me.btnEdit_AcsD.Name = "btnEdit_AcsD"
            Me.btnEdit_AcsD.Size = New System.Drawing.Size(144, 29)
            Me.btnEdit_AcsD.TabIndex = 4
            Me.btnEdit_AcsD.Tag = "02721"
            Me.btnEdit_AcsD.Text = "編集..."
            '
            'btnAdd_AcsD
            '
            Me.btnAdd_AcsD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.btnAdd_AcsD.Image = CType(resources.GetObject("btnAdd_AcsD.Image"), System.Drawing.Image)
            Me.btnAdd_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.btnAdd_AcsD.Location = New System.Drawing.Point(416, 104)
            Me.btnAdd_AcsD.Name = "btnAdd_AcsD"
            Me.btnAdd_AcsD.Size = New System.Drawing.Size(144, 29)
            Me.btnAdd_AcsD.TabIndex = 3
            Me.btnAdd_AcsD.Tag = "76187"
            Me.btnAdd_AcsD.Text = "追加..."
            '
            'EditContextMenu
            '
            Me.EditContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ctmEdit_AcsD, Me.ctmLine1, Me.ctmRemove})
            '
            'ctmEdit_AcsD
            '
            Me.ctmEdit_AcsD.Index = 0
            Me.ctmEdit_AcsD.Text = "Edit"
            '
            'ctmLine1
            '
            Me.ctmLine1.Index = 1
            Me.ctmLine1.Text = "-"
            '
            'ctmRemove
            '
            Me.ctmRemove.Index = 2
            Me.ctmRemove.Text = "Delete"
            '
            'lblCount
            '
            Me.lblCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblCount.Location = New System.Drawing.Point(496, 116)
            Me.lblCount.Name = "lblCount"
            Me.lblCount.Size = New System.Drawing.Size(68, 24)
            Me.lblCount.TabIndex = 1
            Me.lblCount.Text = "( xx / xx )"
            Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'chkEnable_Acs
            '
            Me.chkEnable_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.chkEnable_Acs.Location = New System.Drawing.Point(16, 1)
            Me.chkEnable_Acs.Name = "chkEnable_Acs"
            Me.chkEnable_Acs.Size = New System.Drawing.Size(556, 20)
            Me.chkEnable_Acs.TabIndex = 86
            Me.chkEnable_Acs.Text = "CheckBox1"
            '
            'UCtlAdminListMailReceiveSmtpDomainFilter
            '
            Me.Controls.Add(Me.chkEnable_Acs)
            Me.Controls.Add(Me.lblCount)
            Me.Controls.Add(Me.btnDelete_Acs)
            Me.Controls.Add(Me.btnEdit_AcsD)
            Me.Controls.Add(Me.btnAdd_AcsD)
            Me.Controls.Add(Me.lstSetting)
            Me.Controls.Add(Me.lblDetail)
            Me.Controls.Add(Me.pctInformation)
            Me.Name = "UCtlAdminListMailReceiveSmtpDomainFilter"
            Me.Size = New System.Drawing.Size(576, 190)
            Me.ResumeLayout(False)

        End Sub
    End Class
End Namespace
