Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlDetailZoom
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

    Friend WithEvents chkAuto_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblX_Acs As System.Windows.Forms.Label
    Friend WithEvents txtX As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblY_Acs As System.Windows.Forms.Label
    Friend WithEvents txtY As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkAuto_Acs = New System.Windows.Forms.CheckBox
        Me.lblX_Acs = New System.Windows.Forms.Label
        Me.txtX = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblY_Acs = New System.Windows.Forms.Label
        Me.txtY = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.SuspendLayout()
        '
        'chkAuto_Acs
        '
        Me.chkAuto_Acs.Location = New System.Drawing.Point(16, 12)
        Me.chkAuto_Acs.Name = "chkAuto_Acs"
        Me.chkAuto_Acs.Size = New System.Drawing.Size(240, 20)
        Me.chkAuto_Acs.Text = "自動"
        Me.chkAuto_Acs.TabIndex = 0
        '
        'lblX_Acs
        '
        Me.lblX_Acs.Location = New System.Drawing.Point(16, 40)
        Me.lblX_Acs.Name = "lblX_Acs"
        Me.lblX_Acs.Size = New System.Drawing.Size(100, 20)
        Me.lblX_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblX_Acs.Text = "X:"
        Me.lblX_Acs.TabIndex = 1
        '
        'txtX
        '
        Me.txtX.Location = New System.Drawing.Point(120, 40)
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New System.Drawing.Size(100, 20)
        Me.txtX.TabIndex = 2
        '
        'lblY_Acs
        '
        Me.lblY_Acs.Location = New System.Drawing.Point(16, 68)
        Me.lblY_Acs.Name = "lblY_Acs"
        Me.lblY_Acs.Size = New System.Drawing.Size(100, 20)
        Me.lblY_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblY_Acs.Text = "Y:"
        Me.lblY_Acs.TabIndex = 3
        '
        'txtY
        '
        Me.txtY.Location = New System.Drawing.Point(120, 68)
        Me.txtY.Name = "txtY"
        Me.txtY.Size = New System.Drawing.Size(100, 20)
        Me.txtY.TabIndex = 4
        '
        'UCtlDetailZoom
        '
        Me.Controls.Add(Me.chkAuto_Acs)
        Me.Controls.Add(Me.lblX_Acs)
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.lblY_Acs)
        Me.Controls.Add(Me.txtY)
        Me.Name = "UCtlDetailZoom"
        Me.Size = New System.Drawing.Size(352, 132)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
