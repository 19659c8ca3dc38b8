Namespace GUI.Setting.Address.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlDetailSearchablepdf
    Inherits System.Windows.Forms.UserControl

    'ユーザー コントロールがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents cmbLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents lblLanguage As System.Windows.Forms.Label
    Friend WithEvents chkdirection As System.Windows.Forms.CheckBox
    Friend WithEvents chkOutlinePdf As System.Windows.Forms.CheckBox
    Friend WithEvents chkSearchablepdf As System.Windows.Forms.CheckBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCtlDetailSearchablepdf))
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.cmbLanguage = New System.Windows.Forms.ComboBox
        Me.lblLanguage = New System.Windows.Forms.Label
        Me.chkdirection = New System.Windows.Forms.CheckBox
        Me.chkSearchablepdf = New System.Windows.Forms.CheckBox
        Me.chkOutlinePdf = New System.Windows.Forms.CheckBox
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(42, 134)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(518, 53)
        Me.lblDetail.TabIndex = 4
        Me.lblDetail.Text = "サーチャブルPDFの設定を行います。"
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(20, 134)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 64
        Me.pctInformation.TabStop = False
        '
        'cmbLanguage
        '
        Me.cmbLanguage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLanguage.Location = New System.Drawing.Point(218, 42)
        Me.cmbLanguage.MaxDropDownItems = 10
        Me.cmbLanguage.Name = "cmbLanguage"
        Me.cmbLanguage.Size = New System.Drawing.Size(342, 20)
        Me.cmbLanguage.TabIndex = 2
        '
        'lblLanguage
        '
        Me.lblLanguage.Location = New System.Drawing.Point(40, 42)
        Me.lblLanguage.Name = "lblLanguage"
        Me.lblLanguage.Size = New System.Drawing.Size(172, 20)
        Me.lblLanguage.TabIndex = 1
        Me.lblLanguage.Text = "言語選択"
        Me.lblLanguage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkdirection
        '
        Me.chkdirection.AutoSize = True
        Me.chkdirection.Location = New System.Drawing.Point(42, 72)
        Me.chkdirection.Name = "chkdirection"
        Me.chkdirection.Size = New System.Drawing.Size(137, 16)
        Me.chkdirection.TabIndex = 3
        Me.chkdirection.Text = "ページの向きを補正する"
        Me.chkdirection.UseVisualStyleBackColor = True
        '
        'chkSearchablepdf
        '
        Me.chkSearchablepdf.AutoSize = True
        Me.chkSearchablepdf.Location = New System.Drawing.Point(16, 12)
        Me.chkSearchablepdf.Name = "chkSearchablepdf"
        Me.chkSearchablepdf.Size = New System.Drawing.Size(163, 16)
        Me.chkSearchablepdf.TabIndex = 0
        Me.chkSearchablepdf.Text = "サーチャブルPDFを有効にする"
        Me.chkSearchablepdf.UseVisualStyleBackColor = True
        '
        'chkOutlinePdf
        '
        Me.chkOutlinePdf.AutoSize = True
        Me.chkOutlinePdf.Location = New System.Drawing.Point(16, 102)
        Me.chkOutlinePdf.Name = "chkOutlinePdf"
        Me.chkOutlinePdf.Size = New System.Drawing.Size(159, 16)
        Me.chkOutlinePdf.TabIndex = 65
        Me.chkOutlinePdf.Text = "アウトラインPDFを有効にする"
        Me.chkOutlinePdf.UseVisualStyleBackColor = True
        '
        'UCtlDetailSearchablepdf
        '
        Me.Controls.Add(Me.chkOutlinePdf)
        Me.Controls.Add(Me.chkSearchablepdf)
        Me.Controls.Add(Me.chkdirection)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.cmbLanguage)
        Me.Controls.Add(Me.lblLanguage)
        Me.Name = "UCtlDetailSearchablepdf"
        Me.Size = New System.Drawing.Size(576, 190)
        CType(Me.pctInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
