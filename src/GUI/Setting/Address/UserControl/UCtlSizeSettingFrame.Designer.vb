Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlSizeSettingFrame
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

    Friend WithEvents chkSetting_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents txtData As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblUnit As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkSetting_Acs = New System.Windows.Forms.CheckBox
        Me.txtData = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblUnit = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'chkSetting_Acs
        '
        Me.chkSetting_Acs.Location = New System.Drawing.Point(2, 2)
        Me.chkSetting_Acs.Name = "chkSetting_Acs"
        Me.chkSetting_Acs.Size = New System.Drawing.Size(140, 20)
        Me.chkSetting_Acs.Text = "Label"
        Me.chkSetting_Acs.TabIndex = 0
        '
        'txtData
        '
        Me.txtData.Location = New System.Drawing.Point(20, 30)
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New System.Drawing.Size(80, 20)
        Me.txtData.TabIndex = 1
        '
        'lblUnit
        '
        Me.lblUnit.Location = New System.Drawing.Point(102, 30)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(44, 20)
        Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnit.Text = "inch"
        Me.lblUnit.TabIndex = 2
        '
        'UCtlSizeSettingFrame
        '
        Me.Controls.Add(Me.chkSetting_Acs)
        Me.Controls.Add(Me.txtData)
        Me.Controls.Add(Me.lblUnit)
        Me.Name = "UCtlSizeSettingFrame"
        Me.Size = New System.Drawing.Size(148, 62)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
