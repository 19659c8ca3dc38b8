Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlDetailButton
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents btnConnect_Acs As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblLoginName As System.Windows.Forms.Label
    Friend WithEvents lblDomainName As System.Windows.Forms.Label
    Friend WithEvents txtLoginName As TextBox
    Friend WithEvents txtDomainName As TextBox
    Friend WithEvents pctInformation As PictureBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlDetailButton))
        Me.lblDetail = New System.Windows.Forms.TextBox()
        Me.pctInformation = New System.Windows.Forms.PictureBox()
        Me.btnConnect_Acs = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblLoginName = New System.Windows.Forms.Label()
        Me.lblDomainName = New System.Windows.Forms.Label()
        Me.txtLoginName = New System.Windows.Forms.TextBox()
        Me.txtDomainName = New System.Windows.Forms.TextBox()
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 116)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(520, 68)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "上記までで設定されたLDAPサーバに対して接続テストを行います。"
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 116)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 92
        Me.pctInformation.TabStop = False
        '
        'btnConnect_Acs
        '
        Me.btnConnect_Acs.Location = New System.Drawing.Point(250, 68)
        Me.btnConnect_Acs.Name = "btnConnect_Acs"
        Me.btnConnect_Acs.Size = New System.Drawing.Size(144, 29)
        Me.btnConnect_Acs.TabIndex = 98
        Me.btnConnect_Acs.Text = "接続テスト(&T)"
        Me.btnConnect_Acs.UseVisualStyleBackColor = True
        '
        'lblLoginName
        '
        Me.lblLoginName.AutoSize = True
        Me.lblLoginName.Enabled = False
        Me.lblLoginName.Location = New System.Drawing.Point(14, 19)
        Me.lblLoginName.Name = "lblLoginName"
        Me.lblLoginName.Size = New System.Drawing.Size(146, 12)
        Me.lblLoginName.TabIndex = 95
        Me.lblLoginName.Text = "Nombre de inicio de sesi?n:"
        '
        'lblDomainName
        '
        Me.lblDomainName.AutoSize = True
        Me.lblDomainName.Enabled = False
        Me.lblDomainName.Location = New System.Drawing.Point(14, 44)
        Me.lblDomainName.Name = "lblDomainName"
        Me.lblDomainName.Size = New System.Drawing.Size(92, 12)
        Me.lblDomainName.TabIndex = 97
        Me.lblDomainName.Text = "&Nom de domaine:"
        '
        'txtLoginName
        '
        Me.txtLoginName.Location = New System.Drawing.Point(166, 18)
        Me.txtLoginName.Name = "txtLoginName"
        Me.txtLoginName.Size = New System.Drawing.Size(228, 19)
        Me.txtLoginName.TabIndex = 99
        '
        'txtDomainName
        '
        Me.txtDomainName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDomainName.Location = New System.Drawing.Point(166, 43)
        Me.txtDomainName.Name = "txtDomainName"
        Me.txtDomainName.ShortcutsEnabled = False
        Me.txtDomainName.Size = New System.Drawing.Size(228, 19)
        Me.txtDomainName.TabIndex = 100
        '
        'UCtlDetailButton
        '
        Me.Controls.Add(Me.txtDomainName)
        Me.Controls.Add(Me.txtLoginName)
        Me.Controls.Add(Me.lblDomainName)
        Me.Controls.Add(Me.lblLoginName)
        Me.Controls.Add(Me.btnConnect_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Name = "UCtlDetailButton"
        Me.Size = New System.Drawing.Size(576, 190)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
