Namespace GUI.Main
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FLocalFileSettingMifarePID
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lblMifareKeyA As System.Windows.Forms.Label
    Friend WithEvents lblMifareKeyB As System.Windows.Forms.Label
    Friend WithEvents lblBlockNo As System.Windows.Forms.Label
    Friend WithEvents rdoKeyB As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKeyA As System.Windows.Forms.RadioButton
    Friend WithEvents lblKeyNo As System.Windows.Forms.Label
    Friend WithEvents txtMifareKeyA As System.Windows.Forms.TextBox
    Friend WithEvents txtMifareKeyB As System.Windows.Forms.TextBox
    Friend WithEvents txtBlockNo As System.Windows.Forms.TextBox
    Friend WithEvents lblBlockNo_Asc As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblMifareKeyA = New System.Windows.Forms.Label
        Me.lblMifareKeyB = New System.Windows.Forms.Label
        Me.lblBlockNo = New System.Windows.Forms.Label
        Me.rdoKeyB = New System.Windows.Forms.RadioButton
        Me.rdoKeyA = New System.Windows.Forms.RadioButton
        Me.lblKeyNo = New System.Windows.Forms.Label
        Me.txtMifareKeyA = New System.Windows.Forms.TextBox
        Me.txtMifareKeyB = New System.Windows.Forms.TextBox
        Me.txtBlockNo = New System.Windows.Forms.TextBox
        Me.lblBlockNo_Asc = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "AdminToolHelp.chm"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(177, 279)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        '
        'lblMifareKeyA
        '
        Me.lblMifareKeyA.Location = New System.Drawing.Point(11, 54)
        Me.lblMifareKeyA.Name = "lblMifareKeyA"
        Me.lblMifareKeyA.Size = New System.Drawing.Size(135, 30)
        Me.lblMifareKeyA.TabIndex = 0
        Me.lblMifareKeyA.Text = "MIFARE鍵1"
        '
        'lblMifareKeyB
        '
        Me.lblMifareKeyB.Location = New System.Drawing.Point(11, 92)
        Me.lblMifareKeyB.Name = "lblMifareKeyB"
        Me.lblMifareKeyB.Size = New System.Drawing.Size(135, 30)
        Me.lblMifareKeyB.TabIndex = 2
        Me.lblMifareKeyB.Text = "MIFARE鍵2"
        '
        'lblBlockNo
        '
        Me.lblBlockNo.Location = New System.Drawing.Point(11, 130)
        Me.lblBlockNo.Name = "lblBlockNo"
        Me.lblBlockNo.Size = New System.Drawing.Size(135, 30)
        Me.lblBlockNo.TabIndex = 4
        Me.lblBlockNo.Text = "ブロック番号"
        '
        'rdoKeyB
        '
        Me.rdoKeyB.Location = New System.Drawing.Point(298, 162)
        Me.rdoKeyB.Name = "rdoKeyB"
        Me.rdoKeyB.Size = New System.Drawing.Size(140, 24)
        Me.rdoKeyB.TabIndex = 9
        Me.rdoKeyB.Text = "MIFARE鍵2"
        '
        'rdoKeyA
        '
        Me.rdoKeyA.Location = New System.Drawing.Point(152, 162)
        Me.rdoKeyA.Name = "rdoKeyA"
        Me.rdoKeyA.Size = New System.Drawing.Size(140, 24)
        Me.rdoKeyA.TabIndex = 8
        Me.rdoKeyA.Text = "MIFARE鍵1"
        '
        'lblKeyNo
        '
        Me.lblKeyNo.Location = New System.Drawing.Point(11, 168)
        Me.lblKeyNo.Name = "lblKeyNo"
        Me.lblKeyNo.Size = New System.Drawing.Size(135, 30)
        Me.lblKeyNo.TabIndex = 7
        Me.lblKeyNo.Text = "有効鍵"
        '
        'txtMifareKeyA
        '
        Me.txtMifareKeyA.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtMifareKeyA.Location = New System.Drawing.Point(152, 51)
        Me.txtMifareKeyA.MaxLength = 12
        Me.txtMifareKeyA.Name = "txtMifareKeyA"
        Me.txtMifareKeyA.Size = New System.Drawing.Size(145, 19)
        Me.txtMifareKeyA.TabIndex = 1
        Me.txtMifareKeyA.Text = "XXXXXXXXXXXX"
        '
        'txtMifareKeyB
        '
        Me.txtMifareKeyB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtMifareKeyB.Location = New System.Drawing.Point(152, 89)
        Me.txtMifareKeyB.MaxLength = 12
        Me.txtMifareKeyB.Name = "txtMifareKeyB"
        Me.txtMifareKeyB.Size = New System.Drawing.Size(145, 19)
        Me.txtMifareKeyB.TabIndex = 3
        Me.txtMifareKeyB.Text = "999999999999"
        '
        'txtBlockNo
        '
        Me.txtBlockNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtBlockNo.Location = New System.Drawing.Point(152, 127)
        Me.txtBlockNo.MaxLength = 3
        Me.txtBlockNo.Name = "txtBlockNo"
        Me.txtBlockNo.Size = New System.Drawing.Size(77, 19)
        Me.txtBlockNo.TabIndex = 5
        Me.txtBlockNo.Text = "999"
        '
        'lblBlockNo_Asc
        '
        Me.lblBlockNo_Asc.Location = New System.Drawing.Point(235, 130)
        Me.lblBlockNo_Asc.Name = "lblBlockNo_Asc"
        Me.lblBlockNo_Asc.Size = New System.Drawing.Size(125, 29)
        Me.lblBlockNo_Asc.TabIndex = 6
        Me.lblBlockNo_Asc.Text = "(0-255)"
        '
        'FLocalFileSettingMifarePID
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(472, 326)
        Me.Controls.Add(Me.lblBlockNo_Asc)
        Me.Controls.Add(Me.txtBlockNo)
        Me.Controls.Add(Me.txtMifareKeyB)
        Me.Controls.Add(Me.txtMifareKeyA)
        Me.Controls.Add(Me.lblKeyNo)
        Me.Controls.Add(Me.rdoKeyB)
        Me.Controls.Add(Me.rdoKeyA)
        Me.Controls.Add(Me.lblBlockNo)
        Me.Controls.Add(Me.lblMifareKeyB)
        Me.Controls.Add(Me.lblMifareKeyA)
        Me.Controls.Add(Me.btnOK)
        Me.Name = "FLocalFileSettingMifarePID"
        Me.Text = "MIFARE(PID) 認証パラメータ設定画面"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
