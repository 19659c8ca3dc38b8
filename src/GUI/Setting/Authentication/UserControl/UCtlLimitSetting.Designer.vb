Imports System.Windows.forms
Imports System.Drawing

Namespace GUI.Setting.Authentication.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlLimitSetting
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents chkSetting_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblLimitValue As System.Windows.Forms.Label
    Friend WithEvents lblMaxValue As System.Windows.Forms.Label
    Friend WithEvents lblCounterValue As System.Windows.Forms.Label
    Friend WithEvents txtSettingLimitValue As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkSetting_Acs = New System.Windows.Forms.CheckBox
        Me.lblLimitValue = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.lblMaxValue = New System.Windows.Forms.Label
        Me.txtSettingLimitValue = New System.Windows.Forms.TextBox
        Me.lblCounterValue = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'chkSetting_Acs
        '
        Me.chkSetting_Acs.Location = New System.Drawing.Point(200, 0)
        Me.chkSetting_Acs.Name = "chkSetting_Acs"
        Me.chkSetting_Acs.Size = New System.Drawing.Size(116, 20)
        Me.chkSetting_Acs.TabIndex = 2
        Me.chkSetting_Acs.Tag = "40750"
        Me.chkSetting_Acs.Text = "設定する"
        '
        'lblLimitValue
        '
        Me.lblLimitValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLimitValue.Location = New System.Drawing.Point(108, 0)
        Me.lblLimitValue.Name = "lblLimitValue"
        Me.lblLimitValue.Size = New System.Drawing.Size(64, 20)
        Me.lblLimitValue.TabIndex = 1
        Me.lblLimitValue.Text = "123456789"
        Me.lblLimitValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(4, 0)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(100, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "トータル"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMaxValue
        '
        Me.lblMaxValue.Location = New System.Drawing.Point(384, 0)
        Me.lblMaxValue.Name = "lblMaxValue"
        Me.lblMaxValue.Size = New System.Drawing.Size(100, 20)
        Me.lblMaxValue.TabIndex = 4
        Me.lblMaxValue.Tag = ""
        Me.lblMaxValue.Text = "(0-999999999)"
        Me.lblMaxValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSettingLimitValue
        '
        Me.txtSettingLimitValue.Location = New System.Drawing.Point(316, 0)
        Me.txtSettingLimitValue.Name = "txtSettingLimitValue"
        Me.txtSettingLimitValue.Size = New System.Drawing.Size(64, 19)
        Me.txtSettingLimitValue.TabIndex = 3
        Me.txtSettingLimitValue.Text = "123456789"
        Me.txtSettingLimitValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCounterValue
        '
        Me.lblCounterValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCounterValue.Location = New System.Drawing.Point(488, 0)
        Me.lblCounterValue.Name = "lblCounterValue"
        Me.lblCounterValue.Size = New System.Drawing.Size(64, 20)
        Me.lblCounterValue.TabIndex = 5
        Me.lblCounterValue.Text = "123456789"
        Me.lblCounterValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UCtlLimitSetting
        '
        Me.Controls.Add(Me.chkSetting_Acs)
        Me.Controls.Add(Me.lblLimitValue)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblMaxValue)
        Me.Controls.Add(Me.txtSettingLimitValue)
        Me.Controls.Add(Me.lblCounterValue)
        Me.Name = "UCtlLimitSetting"
        Me.Size = New System.Drawing.Size(560, 22)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
