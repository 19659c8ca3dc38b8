Namespace GUI.MdiChild.DeviceInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MfpSystemInOutDevInfo
    Inherits AbstractMfpView

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム・デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Friend WithEvents lstDeviceOption As System.Windows.Forms.ListView
    Friend WithEvents lblSystemInfo As System.Windows.Forms.Label
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents grpTrayUnit As System.Windows.Forms.GroupBox
    Friend WithEvents grpOutputFunction As System.Windows.Forms.GroupBox
    Friend WithEvents lstOutputFunction As System.Windows.Forms.ListView

    'メモ: 以下のプロシージャは Windows フォーム・デザイナで必要です。
    'Windows フォーム・デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpTrayUnit = New System.Windows.Forms.GroupBox
        Me.lstDeviceOption = New System.Windows.Forms.ListView
        Me.pnlTop = New System.Windows.Forms.Panel
        Me.lblSystemInfo = New System.Windows.Forms.Label
        Me.grpOutputFunction = New System.Windows.Forms.GroupBox
        Me.lstOutputFunction = New System.Windows.Forms.ListView
        Me.grpTrayUnit.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.grpOutputFunction.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpTrayUnit
        '
        Me.grpTrayUnit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTrayUnit.Controls.Add(Me.lstDeviceOption)
        Me.grpTrayUnit.Location = New System.Drawing.Point(8, 36)
        Me.grpTrayUnit.Name = "grpTrayUnit"
        Me.grpTrayUnit.Size = New System.Drawing.Size(512, 184)
        Me.grpTrayUnit.TabIndex = 0
        Me.grpTrayUnit.TabStop = False
        Me.grpTrayUnit.Text = "給紙口情報"
        '
        'lstDeviceOption
        '
        Me.lstDeviceOption.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstDeviceOption.BackColor = System.Drawing.SystemColors.Control
        Me.lstDeviceOption.Location = New System.Drawing.Point(8, 16)
        Me.lstDeviceOption.Name = "lstDeviceOption"
        Me.lstDeviceOption.Size = New System.Drawing.Size(496, 162)
        Me.lstDeviceOption.TabIndex = 0
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.lblSystemInfo)
        Me.pnlTop.Controls.Add(Me.grpTrayUnit)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(529, 224)
        Me.pnlTop.TabIndex = 1
        '
        'lblSystemInfo
        '
        Me.lblSystemInfo.Location = New System.Drawing.Point(8, 8)
        Me.lblSystemInfo.Name = "lblSystemInfo"
        Me.lblSystemInfo.Size = New System.Drawing.Size(484, 23)
        Me.lblSystemInfo.TabIndex = 4
        Me.lblSystemInfo.Text = "システム給排紙口情報"
        '
        'grpOutputFunction
        '
        Me.grpOutputFunction.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpOutputFunction.Controls.Add(Me.lstOutputFunction)
        Me.grpOutputFunction.Location = New System.Drawing.Point(8, 232)
        Me.grpOutputFunction.Name = "grpOutputFunction"
        Me.grpOutputFunction.Size = New System.Drawing.Size(512, 186)
        Me.grpOutputFunction.TabIndex = 2
        Me.grpOutputFunction.TabStop = False
        Me.grpOutputFunction.Text = "排紙口情報"
        '
        'lstOutputFunction
        '
        Me.lstOutputFunction.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstOutputFunction.BackColor = System.Drawing.SystemColors.Control
        Me.lstOutputFunction.Location = New System.Drawing.Point(8, 16)
        Me.lstOutputFunction.Name = "lstOutputFunction"
        Me.lstOutputFunction.Size = New System.Drawing.Size(496, 164)
        Me.lstOutputFunction.TabIndex = 0
        '
        'MfpSystemInOutDevInfo
        '
        Me.Controls.Add(Me.grpOutputFunction)
        Me.Controls.Add(Me.pnlTop)
        Me.Name = "MfpSystemInOutDevInfo"
        Me.Size = New System.Drawing.Size(529, 429)
        Me.grpTrayUnit.ResumeLayout(False)
        Me.pnlTop.ResumeLayout(False)
        Me.grpOutputFunction.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
