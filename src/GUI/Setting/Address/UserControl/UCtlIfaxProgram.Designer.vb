Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlIfaxProgram
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents txtAddress As UserComponent.PsaInputText
    Friend WithEvents chkIfaxSetting As System.Windows.Forms.CheckBox
    Friend WithEvents cmbComp As System.Windows.Forms.ComboBox
    Friend WithEvents lblComp_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbSize As System.Windows.Forms.ComboBox
    Friend WithEvents lblSize_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbReso As System.Windows.Forms.ComboBox
    Friend WithEvents lblReso_Acs As System.Windows.Forms.Label
    Friend WithEvents lblIfaxAddress_Acs As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.cmbReso = New System.Windows.Forms.ComboBox()
        Me.lblReso_Acs = New System.Windows.Forms.Label()
        Me.cmbSize = New System.Windows.Forms.ComboBox()
        Me.lblSize_Acs = New System.Windows.Forms.Label()
        Me.cmbComp = New System.Windows.Forms.ComboBox()
        Me.lblComp_Acs = New System.Windows.Forms.Label()
        Me.chkIfaxSetting = New System.Windows.Forms.CheckBox()
        Me.txtAddress = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText()
        Me.lblIfaxAddress_Acs = New System.Windows.Forms.Label()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSetting.Controls.Add(Me.cmbReso)
        Me.grpSetting.Controls.Add(Me.lblReso_Acs)
        Me.grpSetting.Controls.Add(Me.cmbSize)
        Me.grpSetting.Controls.Add(Me.lblSize_Acs)
        Me.grpSetting.Controls.Add(Me.cmbComp)
        Me.grpSetting.Controls.Add(Me.lblComp_Acs)
        Me.grpSetting.Controls.Add(Me.chkIfaxSetting)
        Me.grpSetting.Controls.Add(Me.txtAddress)
        Me.grpSetting.Controls.Add(Me.lblIfaxAddress_Acs)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 196)
        Me.grpSetting.TabIndex = 0
        Me.grpSetting.TabStop = False
        Me.grpSetting.Text = "インターネットファクス設定"
        '
        'cmbReso
        '
        Me.cmbReso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbReso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReso.Location = New System.Drawing.Point(204, 140)
        Me.cmbReso.Name = "cmbReso"
        Me.cmbReso.Size = New System.Drawing.Size(356, 20)
        Me.cmbReso.TabIndex = 8
        '
        'lblReso_Acs
        '
        Me.lblReso_Acs.Location = New System.Drawing.Point(52, 140)
        Me.lblReso_Acs.Name = "lblReso_Acs"
        Me.lblReso_Acs.Size = New System.Drawing.Size(148, 28)
        Me.lblReso_Acs.TabIndex = 7
        Me.lblReso_Acs.Text = "Label1"
        '
        'cmbSize
        '
        Me.cmbSize.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSize.Location = New System.Drawing.Point(204, 112)
        Me.cmbSize.Name = "cmbSize"
        Me.cmbSize.Size = New System.Drawing.Size(356, 20)
        Me.cmbSize.TabIndex = 6
        '
        'lblSize_Acs
        '
        Me.lblSize_Acs.Location = New System.Drawing.Point(52, 112)
        Me.lblSize_Acs.Name = "lblSize_Acs"
        Me.lblSize_Acs.Size = New System.Drawing.Size(148, 28)
        Me.lblSize_Acs.TabIndex = 5
        Me.lblSize_Acs.Text = "Label1"
        '
        'cmbComp
        '
        Me.cmbComp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbComp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbComp.Location = New System.Drawing.Point(204, 84)
        Me.cmbComp.Name = "cmbComp"
        Me.cmbComp.Size = New System.Drawing.Size(356, 20)
        Me.cmbComp.TabIndex = 4
        '
        'lblComp_Acs
        '
        Me.lblComp_Acs.Location = New System.Drawing.Point(52, 84)
        Me.lblComp_Acs.Name = "lblComp_Acs"
        Me.lblComp_Acs.Size = New System.Drawing.Size(148, 28)
        Me.lblComp_Acs.TabIndex = 3
        Me.lblComp_Acs.Text = "Label1"
        '
        'chkIfaxSetting
        '
        Me.chkIfaxSetting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkIfaxSetting.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkIfaxSetting.Location = New System.Drawing.Point(36, 56)
        Me.chkIfaxSetting.Name = "chkIfaxSetting"
        Me.chkIfaxSetting.Size = New System.Drawing.Size(524, 26)
        Me.chkIfaxSetting.TabIndex = 2
        Me.chkIfaxSetting.Text = "インターネットファクス設定する"
        Me.chkIfaxSetting.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtAddress
        '
        Me.txtAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddress.Location = New System.Drawing.Point(204, 24)
        Me.txtAddress.MaxLength = 32767
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAddress.Size = New System.Drawing.Size(356, 20)
        Me.txtAddress.SupplementText = "Label1"
        Me.txtAddress.TabIndex = 1
        '
        'lblIfaxAddress_Acs
        '
        Me.lblIfaxAddress_Acs.Location = New System.Drawing.Point(16, 24)
        Me.lblIfaxAddress_Acs.Name = "lblIfaxAddress_Acs"
        Me.lblIfaxAddress_Acs.Size = New System.Drawing.Size(184, 28)
        Me.lblIfaxAddress_Acs.TabIndex = 0
        Me.lblIfaxAddress_Acs.Text = "E-mailアドレス:"
        '
        'UCtlIfaxProgram
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlIfaxProgram"
        Me.Size = New System.Drawing.Size(592, 210)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
