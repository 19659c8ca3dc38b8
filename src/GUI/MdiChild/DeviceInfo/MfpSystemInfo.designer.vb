Namespace GUI.MdiChild.DeviceInfo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MfpSystemInfo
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
    Friend WithEvents grpDeviceOption As System.Windows.Forms.GroupBox
    Friend WithEvents grpFirmwareVersion As System.Windows.Forms.GroupBox
    Friend WithEvents lstDeviceOption As System.Windows.Forms.ListView
    Friend WithEvents lstFirmwareVersion As System.Windows.Forms.ListView
    Friend WithEvents lblSystemInfo As System.Windows.Forms.Label
    Friend WithEvents pnlTop As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpDeviceOption = New System.Windows.Forms.GroupBox
        Me.lstDeviceOption = New System.Windows.Forms.ListView
        Me.pnlTop = New System.Windows.Forms.Panel
        Me.lblSystemInfo = New System.Windows.Forms.Label
        Me.grpFirmwareVersion = New System.Windows.Forms.GroupBox
        Me.lstFirmwareVersion = New System.Windows.Forms.ListView
        Me.grpDeviceOption.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.grpFirmwareVersion.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpDeviceOption
        '
        Me.grpDeviceOption.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDeviceOption.Controls.Add(Me.lstDeviceOption)
        Me.grpDeviceOption.Location = New System.Drawing.Point(8, 36)
        Me.grpDeviceOption.Name = "grpDeviceOption"
        Me.grpDeviceOption.Size = New System.Drawing.Size(512, 386)
        Me.grpDeviceOption.TabIndex = 0
        Me.grpDeviceOption.TabStop = False
        Me.grpDeviceOption.Text = "装置オプション情報"
        '
        'lstDeviceOption
        '
        Me.lstDeviceOption.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstDeviceOption.BackColor = System.Drawing.SystemColors.Control
        Me.lstDeviceOption.Location = New System.Drawing.Point(8, 16)
        Me.lstDeviceOption.Name = "lstDeviceOption"
        Me.lstDeviceOption.Size = New System.Drawing.Size(496, 366)
        Me.lstDeviceOption.TabIndex = 0
        Me.lstDeviceOption.UseCompatibleStateImageBehavior = False
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.lblSystemInfo)
        Me.pnlTop.Controls.Add(Me.grpDeviceOption)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(529, 429)
        Me.pnlTop.TabIndex = 1
        '
        'lblSystemInfo
        '
        Me.lblSystemInfo.Location = New System.Drawing.Point(8, 8)
        Me.lblSystemInfo.Name = "lblSystemInfo"
        Me.lblSystemInfo.Size = New System.Drawing.Size(484, 23)
        Me.lblSystemInfo.TabIndex = 4
        Me.lblSystemInfo.Text = "システム情報"
        '
        'grpFirmwareVersion
        '
        Me.grpFirmwareVersion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpFirmwareVersion.Controls.Add(Me.lstFirmwareVersion)
        Me.grpFirmwareVersion.Location = New System.Drawing.Point(8, 190)
        Me.grpFirmwareVersion.Name = "grpFirmwareVersion"
        Me.grpFirmwareVersion.Size = New System.Drawing.Size(512, 232)
        Me.grpFirmwareVersion.TabIndex = 2
        Me.grpFirmwareVersion.TabStop = False
        Me.grpFirmwareVersion.Text = "F/Wバージョン情報"
        Me.grpFirmwareVersion.Visible = False
        '
        'lstFirmwareVersion
        '
        Me.lstFirmwareVersion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstFirmwareVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lstFirmwareVersion.Location = New System.Drawing.Point(8, 16)
        Me.lstFirmwareVersion.Name = "lstFirmwareVersion"
        Me.lstFirmwareVersion.Size = New System.Drawing.Size(496, 210)
        Me.lstFirmwareVersion.TabIndex = 0
        Me.lstFirmwareVersion.UseCompatibleStateImageBehavior = False
        Me.lstFirmwareVersion.Visible = False
        '
        'MfpSystemInfo
        '
        Me.Controls.Add(Me.grpFirmwareVersion)
        Me.Controls.Add(Me.pnlTop)
        Me.Name = "MfpSystemInfo"
        Me.Size = New System.Drawing.Size(529, 429)
        Me.grpDeviceOption.ResumeLayout(False)
        Me.pnlTop.ResumeLayout(False)
        Me.grpFirmwareVersion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
