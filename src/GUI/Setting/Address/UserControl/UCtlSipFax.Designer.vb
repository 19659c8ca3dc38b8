Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlSipFax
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

    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents lblPhoneNumber_Acs As System.Windows.Forms.Label
    Friend WithEvents txtPhoneNumber As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.lblPhoneNumber_Acs = New System.Windows.Forms.Label
        Me.txtPhoneNumber = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.lblPhoneNumber_Acs)
        Me.grpSetting.Controls.Add(Me.txtPhoneNumber)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 196)
        Me.grpSetting.Text = "SIPファクス設定"
        Me.grpSetting.TabIndex = 0
        '
        'lblPhoneNumber_Acs
        '
        Me.lblPhoneNumber_Acs.Location = New System.Drawing.Point(16, 24)
        Me.lblPhoneNumber_Acs.Name = "lblPhoneNumber_Acs"
        Me.lblPhoneNumber_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblPhoneNumber_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPhoneNumber_Acs.Text = "宛先:"
        Me.lblPhoneNumber_Acs.TabIndex = 1
        '
        'txtPhoneNumber
        '
        Me.txtPhoneNumber.Location = New System.Drawing.Point(156, 24)
        Me.txtPhoneNumber.Name = "txtPhoneNumber"
        Me.txtPhoneNumber.Size = New System.Drawing.Size(404, 20)
        Me.txtPhoneNumber.TabIndex = 2
        '
        'UCtlSipFax
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlSipFax"
        Me.Size = New System.Drawing.Size(592, 210)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
