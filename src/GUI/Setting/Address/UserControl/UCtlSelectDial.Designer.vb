Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlSelectDial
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
    Friend WithEvents lblAbbrNo_Acs As System.Windows.Forms.Label
    Friend WithEvents txtAbbrNo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents btnSelect_AcsD As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.lblAbbrNo_Acs = New System.Windows.Forms.Label
        Me.txtAbbrNo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.btnSelect_AcsD = New System.Windows.Forms.Button
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.lblAbbrNo_Acs)
        Me.grpSetting.Controls.Add(Me.txtAbbrNo)
        Me.grpSetting.Controls.Add(Me.btnSelect_AcsD)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 196)
        Me.grpSetting.Text = "短縮宛先設定"
        Me.grpSetting.TabIndex = 0
        '
        'lblAbbrNo_Acs
        '
        Me.lblAbbrNo_Acs.Location = New System.Drawing.Point(16, 24)
        Me.lblAbbrNo_Acs.Name = "lblAbbrNo_Acs"
        Me.lblAbbrNo_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblAbbrNo_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAbbrNo_Acs.Text = "短縮番号:"
        Me.lblAbbrNo_Acs.TabIndex = 1
        '
        'txtAbbrNo
        '
        Me.txtAbbrNo.Location = New System.Drawing.Point(156, 24)
        Me.txtAbbrNo.Name = "txtAbbrNo"
        Me.txtAbbrNo.Size = New System.Drawing.Size(160, 20)
        Me.txtAbbrNo.TabIndex = 2
        '
        'btnSelect_AcsD
        '
        Me.btnSelect_AcsD.Location = New System.Drawing.Point(324, 22)
        Me.btnSelect_AcsD.Name = "btnSelect_AcsD"
        Me.btnSelect_AcsD.Size = New System.Drawing.Size(120, 24)
        Me.btnSelect_AcsD.Text = "一覧から選択..."
        Me.btnSelect_AcsD.TabIndex = 3
        '
        'UCtlSelectDial
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlSelectDial"
        Me.Size = New System.Drawing.Size(592, 210)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
