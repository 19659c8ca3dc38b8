Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlSelectGroup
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
    Friend WithEvents lblGroupAbbrNo_Acs As System.Windows.Forms.Label
    Friend WithEvents txtGroupAbbrNo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents btnSelect_AcsD As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.lblGroupAbbrNo_Acs = New System.Windows.Forms.Label
        Me.txtGroupAbbrNo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.btnSelect_AcsD = New System.Windows.Forms.Button
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.lblGroupAbbrNo_Acs)
        Me.grpSetting.Controls.Add(Me.txtGroupAbbrNo)
        Me.grpSetting.Controls.Add(Me.btnSelect_AcsD)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 196)
        Me.grpSetting.Text = "グループ設定"
        Me.grpSetting.TabIndex = 0
        '
        'lblGroupAbbrNo_Acs
        '
        Me.lblGroupAbbrNo_Acs.Location = New System.Drawing.Point(16, 24)
        Me.lblGroupAbbrNo_Acs.Name = "lblGroupAbbrNo_Acs"
        Me.lblGroupAbbrNo_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblGroupAbbrNo_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGroupAbbrNo_Acs.Text = "グループ番号:"
        Me.lblGroupAbbrNo_Acs.TabIndex = 1
        '
        'txtGroupAbbrNo
        '
        Me.txtGroupAbbrNo.Location = New System.Drawing.Point(156, 24)
        Me.txtGroupAbbrNo.Name = "txtGroupAbbrNo"
        Me.txtGroupAbbrNo.Size = New System.Drawing.Size(160, 20)
        Me.txtGroupAbbrNo.TabIndex = 2
        '
        'btnSelect_AcsD
        '
        Me.btnSelect_AcsD.Location = New System.Drawing.Point(324, 22)
        Me.btnSelect_AcsD.Name = "btnSelect_AcsD"
        Me.btnSelect_AcsD.Size = New System.Drawing.Size(120, 24)
        Me.btnSelect_AcsD.Text = "一覧から選択..."
        Me.btnSelect_AcsD.TabIndex = 3
        '
        'UCtlSelectGroup
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlSelectGroup"
        Me.Size = New System.Drawing.Size(592, 210)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
