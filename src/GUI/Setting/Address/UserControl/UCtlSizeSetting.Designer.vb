Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlSizeSetting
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

    Friend WithEvents txtData As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblUnit As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtData = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblUnit = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtData
        '
        Me.txtData.Location = New System.Drawing.Point(0, 2)
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New System.Drawing.Size(180, 20)
        Me.txtData.TabIndex = 0
        '
        'lblUnit
        '
        Me.lblUnit.Location = New System.Drawing.Point(184, 2)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(90, 20)
        Me.lblUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnit.Text = "inch"
        Me.lblUnit.TabIndex = 1
        '
        'UCtlSizeSetting
        '
        Me.Controls.Add(Me.txtData)
        Me.Controls.Add(Me.lblUnit)
        Me.Name = "UCtlSizeSetting"
        Me.Size = New System.Drawing.Size(280, 24)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
