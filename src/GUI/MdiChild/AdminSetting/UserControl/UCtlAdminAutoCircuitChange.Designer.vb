Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminAutoCircuitChange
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkAutoCircuitChange_Acs = New System.Windows.Forms.CheckBox
        Me.chkSound_Acs = New System.Windows.Forms.CheckBox
        Me.lblCallTime_Acs = New System.Windows.Forms.Label
        Me.cmbCallTime = New System.Windows.Forms.ComboBox
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'chkAutoCircuitChange_Acs
        '
        Me.chkAutoCircuitChange_Acs.Text = "自動回線切替を使用する"
        Me.chkAutoCircuitChange_Acs.Location = New System.Drawing.Point(16, 8)
        Me.chkAutoCircuitChange_Acs.Name = "chkAutoCircuitChange_Acs"
        Me.chkAutoCircuitChange_Acs.Size = New System.Drawing.Size(544, 20)
        Me.chkAutoCircuitChange_Acs.TabIndex = 0
        '
        'chkSound_Acs
        '
        Me.chkSound_Acs.Text = "外付け電話の呼出音を鳴らす"
        Me.chkSound_Acs.Location = New System.Drawing.Point(16, 36)
        Me.chkSound_Acs.Name = "chkSound_Acs"
        Me.chkSound_Acs.Size = New System.Drawing.Size(544, 20)
        Me.chkSound_Acs.TabIndex = 1
        '
        'lblCallTime_Acs
        '
        Me.lblCallTime_Acs.Text = "呼出時間"
        Me.lblCallTime_Acs.Location = New System.Drawing.Point(16, 68)
        Me.lblCallTime_Acs.Name = "lblCallTime_Acs"
        Me.lblCallTime_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblCallTime_Acs.TabIndex = 2
        '
        'cmbCallTime
        '
        Me.cmbCallTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCallTime.Location = New System.Drawing.Point(168, 64)
        Me.cmbCallTime.Name = "cmbCallTime"
        Me.cmbCallTime.Size = New System.Drawing.Size(200, 20)
        Me.cmbCallTime.TabIndex = 3
        '
        'lblDetail
        '
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Multiline = True
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.Text = ""
        Me.lblDetail.Location = New System.Drawing.Point(40, 120)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(520, 64)
        Me.lblDetail.TabIndex = 4
        '
        'UCtlAdminAutoCircuitChange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkAutoCircuitChange_Acs)
        Me.Controls.Add(Me.chkSound_Acs)
        Me.Controls.Add(Me.lblCallTime_Acs)
        Me.Controls.Add(Me.cmbCallTime)
        Me.Controls.Add(Me.lblDetail)
        Me.Name = "UCtlAdminAutoCircuitChange"
        Me.Size = New System.Drawing.Size(576, 192)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkAutoCircuitChange_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkSound_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblCallTime_Acs As System.Windows.Forms.Label
    Friend WithEvents cmbCallTime As System.Windows.Forms.ComboBox
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
End Class
End Namespace
