Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlSelectBox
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
    Friend WithEvents rdoSelectList_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents txtBoxID As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents btnSelect_AcsD As System.Windows.Forms.Button
    Friend WithEvents rdoInputName_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents txtName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.rdoSelectList_Acs = New System.Windows.Forms.RadioButton
        Me.txtBoxID = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.btnSelect_AcsD = New System.Windows.Forms.Button
        Me.rdoInputName_Acs = New System.Windows.Forms.RadioButton
        Me.txtName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.rdoSelectList_Acs)
        Me.grpSetting.Controls.Add(Me.txtBoxID)
        Me.grpSetting.Controls.Add(Me.btnSelect_AcsD)
        Me.grpSetting.Controls.Add(Me.rdoInputName_Acs)
        Me.grpSetting.Controls.Add(Me.txtName)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 196)
        Me.grpSetting.Text = "ボックス設定"
        Me.grpSetting.TabIndex = 0
        '
        'rdoSelectList_Acs
        '
        Me.rdoSelectList_Acs.Location = New System.Drawing.Point(16, 24)
        Me.rdoSelectList_Acs.Name = "rdoSelectList_Acs"
        Me.rdoSelectList_Acs.Size = New System.Drawing.Size(136, 20)
        Me.rdoSelectList_Acs.Text = "ボックス番号"
        Me.rdoSelectList_Acs.TabIndex = 1
        '
        'txtBoxID
        '
        Me.txtBoxID.Location = New System.Drawing.Point(156, 24)
        Me.txtBoxID.Name = "txtBoxID"
        Me.txtBoxID.Size = New System.Drawing.Size(160, 20)
        Me.txtBoxID.TabIndex = 2
        '
        'btnSelect_AcsD
        '
        Me.btnSelect_AcsD.Location = New System.Drawing.Point(324, 22)
        Me.btnSelect_AcsD.Name = "btnSelect_AcsD"
        Me.btnSelect_AcsD.Size = New System.Drawing.Size(120, 24)
        Me.btnSelect_AcsD.Text = "一覧から選択..."
        Me.btnSelect_AcsD.TabIndex = 3
        '
        'rdoInputName_Acs
        '
        Me.rdoInputName_Acs.Location = New System.Drawing.Point(16, 56)
        Me.rdoInputName_Acs.Name = "rdoInputName_Acs"
        Me.rdoInputName_Acs.Size = New System.Drawing.Size(136, 20)
        Me.rdoInputName_Acs.Text = "ボックス名"
        Me.rdoInputName_Acs.TabIndex = 4
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(156, 56)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(404, 20)
        Me.txtName.TabIndex = 5
        '
        'UCtlSelectBox
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlSelectBox"
        Me.Size = New System.Drawing.Size(592, 210)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
