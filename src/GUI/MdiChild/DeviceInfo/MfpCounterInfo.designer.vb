Namespace GUI.MdiChild.DeviceInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MfpCounterInfo
    Inherits DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AbstractMfpView

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblCounterInfo As System.Windows.Forms.Label
    Friend WithEvents grpCounterInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lstCounterInfo As System.Windows.Forms.ListView

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblCounterInfo = New System.Windows.Forms.Label
        Me.grpCounterInfo = New System.Windows.Forms.GroupBox
        Me.lstCounterInfo = New System.Windows.Forms.ListView
        Me.grpCounterInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCounterInfo
        '
        Me.lblCounterInfo.Location = New System.Drawing.Point(8, 8)
        Me.lblCounterInfo.Name = "lblCounterInfo"
        Me.lblCounterInfo.Size = New System.Drawing.Size(512, 20)
        Me.lblCounterInfo.TabIndex = 0
        Me.lblCounterInfo.Text = "カウンタ情報"
        '
        'grpCounterInfo
        '
        Me.grpCounterInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCounterInfo.Controls.Add(Me.lstCounterInfo)
        Me.grpCounterInfo.Location = New System.Drawing.Point(8, 36)
        Me.grpCounterInfo.Name = "grpCounterInfo"
        Me.grpCounterInfo.Size = New System.Drawing.Size(512, 386)
        Me.grpCounterInfo.TabIndex = 1
        Me.grpCounterInfo.TabStop = False
        Me.grpCounterInfo.Text = "カウンタ"
        '
        'lstCounterInfo
        '
        Me.lstCounterInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstCounterInfo.FullRowSelect = True
        Me.lstCounterInfo.Name = "lstCounterInfo"
        Me.lstCounterInfo.TabIndex = 0
        Me.lstCounterInfo.View = System.Windows.Forms.View.Details
        '
        'MfpCounterInfo
        '
        Me.Controls.Add(Me.grpCounterInfo)
        Me.Controls.Add(Me.lblCounterInfo)
        Me.Name = "MfpCounterInfo"
        Me.Size = New System.Drawing.Size(529, 429)
        Me.grpCounterInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
