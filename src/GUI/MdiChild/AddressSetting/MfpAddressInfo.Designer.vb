Namespace GUI.MdiChild.AddressSetting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MfpAddressInfo

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpMain As System.Windows.Forms.GroupBox
    Friend WithEvents lblTitleAbbr As System.Windows.Forms.Label
    Friend WithEvents lblEntryAbbr As System.Windows.Forms.Label
    Friend WithEvents lblUnitEntryAbbr As System.Windows.Forms.Label
    Friend WithEvents lblSepAbbr As System.Windows.Forms.Label
    Friend WithEvents lblMaxAbbr As System.Windows.Forms.Label
    Friend WithEvents lblUnitMaxAbbr As System.Windows.Forms.Label
    Friend WithEvents lblErrorTitleAbbr As System.Windows.Forms.Label
    Friend WithEvents lblErrorAbbr As System.Windows.Forms.Label
    Friend WithEvents lblUnitErrorAbbr As System.Windows.Forms.Label
    Friend WithEvents lblTitleGroup As System.Windows.Forms.Label
    Friend WithEvents lblEntryGroup As System.Windows.Forms.Label
    Friend WithEvents lblUnitEntryGroup As System.Windows.Forms.Label
    Friend WithEvents lblSepGroup As System.Windows.Forms.Label
    Friend WithEvents lblMaxGroup As System.Windows.Forms.Label
    Friend WithEvents lblUnitMaxGroup As System.Windows.Forms.Label
    Friend WithEvents lblErrorTitleGroup As System.Windows.Forms.Label
    Friend WithEvents lblErrorGroup As System.Windows.Forms.Label
    Friend WithEvents lblUnitErrorGroup As System.Windows.Forms.Label
    Friend WithEvents lblTitleProgram As System.Windows.Forms.Label
    Friend WithEvents lblEntryProgram As System.Windows.Forms.Label
    Friend WithEvents lblUnitEntryProgram As System.Windows.Forms.Label
    Friend WithEvents lblSepProgram As System.Windows.Forms.Label
    Friend WithEvents lblMaxProgram As System.Windows.Forms.Label
    Friend WithEvents lblUnitMaxProgram As System.Windows.Forms.Label
    Friend WithEvents lblErrorTitleProgram As System.Windows.Forms.Label
    Friend WithEvents lblErrorProgram As System.Windows.Forms.Label
    Friend WithEvents lblUnitErrorProgram As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grpMain = New System.Windows.Forms.GroupBox
        Me.lblTitleAbbr = New System.Windows.Forms.Label
        Me.lblEntryAbbr = New System.Windows.Forms.Label
        Me.lblUnitEntryAbbr = New System.Windows.Forms.Label
        Me.lblSepAbbr = New System.Windows.Forms.Label
        Me.lblMaxAbbr = New System.Windows.Forms.Label
        Me.lblUnitMaxAbbr = New System.Windows.Forms.Label
        Me.lblErrorTitleAbbr = New System.Windows.Forms.Label
        Me.lblErrorAbbr = New System.Windows.Forms.Label
        Me.lblUnitErrorAbbr = New System.Windows.Forms.Label
        Me.lblTitleGroup = New System.Windows.Forms.Label
        Me.lblEntryGroup = New System.Windows.Forms.Label
        Me.lblUnitEntryGroup = New System.Windows.Forms.Label
        Me.lblSepGroup = New System.Windows.Forms.Label
        Me.lblMaxGroup = New System.Windows.Forms.Label
        Me.lblUnitMaxGroup = New System.Windows.Forms.Label
        Me.lblErrorTitleGroup = New System.Windows.Forms.Label
        Me.lblErrorGroup = New System.Windows.Forms.Label
        Me.lblUnitErrorGroup = New System.Windows.Forms.Label
        Me.lblTitleProgram = New System.Windows.Forms.Label
        Me.lblEntryProgram = New System.Windows.Forms.Label
        Me.lblUnitEntryProgram = New System.Windows.Forms.Label
        Me.lblSepProgram = New System.Windows.Forms.Label
        Me.lblMaxProgram = New System.Windows.Forms.Label
        Me.lblUnitMaxProgram = New System.Windows.Forms.Label
        Me.lblErrorTitleProgram = New System.Windows.Forms.Label
        Me.lblErrorProgram = New System.Windows.Forms.Label
        Me.lblUnitErrorProgram = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpMain
        '
        Me.grpMain.Controls.Add(Me.lblTitleAbbr)
        Me.grpMain.Controls.Add(Me.lblEntryAbbr)
        Me.grpMain.Controls.Add(Me.lblUnitEntryAbbr)
        Me.grpMain.Controls.Add(Me.lblSepAbbr)
        Me.grpMain.Controls.Add(Me.lblMaxAbbr)
        Me.grpMain.Controls.Add(Me.lblUnitMaxAbbr)
        Me.grpMain.Controls.Add(Me.lblErrorTitleAbbr)
        Me.grpMain.Controls.Add(Me.lblErrorAbbr)
        Me.grpMain.Controls.Add(Me.lblUnitErrorAbbr)
        Me.grpMain.Controls.Add(Me.lblTitleGroup)
        Me.grpMain.Controls.Add(Me.lblEntryGroup)
        Me.grpMain.Controls.Add(Me.lblUnitEntryGroup)
        Me.grpMain.Controls.Add(Me.lblSepGroup)
        Me.grpMain.Controls.Add(Me.lblMaxGroup)
        Me.grpMain.Controls.Add(Me.lblUnitMaxGroup)
        Me.grpMain.Controls.Add(Me.lblErrorTitleGroup)
        Me.grpMain.Controls.Add(Me.lblErrorGroup)
        Me.grpMain.Controls.Add(Me.lblUnitErrorGroup)
        Me.grpMain.Controls.Add(Me.lblTitleProgram)
        Me.grpMain.Controls.Add(Me.lblEntryProgram)
        Me.grpMain.Controls.Add(Me.lblUnitEntryProgram)
        Me.grpMain.Controls.Add(Me.lblSepProgram)
        Me.grpMain.Controls.Add(Me.lblMaxProgram)
        Me.grpMain.Controls.Add(Me.lblUnitMaxProgram)
        Me.grpMain.Controls.Add(Me.lblErrorTitleProgram)
        Me.grpMain.Controls.Add(Me.lblErrorProgram)
        Me.grpMain.Controls.Add(Me.lblUnitErrorProgram)
        Me.grpMain.Location = New System.Drawing.Point(8, 8)
        Me.grpMain.Name = "grpMain"
        Me.grpMain.Size = New System.Drawing.Size(512, 120)
        Me.grpMain.Text = "宛先設定"
        Me.grpMain.TabIndex = 0
        '
        'lblTitleAbbr
        '
        Me.lblTitleAbbr.Location = New System.Drawing.Point(16, 24)
        Me.lblTitleAbbr.Name = "lblTitleAbbr"
        Me.lblTitleAbbr.Size = New System.Drawing.Size(140, 20)
        Me.lblTitleAbbr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitleAbbr.Text = "Abbr"
        Me.lblTitleAbbr.TabIndex = 1
        '
        'lblEntryAbbr
        '
        Me.lblEntryAbbr.Location = New System.Drawing.Point(160, 24)
        Me.lblEntryAbbr.Name = "lblEntryAbbr"
        Me.lblEntryAbbr.Size = New System.Drawing.Size(50, 20)
        Me.lblEntryAbbr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEntryAbbr.Text = "0"
        Me.lblEntryAbbr.TabIndex = 2
        '
        'lblUnitEntryAbbr
        '
        Me.lblUnitEntryAbbr.Location = New System.Drawing.Point(210, 24)
        Me.lblUnitEntryAbbr.Name = "lblUnitEntryAbbr"
        Me.lblUnitEntryAbbr.Size = New System.Drawing.Size(30, 20)
        Me.lblUnitEntryAbbr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitEntryAbbr.Text = "件"
        Me.lblUnitEntryAbbr.TabIndex = 3
        '
        'lblSepAbbr
        '
        Me.lblSepAbbr.Location = New System.Drawing.Point(240, 24)
        Me.lblSepAbbr.Name = "lblSepAbbr"
        Me.lblSepAbbr.Size = New System.Drawing.Size(16, 20)
        Me.lblSepAbbr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSepAbbr.Text = "/"
        Me.lblSepAbbr.TabIndex = 4
        '
        'lblMaxAbbr
        '
        Me.lblMaxAbbr.Location = New System.Drawing.Point(256, 24)
        Me.lblMaxAbbr.Name = "lblMaxAbbr"
        Me.lblMaxAbbr.Size = New System.Drawing.Size(50, 20)
        Me.lblMaxAbbr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMaxAbbr.Text = "0"
        Me.lblMaxAbbr.TabIndex = 5
        '
        'lblUnitMaxAbbr
        '
        Me.lblUnitMaxAbbr.Location = New System.Drawing.Point(306, 24)
        Me.lblUnitMaxAbbr.Name = "lblUnitMaxAbbr"
        Me.lblUnitMaxAbbr.Size = New System.Drawing.Size(30, 20)
        Me.lblUnitMaxAbbr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitMaxAbbr.Text = "件"
        Me.lblUnitMaxAbbr.TabIndex = 6
        '
        'lblErrorTitleAbbr
        '
        Me.lblErrorTitleAbbr.Location = New System.Drawing.Point(340, 24)
        Me.lblErrorTitleAbbr.Name = "lblErrorTitleAbbr"
        Me.lblErrorTitleAbbr.Size = New System.Drawing.Size(60, 20)
        Me.lblErrorTitleAbbr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblErrorTitleAbbr.Text = "エラー:"
        Me.lblErrorTitleAbbr.TabIndex = 7
        '
        'lblErrorAbbr
        '
        Me.lblErrorAbbr.Location = New System.Drawing.Point(400, 24)
        Me.lblErrorAbbr.Name = "lblErrorAbbr"
        Me.lblErrorAbbr.Size = New System.Drawing.Size(50, 20)
        Me.lblErrorAbbr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblErrorAbbr.Text = "0"
        Me.lblErrorAbbr.TabIndex = 8
        '
        'lblUnitErrorAbbr
        '
        Me.lblUnitErrorAbbr.Location = New System.Drawing.Point(450, 24)
        Me.lblUnitErrorAbbr.Name = "lblUnitErrorAbbr"
        Me.lblUnitErrorAbbr.Size = New System.Drawing.Size(30, 20)
        Me.lblUnitErrorAbbr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitErrorAbbr.Text = "件"
        Me.lblUnitErrorAbbr.TabIndex = 9
        '
        'lblTitleGroup
        '
        Me.lblTitleGroup.Location = New System.Drawing.Point(16, 52)
        Me.lblTitleGroup.Name = "lblTitleGroup"
        Me.lblTitleGroup.Size = New System.Drawing.Size(140, 20)
        Me.lblTitleGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitleGroup.Text = "Group"
        Me.lblTitleGroup.TabIndex = 10
        '
        'lblEntryGroup
        '
        Me.lblEntryGroup.Location = New System.Drawing.Point(160, 52)
        Me.lblEntryGroup.Name = "lblEntryGroup"
        Me.lblEntryGroup.Size = New System.Drawing.Size(50, 20)
        Me.lblEntryGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEntryGroup.Text = "0"
        Me.lblEntryGroup.TabIndex = 11
        '
        'lblUnitEntryGroup
        '
        Me.lblUnitEntryGroup.Location = New System.Drawing.Point(210, 52)
        Me.lblUnitEntryGroup.Name = "lblUnitEntryGroup"
        Me.lblUnitEntryGroup.Size = New System.Drawing.Size(30, 20)
        Me.lblUnitEntryGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitEntryGroup.Text = "件"
        Me.lblUnitEntryGroup.TabIndex = 12
        '
        'lblSepGroup
        '
        Me.lblSepGroup.Location = New System.Drawing.Point(240, 52)
        Me.lblSepGroup.Name = "lblSepGroup"
        Me.lblSepGroup.Size = New System.Drawing.Size(16, 20)
        Me.lblSepGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSepGroup.Text = "/"
        Me.lblSepGroup.TabIndex = 13
        '
        'lblMaxGroup
        '
        Me.lblMaxGroup.Location = New System.Drawing.Point(256, 52)
        Me.lblMaxGroup.Name = "lblMaxGroup"
        Me.lblMaxGroup.Size = New System.Drawing.Size(50, 20)
        Me.lblMaxGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMaxGroup.Text = "0"
        Me.lblMaxGroup.TabIndex = 14
        '
        'lblUnitMaxGroup
        '
        Me.lblUnitMaxGroup.Location = New System.Drawing.Point(306, 52)
        Me.lblUnitMaxGroup.Name = "lblUnitMaxGroup"
        Me.lblUnitMaxGroup.Size = New System.Drawing.Size(30, 20)
        Me.lblUnitMaxGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitMaxGroup.Text = "件"
        Me.lblUnitMaxGroup.TabIndex = 15
        '
        'lblErrorTitleGroup
        '
        Me.lblErrorTitleGroup.Location = New System.Drawing.Point(340, 52)
        Me.lblErrorTitleGroup.Name = "lblErrorTitleGroup"
        Me.lblErrorTitleGroup.Size = New System.Drawing.Size(60, 20)
        Me.lblErrorTitleGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblErrorTitleGroup.Text = "エラー:"
        Me.lblErrorTitleGroup.TabIndex = 16
        '
        'lblErrorGroup
        '
        Me.lblErrorGroup.Location = New System.Drawing.Point(400, 52)
        Me.lblErrorGroup.Name = "lblErrorGroup"
        Me.lblErrorGroup.Size = New System.Drawing.Size(50, 20)
        Me.lblErrorGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblErrorGroup.Text = "0"
        Me.lblErrorGroup.TabIndex = 17
        '
        'lblUnitErrorGroup
        '
        Me.lblUnitErrorGroup.Location = New System.Drawing.Point(450, 52)
        Me.lblUnitErrorGroup.Name = "lblUnitErrorGroup"
        Me.lblUnitErrorGroup.Size = New System.Drawing.Size(30, 20)
        Me.lblUnitErrorGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitErrorGroup.Text = "件"
        Me.lblUnitErrorGroup.TabIndex = 18
        '
        'lblTitleProgram
        '
        Me.lblTitleProgram.Location = New System.Drawing.Point(16, 80)
        Me.lblTitleProgram.Name = "lblTitleProgram"
        Me.lblTitleProgram.Size = New System.Drawing.Size(140, 20)
        Me.lblTitleProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitleProgram.Text = "Program"
        Me.lblTitleProgram.TabIndex = 19
        '
        'lblEntryProgram
        '
        Me.lblEntryProgram.Location = New System.Drawing.Point(160, 80)
        Me.lblEntryProgram.Name = "lblEntryProgram"
        Me.lblEntryProgram.Size = New System.Drawing.Size(50, 20)
        Me.lblEntryProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEntryProgram.Text = "0"
        Me.lblEntryProgram.TabIndex = 20
        '
        'lblUnitEntryProgram
        '
        Me.lblUnitEntryProgram.Location = New System.Drawing.Point(210, 80)
        Me.lblUnitEntryProgram.Name = "lblUnitEntryProgram"
        Me.lblUnitEntryProgram.Size = New System.Drawing.Size(30, 20)
        Me.lblUnitEntryProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitEntryProgram.Text = "件"
        Me.lblUnitEntryProgram.TabIndex = 21
        '
        'lblSepProgram
        '
        Me.lblSepProgram.Location = New System.Drawing.Point(240, 80)
        Me.lblSepProgram.Name = "lblSepProgram"
        Me.lblSepProgram.Size = New System.Drawing.Size(16, 20)
        Me.lblSepProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSepProgram.Text = "/"
        Me.lblSepProgram.TabIndex = 22
        '
        'lblMaxProgram
        '
        Me.lblMaxProgram.Location = New System.Drawing.Point(256, 80)
        Me.lblMaxProgram.Name = "lblMaxProgram"
        Me.lblMaxProgram.Size = New System.Drawing.Size(50, 20)
        Me.lblMaxProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMaxProgram.Text = "0"
        Me.lblMaxProgram.TabIndex = 23
        '
        'lblUnitMaxProgram
        '
        Me.lblUnitMaxProgram.Location = New System.Drawing.Point(306, 80)
        Me.lblUnitMaxProgram.Name = "lblUnitMaxProgram"
        Me.lblUnitMaxProgram.Size = New System.Drawing.Size(30, 20)
        Me.lblUnitMaxProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitMaxProgram.Text = "件"
        Me.lblUnitMaxProgram.TabIndex = 24
        '
        'lblErrorTitleProgram
        '
        Me.lblErrorTitleProgram.Location = New System.Drawing.Point(340, 80)
        Me.lblErrorTitleProgram.Name = "lblErrorTitleProgram"
        Me.lblErrorTitleProgram.Size = New System.Drawing.Size(60, 20)
        Me.lblErrorTitleProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblErrorTitleProgram.Text = "エラー:"
        Me.lblErrorTitleProgram.TabIndex = 25
        '
        'lblErrorProgram
        '
        Me.lblErrorProgram.Location = New System.Drawing.Point(400, 80)
        Me.lblErrorProgram.Name = "lblErrorProgram"
        Me.lblErrorProgram.Size = New System.Drawing.Size(50, 20)
        Me.lblErrorProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblErrorProgram.Text = "0"
        Me.lblErrorProgram.TabIndex = 26
        '
        'lblUnitErrorProgram
        '
        Me.lblUnitErrorProgram.Location = New System.Drawing.Point(450, 80)
        Me.lblUnitErrorProgram.Name = "lblUnitErrorProgram"
        Me.lblUnitErrorProgram.Size = New System.Drawing.Size(30, 20)
        Me.lblUnitErrorProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitErrorProgram.Text = "件"
        Me.lblUnitErrorProgram.TabIndex = 27
        '
        'MfpAddressInfo
        '
        Me.Controls.Add(Me.grpMain)
        Me.Name = "MfpAddressInfo"
        Me.Size = New System.Drawing.Size(529, 429)
        Me.grpMain.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
