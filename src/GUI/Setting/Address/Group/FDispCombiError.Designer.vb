Namespace GUI.Setting.Address.Group
Partial Public Class FDispCombiError
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlTop = New System.Windows.Forms.Panel
        Me.lblDetail = New System.Windows.Forms.Label
        Me.pnlButtons_No = New System.Windows.Forms.Panel
        Me.btnOK = New System.Windows.Forms.Button
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.pnlSpread = New System.Windows.Forms.Panel
        Me.pnlRow1 = New System.Windows.Forms.Panel
        Me.pnlRow2 = New System.Windows.Forms.Panel
        Me.pnlRow3 = New System.Windows.Forms.Panel
        Me.pnlRow4 = New System.Windows.Forms.Panel
        Me.pnlRow5 = New System.Windows.Forms.Panel
        Me.pnlRow0 = New System.Windows.Forms.Panel
        Me.pnlColumn2 = New System.Windows.Forms.Panel
        Me.pnlColumn3 = New System.Windows.Forms.Panel
        Me.pnlColumn4 = New System.Windows.Forms.Panel
        Me.pnlColumn5 = New System.Windows.Forms.Panel
        Me.pnlColumn1 = New System.Windows.Forms.Panel
        Me.pnlColumn0 = New System.Windows.Forms.Panel
        Me.pnlDisp = New System.Windows.Forms.Panel
        Me.lblItemIfaxFax = New System.Windows.Forms.Label
        Me.lblItemIfaxIfax = New System.Windows.Forms.Label
        Me.lblItemIfaxIPAddressFax = New System.Windows.Forms.Label
        Me.lblItemIfaxSipFax = New System.Windows.Forms.Label
        Me.lblItemIfaxBox = New System.Windows.Forms.Label
        Me.lblItemIfaxEmail = New System.Windows.Forms.Label
        Me.lblItemIPAddressFaxFax = New System.Windows.Forms.Label
        Me.lblItemIPAddressFaxIfax = New System.Windows.Forms.Label
        Me.lblItemIPAddressFaxIPAddressFax = New System.Windows.Forms.Label
        Me.lblItemIPAddressFaxSipFax = New System.Windows.Forms.Label
        Me.lblItemIPAddressFaxBox = New System.Windows.Forms.Label
        Me.lblItemIPAddressFaxEmail = New System.Windows.Forms.Label
        Me.lblItemSipFaxFax = New System.Windows.Forms.Label
        Me.lblItemSipFaxIfax = New System.Windows.Forms.Label
        Me.lblItemSipFaxIPAddressFax = New System.Windows.Forms.Label
        Me.lblItemSipFaxSipFax = New System.Windows.Forms.Label
        Me.lblItemSipFaxBox = New System.Windows.Forms.Label
        Me.lblItemSipFaxEmail = New System.Windows.Forms.Label
        Me.lblItemBoxFax = New System.Windows.Forms.Label
        Me.lblItemBoxIfax = New System.Windows.Forms.Label
        Me.lblItemBoxIPAddressFax = New System.Windows.Forms.Label
        Me.lblItemBoxSipFax = New System.Windows.Forms.Label
        Me.lblItemBoxBox = New System.Windows.Forms.Label
        Me.lblItemBoxEmail = New System.Windows.Forms.Label
        Me.lblItemEmailFax = New System.Windows.Forms.Label
        Me.lblItemEmailIfax = New System.Windows.Forms.Label
        Me.lblItemEmailIpAddressFax = New System.Windows.Forms.Label
        Me.lblItemEmailSipFax = New System.Windows.Forms.Label
        Me.lblItemEmailBox = New System.Windows.Forms.Label
        Me.lblItemEmailEmail = New System.Windows.Forms.Label
        Me.lblItemFaxFax = New System.Windows.Forms.Label
        Me.lblItemFaxIfax = New System.Windows.Forms.Label
        Me.lblItemFaxIPAddressFax = New System.Windows.Forms.Label
        Me.lblItemFaxSipFax = New System.Windows.Forms.Label
        Me.lblItemFaxBox = New System.Windows.Forms.Label
        Me.lblItemFaxEmail = New System.Windows.Forms.Label
        Me.lblColumnSipFax = New System.Windows.Forms.Label
        Me.lblColumnBox = New System.Windows.Forms.Label
        Me.lblColumnEmail = New System.Windows.Forms.Label
        Me.lblColumnIfax = New System.Windows.Forms.Label
        Me.lblColumnIPAddressFax = New System.Windows.Forms.Label
        Me.lblColumnFax = New System.Windows.Forms.Label
        Me.lblSendMode = New System.Windows.Forms.Label
        Me.lblRowIfax = New System.Windows.Forms.Label
        Me.lblRowEmail = New System.Windows.Forms.Label
        Me.lblRowFax = New System.Windows.Forms.Label
        Me.lblRowIPAddressFax = New System.Windows.Forms.Label
        Me.lblRowSipFax = New System.Windows.Forms.Label
        Me.lblRowBox = New System.Windows.Forms.Label
        Me.pnlTop.SuspendLayout()
        Me.pnlButtons_No.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlSpread.SuspendLayout()
        Me.pnlDisp.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.lblDetail)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(592, 60)
        Me.pnlTop.TabIndex = 0
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.Location = New System.Drawing.Point(12, 8)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(572, 48)
        Me.lblDetail.TabIndex = 0
        Me.lblDetail.Text = "設定内容に、設定できない宛先の組合せがあります。正しい設定方法については、下記の表を参照してください。"
        '
        'pnlButtons_No
        '
        Me.pnlButtons_No.Controls.Add(Me.btnOK)
        Me.pnlButtons_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons_No.Location = New System.Drawing.Point(0, 362)
        Me.pnlButtons_No.Name = "pnlButtons_No"
        Me.pnlButtons_No.Size = New System.Drawing.Size(592, 44)
        Me.pnlButtons_No.TabIndex = 3
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(476, 11)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.pnlSpread)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 60)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(592, 302)
        Me.pnlMain.TabIndex = 4
        '
        'pnlSpread
        '
        Me.pnlSpread.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSpread.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSpread.Controls.Add(Me.pnlRow1)
        Me.pnlSpread.Controls.Add(Me.pnlRow2)
        Me.pnlSpread.Controls.Add(Me.pnlRow3)
        Me.pnlSpread.Controls.Add(Me.pnlRow4)
        Me.pnlSpread.Controls.Add(Me.pnlRow5)
        Me.pnlSpread.Controls.Add(Me.pnlRow0)
        Me.pnlSpread.Controls.Add(Me.pnlColumn2)
        Me.pnlSpread.Controls.Add(Me.pnlColumn3)
        Me.pnlSpread.Controls.Add(Me.pnlColumn4)
        Me.pnlSpread.Controls.Add(Me.pnlColumn5)
        Me.pnlSpread.Controls.Add(Me.pnlColumn1)
        Me.pnlSpread.Controls.Add(Me.pnlColumn0)
        Me.pnlSpread.Controls.Add(Me.pnlDisp)
        Me.pnlSpread.Controls.Add(Me.lblColumnSipFax)
        Me.pnlSpread.Controls.Add(Me.lblColumnBox)
        Me.pnlSpread.Controls.Add(Me.lblColumnEmail)
        Me.pnlSpread.Controls.Add(Me.lblColumnIfax)
        Me.pnlSpread.Controls.Add(Me.lblColumnIPAddressFax)
        Me.pnlSpread.Controls.Add(Me.lblColumnFax)
        Me.pnlSpread.Controls.Add(Me.lblSendMode)
        Me.pnlSpread.Controls.Add(Me.lblRowIfax)
        Me.pnlSpread.Controls.Add(Me.lblRowEmail)
        Me.pnlSpread.Controls.Add(Me.lblRowFax)
        Me.pnlSpread.Controls.Add(Me.lblRowIPAddressFax)
        Me.pnlSpread.Controls.Add(Me.lblRowSipFax)
        Me.pnlSpread.Controls.Add(Me.lblRowBox)
        Me.pnlSpread.Location = New System.Drawing.Point(8, 8)
        Me.pnlSpread.Name = "pnlSpread"
        Me.pnlSpread.Size = New System.Drawing.Size(576, 282)
        Me.pnlSpread.TabIndex = 0
        '
        'pnlRow1
        '
        Me.pnlRow1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlRow1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRow1.Location = New System.Drawing.Point(0, 100)
        Me.pnlRow1.Name = "pnlRow1"
        Me.pnlRow1.Size = New System.Drawing.Size(576, 1)
        Me.pnlRow1.TabIndex = 87
        '
        'pnlRow2
        '
        Me.pnlRow2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlRow2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRow2.Location = New System.Drawing.Point(0, 136)
        Me.pnlRow2.Name = "pnlRow2"
        Me.pnlRow2.Size = New System.Drawing.Size(576, 1)
        Me.pnlRow2.TabIndex = 86
        '
        'pnlRow3
        '
        Me.pnlRow3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlRow3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRow3.Location = New System.Drawing.Point(0, 172)
        Me.pnlRow3.Name = "pnlRow3"
        Me.pnlRow3.Size = New System.Drawing.Size(576, 1)
        Me.pnlRow3.TabIndex = 85
        '
        'pnlRow4
        '
        Me.pnlRow4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlRow4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRow4.Location = New System.Drawing.Point(0, 208)
        Me.pnlRow4.Name = "pnlRow4"
        Me.pnlRow4.Size = New System.Drawing.Size(576, 1)
        Me.pnlRow4.TabIndex = 84
        '
        'pnlRow5
        '
        Me.pnlRow5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlRow5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRow5.Location = New System.Drawing.Point(0, 244)
        Me.pnlRow5.Name = "pnlRow5"
        Me.pnlRow5.Size = New System.Drawing.Size(576, 1)
        Me.pnlRow5.TabIndex = 83
        '
        'pnlRow0
        '
        Me.pnlRow0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlRow0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRow0.Location = New System.Drawing.Point(0, 64)
        Me.pnlRow0.Name = "pnlRow0"
        Me.pnlRow0.Size = New System.Drawing.Size(576, 1)
        Me.pnlRow0.TabIndex = 82
        '
        'pnlColumn2
        '
        Me.pnlColumn2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColumn2.Location = New System.Drawing.Point(284, -1)
        Me.pnlColumn2.Name = "pnlColumn2"
        Me.pnlColumn2.Size = New System.Drawing.Size(1, 282)
        Me.pnlColumn2.TabIndex = 80
        '
        'pnlColumn3
        '
        Me.pnlColumn3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColumn3.Location = New System.Drawing.Point(356, 0)
        Me.pnlColumn3.Name = "pnlColumn3"
        Me.pnlColumn3.Size = New System.Drawing.Size(1, 282)
        Me.pnlColumn3.TabIndex = 79
        '
        'pnlColumn4
        '
        Me.pnlColumn4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColumn4.Location = New System.Drawing.Point(428, 0)
        Me.pnlColumn4.Name = "pnlColumn4"
        Me.pnlColumn4.Size = New System.Drawing.Size(1, 282)
        Me.pnlColumn4.TabIndex = 78
        '
        'pnlColumn5
        '
        Me.pnlColumn5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColumn5.Location = New System.Drawing.Point(500, 0)
        Me.pnlColumn5.Name = "pnlColumn5"
        Me.pnlColumn5.Size = New System.Drawing.Size(1, 282)
        Me.pnlColumn5.TabIndex = 77
        '
        'pnlColumn1
        '
        Me.pnlColumn1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColumn1.Location = New System.Drawing.Point(212, 0)
        Me.pnlColumn1.Name = "pnlColumn1"
        Me.pnlColumn1.Size = New System.Drawing.Size(1, 282)
        Me.pnlColumn1.TabIndex = 76
        '
        'pnlColumn0
        '
        Me.pnlColumn0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColumn0.Location = New System.Drawing.Point(140, 0)
        Me.pnlColumn0.Name = "pnlColumn0"
        Me.pnlColumn0.Size = New System.Drawing.Size(1, 282)
        Me.pnlColumn0.TabIndex = 75
        '
        'pnlDisp
        '
        Me.pnlDisp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlDisp.BackColor = System.Drawing.SystemColors.Window
        Me.pnlDisp.Controls.Add(Me.lblItemIfaxFax)
        Me.pnlDisp.Controls.Add(Me.lblItemIfaxIfax)
        Me.pnlDisp.Controls.Add(Me.lblItemIfaxIPAddressFax)
        Me.pnlDisp.Controls.Add(Me.lblItemIfaxSipFax)
        Me.pnlDisp.Controls.Add(Me.lblItemIfaxBox)
        Me.pnlDisp.Controls.Add(Me.lblItemIfaxEmail)
        Me.pnlDisp.Controls.Add(Me.lblItemIPAddressFaxFax)
        Me.pnlDisp.Controls.Add(Me.lblItemIPAddressFaxIfax)
        Me.pnlDisp.Controls.Add(Me.lblItemIPAddressFaxIPAddressFax)
        Me.pnlDisp.Controls.Add(Me.lblItemIPAddressFaxSipFax)
        Me.pnlDisp.Controls.Add(Me.lblItemIPAddressFaxBox)
        Me.pnlDisp.Controls.Add(Me.lblItemIPAddressFaxEmail)
        Me.pnlDisp.Controls.Add(Me.lblItemSipFaxFax)
        Me.pnlDisp.Controls.Add(Me.lblItemSipFaxIfax)
        Me.pnlDisp.Controls.Add(Me.lblItemSipFaxIPAddressFax)
        Me.pnlDisp.Controls.Add(Me.lblItemSipFaxSipFax)
        Me.pnlDisp.Controls.Add(Me.lblItemSipFaxBox)
        Me.pnlDisp.Controls.Add(Me.lblItemSipFaxEmail)
        Me.pnlDisp.Controls.Add(Me.lblItemBoxFax)
        Me.pnlDisp.Controls.Add(Me.lblItemBoxIfax)
        Me.pnlDisp.Controls.Add(Me.lblItemBoxIPAddressFax)
        Me.pnlDisp.Controls.Add(Me.lblItemBoxSipFax)
        Me.pnlDisp.Controls.Add(Me.lblItemBoxBox)
        Me.pnlDisp.Controls.Add(Me.lblItemBoxEmail)
        Me.pnlDisp.Controls.Add(Me.lblItemEmailFax)
        Me.pnlDisp.Controls.Add(Me.lblItemEmailIfax)
        Me.pnlDisp.Controls.Add(Me.lblItemEmailIpAddressFax)
        Me.pnlDisp.Controls.Add(Me.lblItemEmailSipFax)
        Me.pnlDisp.Controls.Add(Me.lblItemEmailBox)
        Me.pnlDisp.Controls.Add(Me.lblItemEmailEmail)
        Me.pnlDisp.Controls.Add(Me.lblItemFaxFax)
        Me.pnlDisp.Controls.Add(Me.lblItemFaxIfax)
        Me.pnlDisp.Controls.Add(Me.lblItemFaxIPAddressFax)
        Me.pnlDisp.Controls.Add(Me.lblItemFaxSipFax)
        Me.pnlDisp.Controls.Add(Me.lblItemFaxBox)
        Me.pnlDisp.Controls.Add(Me.lblItemFaxEmail)
        Me.pnlDisp.Location = New System.Drawing.Point(140, 64)
        Me.pnlDisp.Name = "pnlDisp"
        Me.pnlDisp.Size = New System.Drawing.Size(436, 220)
        Me.pnlDisp.TabIndex = 74
        '
        'lblItemIfaxFax
        '
        Me.lblItemIfaxFax.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblItemIfaxFax.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemIfaxFax.Location = New System.Drawing.Point(0, 180)
        Me.lblItemIfaxFax.Name = "lblItemIfaxFax"
        Me.lblItemIfaxFax.Size = New System.Drawing.Size(74, 38)
        Me.lblItemIfaxFax.TabIndex = 107
        Me.lblItemIfaxFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemIfaxIfax
        '
        Me.lblItemIfaxIfax.Location = New System.Drawing.Point(364, 184)
        Me.lblItemIfaxIfax.Name = "lblItemIfaxIfax"
        Me.lblItemIfaxIfax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemIfaxIfax.TabIndex = 108
        Me.lblItemIfaxIfax.Text = "○"
        Me.lblItemIfaxIfax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemIfaxIPAddressFax
        '
        Me.lblItemIfaxIPAddressFax.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblItemIfaxIPAddressFax.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemIfaxIPAddressFax.Location = New System.Drawing.Point(288, 180)
        Me.lblItemIfaxIPAddressFax.Name = "lblItemIfaxIPAddressFax"
        Me.lblItemIfaxIPAddressFax.Size = New System.Drawing.Size(72, 38)
        Me.lblItemIfaxIPAddressFax.TabIndex = 109
        Me.lblItemIfaxIPAddressFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemIfaxSipFax
        '
        Me.lblItemIfaxSipFax.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblItemIfaxSipFax.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemIfaxSipFax.Location = New System.Drawing.Point(218, 180)
        Me.lblItemIfaxSipFax.Name = "lblItemIfaxSipFax"
        Me.lblItemIfaxSipFax.Size = New System.Drawing.Size(72, 38)
        Me.lblItemIfaxSipFax.TabIndex = 105
        Me.lblItemIfaxSipFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemIfaxBox
        '
        Me.lblItemIfaxBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblItemIfaxBox.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemIfaxBox.Location = New System.Drawing.Point(144, 180)
        Me.lblItemIfaxBox.Name = "lblItemIfaxBox"
        Me.lblItemIfaxBox.Size = New System.Drawing.Size(74, 38)
        Me.lblItemIfaxBox.TabIndex = 106
        Me.lblItemIfaxBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemIfaxEmail
        '
        Me.lblItemIfaxEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblItemIfaxEmail.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemIfaxEmail.Location = New System.Drawing.Point(74, 180)
        Me.lblItemIfaxEmail.Name = "lblItemIfaxEmail"
        Me.lblItemIfaxEmail.Size = New System.Drawing.Size(70, 38)
        Me.lblItemIfaxEmail.TabIndex = 104
        Me.lblItemIfaxEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemIPAddressFaxFax
        '
        Me.lblItemIPAddressFaxFax.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemIPAddressFaxFax.Location = New System.Drawing.Point(0, 144)
        Me.lblItemIPAddressFaxFax.Name = "lblItemIPAddressFaxFax"
        Me.lblItemIPAddressFaxFax.Size = New System.Drawing.Size(72, 36)
        Me.lblItemIPAddressFaxFax.TabIndex = 101
        Me.lblItemIPAddressFaxFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemIPAddressFaxIfax
        '
        Me.lblItemIPAddressFaxIfax.Location = New System.Drawing.Point(364, 148)
        Me.lblItemIPAddressFaxIfax.Name = "lblItemIPAddressFaxIfax"
        Me.lblItemIPAddressFaxIfax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemIPAddressFaxIfax.TabIndex = 102
        Me.lblItemIPAddressFaxIfax.Text = "○"
        Me.lblItemIPAddressFaxIfax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemIPAddressFaxIPAddressFax
        '
        Me.lblItemIPAddressFaxIPAddressFax.Location = New System.Drawing.Point(292, 148)
        Me.lblItemIPAddressFaxIPAddressFax.Name = "lblItemIPAddressFaxIPAddressFax"
        Me.lblItemIPAddressFaxIPAddressFax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemIPAddressFaxIPAddressFax.TabIndex = 103
        Me.lblItemIPAddressFaxIPAddressFax.Text = "○"
        Me.lblItemIPAddressFaxIPAddressFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemIPAddressFaxSipFax
        '
        Me.lblItemIPAddressFaxSipFax.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemIPAddressFaxSipFax.Location = New System.Drawing.Point(218, 144)
        Me.lblItemIPAddressFaxSipFax.Name = "lblItemIPAddressFaxSipFax"
        Me.lblItemIPAddressFaxSipFax.Size = New System.Drawing.Size(70, 36)
        Me.lblItemIPAddressFaxSipFax.TabIndex = 99
        Me.lblItemIPAddressFaxSipFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemIPAddressFaxBox
        '
        Me.lblItemIPAddressFaxBox.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemIPAddressFaxBox.Location = New System.Drawing.Point(144, 144)
        Me.lblItemIPAddressFaxBox.Name = "lblItemIPAddressFaxBox"
        Me.lblItemIPAddressFaxBox.Size = New System.Drawing.Size(74, 36)
        Me.lblItemIPAddressFaxBox.TabIndex = 100
        Me.lblItemIPAddressFaxBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemIPAddressFaxEmail
        '
        Me.lblItemIPAddressFaxEmail.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemIPAddressFaxEmail.Location = New System.Drawing.Point(72, 144)
        Me.lblItemIPAddressFaxEmail.Name = "lblItemIPAddressFaxEmail"
        Me.lblItemIPAddressFaxEmail.Size = New System.Drawing.Size(72, 36)
        Me.lblItemIPAddressFaxEmail.TabIndex = 98
        Me.lblItemIPAddressFaxEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemSipFaxFax
        '
        Me.lblItemSipFaxFax.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemSipFaxFax.Location = New System.Drawing.Point(0, 108)
        Me.lblItemSipFaxFax.Name = "lblItemSipFaxFax"
        Me.lblItemSipFaxFax.Size = New System.Drawing.Size(72, 36)
        Me.lblItemSipFaxFax.TabIndex = 95
        Me.lblItemSipFaxFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemSipFaxIfax
        '
        Me.lblItemSipFaxIfax.Location = New System.Drawing.Point(364, 112)
        Me.lblItemSipFaxIfax.Name = "lblItemSipFaxIfax"
        Me.lblItemSipFaxIfax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemSipFaxIfax.TabIndex = 96
        Me.lblItemSipFaxIfax.Text = "○"
        Me.lblItemSipFaxIfax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemSipFaxIPAddressFax
        '
        Me.lblItemSipFaxIPAddressFax.Location = New System.Drawing.Point(292, 112)
        Me.lblItemSipFaxIPAddressFax.Name = "lblItemSipFaxIPAddressFax"
        Me.lblItemSipFaxIPAddressFax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemSipFaxIPAddressFax.TabIndex = 97
        Me.lblItemSipFaxIPAddressFax.Text = "○"
        Me.lblItemSipFaxIPAddressFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemSipFaxSipFax
        '
        Me.lblItemSipFaxSipFax.Location = New System.Drawing.Point(220, 112)
        Me.lblItemSipFaxSipFax.Name = "lblItemSipFaxSipFax"
        Me.lblItemSipFaxSipFax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemSipFaxSipFax.TabIndex = 93
        Me.lblItemSipFaxSipFax.Text = "○"
        Me.lblItemSipFaxSipFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemSipFaxBox
        '
        Me.lblItemSipFaxBox.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemSipFaxBox.Location = New System.Drawing.Point(144, 108)
        Me.lblItemSipFaxBox.Name = "lblItemSipFaxBox"
        Me.lblItemSipFaxBox.Size = New System.Drawing.Size(72, 36)
        Me.lblItemSipFaxBox.TabIndex = 94
        Me.lblItemSipFaxBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemSipFaxEmail
        '
        Me.lblItemSipFaxEmail.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemSipFaxEmail.Location = New System.Drawing.Point(72, 108)
        Me.lblItemSipFaxEmail.Name = "lblItemSipFaxEmail"
        Me.lblItemSipFaxEmail.Size = New System.Drawing.Size(72, 36)
        Me.lblItemSipFaxEmail.TabIndex = 92
        Me.lblItemSipFaxEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemBoxFax
        '
        Me.lblItemBoxFax.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemBoxFax.Location = New System.Drawing.Point(0, 72)
        Me.lblItemBoxFax.Name = "lblItemBoxFax"
        Me.lblItemBoxFax.Size = New System.Drawing.Size(72, 36)
        Me.lblItemBoxFax.TabIndex = 89
        Me.lblItemBoxFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemBoxIfax
        '
        Me.lblItemBoxIfax.Location = New System.Drawing.Point(364, 76)
        Me.lblItemBoxIfax.Name = "lblItemBoxIfax"
        Me.lblItemBoxIfax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemBoxIfax.TabIndex = 90
        Me.lblItemBoxIfax.Text = "○"
        Me.lblItemBoxIfax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemBoxIPAddressFax
        '
        Me.lblItemBoxIPAddressFax.Location = New System.Drawing.Point(292, 76)
        Me.lblItemBoxIPAddressFax.Name = "lblItemBoxIPAddressFax"
        Me.lblItemBoxIPAddressFax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemBoxIPAddressFax.TabIndex = 91
        Me.lblItemBoxIPAddressFax.Text = "○"
        Me.lblItemBoxIPAddressFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemBoxSipFax
        '
        Me.lblItemBoxSipFax.Location = New System.Drawing.Point(220, 76)
        Me.lblItemBoxSipFax.Name = "lblItemBoxSipFax"
        Me.lblItemBoxSipFax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemBoxSipFax.TabIndex = 87
        Me.lblItemBoxSipFax.Text = "○"
        Me.lblItemBoxSipFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemBoxBox
        '
        Me.lblItemBoxBox.Location = New System.Drawing.Point(148, 76)
        Me.lblItemBoxBox.Name = "lblItemBoxBox"
        Me.lblItemBoxBox.Size = New System.Drawing.Size(66, 32)
        Me.lblItemBoxBox.TabIndex = 88
        Me.lblItemBoxBox.Text = "○"
        Me.lblItemBoxBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemBoxEmail
        '
        Me.lblItemBoxEmail.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemBoxEmail.Location = New System.Drawing.Point(70, 72)
        Me.lblItemBoxEmail.Name = "lblItemBoxEmail"
        Me.lblItemBoxEmail.Size = New System.Drawing.Size(74, 36)
        Me.lblItemBoxEmail.TabIndex = 86
        Me.lblItemBoxEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemEmailFax
        '
        Me.lblItemEmailFax.BackColor = System.Drawing.SystemColors.Control
        Me.lblItemEmailFax.Location = New System.Drawing.Point(0, 37)
        Me.lblItemEmailFax.Name = "lblItemEmailFax"
        Me.lblItemEmailFax.Size = New System.Drawing.Size(72, 35)
        Me.lblItemEmailFax.TabIndex = 83
        Me.lblItemEmailFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemEmailIfax
        '
        Me.lblItemEmailIfax.Location = New System.Drawing.Point(364, 40)
        Me.lblItemEmailIfax.Name = "lblItemEmailIfax"
        Me.lblItemEmailIfax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemEmailIfax.TabIndex = 84
        Me.lblItemEmailIfax.Text = "○"
        Me.lblItemEmailIfax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemEmailIpAddressFax
        '
        Me.lblItemEmailIpAddressFax.Location = New System.Drawing.Point(292, 40)
        Me.lblItemEmailIpAddressFax.Name = "lblItemEmailIpAddressFax"
        Me.lblItemEmailIpAddressFax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemEmailIpAddressFax.TabIndex = 85
        Me.lblItemEmailIpAddressFax.Text = "○"
        Me.lblItemEmailIpAddressFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemEmailSipFax
        '
        Me.lblItemEmailSipFax.Location = New System.Drawing.Point(220, 40)
        Me.lblItemEmailSipFax.Name = "lblItemEmailSipFax"
        Me.lblItemEmailSipFax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemEmailSipFax.TabIndex = 81
        Me.lblItemEmailSipFax.Text = "○"
        Me.lblItemEmailSipFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemEmailBox
        '
        Me.lblItemEmailBox.Location = New System.Drawing.Point(148, 40)
        Me.lblItemEmailBox.Name = "lblItemEmailBox"
        Me.lblItemEmailBox.Size = New System.Drawing.Size(66, 32)
        Me.lblItemEmailBox.TabIndex = 82
        Me.lblItemEmailBox.Text = "○"
        Me.lblItemEmailBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemEmailEmail
        '
        Me.lblItemEmailEmail.Location = New System.Drawing.Point(76, 40)
        Me.lblItemEmailEmail.Name = "lblItemEmailEmail"
        Me.lblItemEmailEmail.Size = New System.Drawing.Size(66, 32)
        Me.lblItemEmailEmail.TabIndex = 80
        Me.lblItemEmailEmail.Text = "○"
        Me.lblItemEmailEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemFaxFax
        '
        Me.lblItemFaxFax.Location = New System.Drawing.Point(4, 4)
        Me.lblItemFaxFax.Name = "lblItemFaxFax"
        Me.lblItemFaxFax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemFaxFax.TabIndex = 77
        Me.lblItemFaxFax.Text = "○"
        Me.lblItemFaxFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemFaxIfax
        '
        Me.lblItemFaxIfax.Location = New System.Drawing.Point(364, 4)
        Me.lblItemFaxIfax.Name = "lblItemFaxIfax"
        Me.lblItemFaxIfax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemFaxIfax.TabIndex = 78
        Me.lblItemFaxIfax.Text = "○"
        Me.lblItemFaxIfax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemFaxIPAddressFax
        '
        Me.lblItemFaxIPAddressFax.Location = New System.Drawing.Point(292, 4)
        Me.lblItemFaxIPAddressFax.Name = "lblItemFaxIPAddressFax"
        Me.lblItemFaxIPAddressFax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemFaxIPAddressFax.TabIndex = 79
        Me.lblItemFaxIPAddressFax.Text = "○"
        Me.lblItemFaxIPAddressFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemFaxSipFax
        '
        Me.lblItemFaxSipFax.Location = New System.Drawing.Point(220, 4)
        Me.lblItemFaxSipFax.Name = "lblItemFaxSipFax"
        Me.lblItemFaxSipFax.Size = New System.Drawing.Size(66, 32)
        Me.lblItemFaxSipFax.TabIndex = 75
        Me.lblItemFaxSipFax.Text = "○"
        Me.lblItemFaxSipFax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemFaxBox
        '
        Me.lblItemFaxBox.Location = New System.Drawing.Point(148, 4)
        Me.lblItemFaxBox.Name = "lblItemFaxBox"
        Me.lblItemFaxBox.Size = New System.Drawing.Size(66, 32)
        Me.lblItemFaxBox.TabIndex = 76
        Me.lblItemFaxBox.Text = "○"
        Me.lblItemFaxBox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblItemFaxEmail
        '
        Me.lblItemFaxEmail.Location = New System.Drawing.Point(76, 4)
        Me.lblItemFaxEmail.Name = "lblItemFaxEmail"
        Me.lblItemFaxEmail.Size = New System.Drawing.Size(66, 32)
        Me.lblItemFaxEmail.TabIndex = 74
        Me.lblItemFaxEmail.Text = "○"
        Me.lblItemFaxEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblColumnSipFax
        '
        Me.lblColumnSipFax.Location = New System.Drawing.Point(360, 4)
        Me.lblColumnSipFax.Name = "lblColumnSipFax"
        Me.lblColumnSipFax.Size = New System.Drawing.Size(68, 56)
        Me.lblColumnSipFax.TabIndex = 65
        Me.lblColumnSipFax.Text = "SIPファクス"
        Me.lblColumnSipFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblColumnBox
        '
        Me.lblColumnBox.Location = New System.Drawing.Point(288, 4)
        Me.lblColumnBox.Name = "lblColumnBox"
        Me.lblColumnBox.Size = New System.Drawing.Size(68, 56)
        Me.lblColumnBox.TabIndex = 66
        Me.lblColumnBox.Text = "ボックス"
        Me.lblColumnBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblColumnEmail
        '
        Me.lblColumnEmail.Location = New System.Drawing.Point(216, 4)
        Me.lblColumnEmail.Name = "lblColumnEmail"
        Me.lblColumnEmail.Size = New System.Drawing.Size(68, 56)
        Me.lblColumnEmail.TabIndex = 67
        Me.lblColumnEmail.Text = "Email"
        Me.lblColumnEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblColumnIfax
        '
        Me.lblColumnIfax.Location = New System.Drawing.Point(504, 4)
        Me.lblColumnIfax.Name = "lblColumnIfax"
        Me.lblColumnIfax.Size = New System.Drawing.Size(68, 56)
        Me.lblColumnIfax.TabIndex = 62
        Me.lblColumnIfax.Text = "インターネットファクス"
        Me.lblColumnIfax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblColumnIPAddressFax
        '
        Me.lblColumnIPAddressFax.Location = New System.Drawing.Point(432, 4)
        Me.lblColumnIPAddressFax.Name = "lblColumnIPAddressFax"
        Me.lblColumnIPAddressFax.Size = New System.Drawing.Size(68, 56)
        Me.lblColumnIPAddressFax.TabIndex = 63
        Me.lblColumnIPAddressFax.Text = "IPアドレスファクス"
        Me.lblColumnIPAddressFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblColumnFax
        '
        Me.lblColumnFax.Location = New System.Drawing.Point(144, 4)
        Me.lblColumnFax.Name = "lblColumnFax"
        Me.lblColumnFax.Size = New System.Drawing.Size(68, 56)
        Me.lblColumnFax.TabIndex = 64
        Me.lblColumnFax.Text = "ファクス"
        Me.lblColumnFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSendMode
        '
        Me.lblSendMode.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSendMode.Location = New System.Drawing.Point(4, 4)
        Me.lblSendMode.Name = "lblSendMode"
        Me.lblSendMode.Size = New System.Drawing.Size(136, 54)
        Me.lblSendMode.TabIndex = 61
        Me.lblSendMode.Text = "宛先区分"
        Me.lblSendMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRowIfax
        '
        Me.lblRowIfax.Location = New System.Drawing.Point(4, 248)
        Me.lblRowIfax.Name = "lblRowIfax"
        Me.lblRowIfax.Size = New System.Drawing.Size(136, 32)
        Me.lblRowIfax.TabIndex = 55
        Me.lblRowIfax.Text = "インターネットファクス"
        Me.lblRowIfax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRowEmail
        '
        Me.lblRowEmail.Location = New System.Drawing.Point(4, 104)
        Me.lblRowEmail.Name = "lblRowEmail"
        Me.lblRowEmail.Size = New System.Drawing.Size(136, 32)
        Me.lblRowEmail.TabIndex = 59
        Me.lblRowEmail.Text = "Email"
        Me.lblRowEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRowFax
        '
        Me.lblRowFax.Location = New System.Drawing.Point(4, 68)
        Me.lblRowFax.Name = "lblRowFax"
        Me.lblRowFax.Size = New System.Drawing.Size(136, 32)
        Me.lblRowFax.TabIndex = 60
        Me.lblRowFax.Text = "ファクス"
        Me.lblRowFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRowIPAddressFax
        '
        Me.lblRowIPAddressFax.Location = New System.Drawing.Point(4, 212)
        Me.lblRowIPAddressFax.Name = "lblRowIPAddressFax"
        Me.lblRowIPAddressFax.Size = New System.Drawing.Size(136, 32)
        Me.lblRowIPAddressFax.TabIndex = 58
        Me.lblRowIPAddressFax.Text = "IPアドレスファクス"
        Me.lblRowIPAddressFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRowSipFax
        '
        Me.lblRowSipFax.Location = New System.Drawing.Point(4, 176)
        Me.lblRowSipFax.Name = "lblRowSipFax"
        Me.lblRowSipFax.Size = New System.Drawing.Size(136, 32)
        Me.lblRowSipFax.TabIndex = 56
        Me.lblRowSipFax.Text = "SIPファクス"
        Me.lblRowSipFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRowBox
        '
        Me.lblRowBox.Location = New System.Drawing.Point(4, 140)
        Me.lblRowBox.Name = "lblRowBox"
        Me.lblRowBox.Size = New System.Drawing.Size(136, 32)
        Me.lblRowBox.TabIndex = 57
        Me.lblRowBox.Text = "ボックス"
        Me.lblRowBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FDispCombiError
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(592, 406)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlButtons_No)
        Me.Controls.Add(Me.pnlTop)
        Me.Name = "FDispCombiError"
        Me.Text = "グループ宛先、ファクス系の混在同報送受信の組合せ"
        Me.pnlTop.ResumeLayout(False)
        Me.pnlButtons_No.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlSpread.ResumeLayout(False)
        Me.pnlDisp.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents pnlButtons_No As System.Windows.Forms.Panel
    Protected WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents pnlSpread As System.Windows.Forms.Panel
    Friend WithEvents lblSendMode As System.Windows.Forms.Label
    Friend WithEvents lblRowIfax As System.Windows.Forms.Label
    Friend WithEvents lblRowEmail As System.Windows.Forms.Label
    Friend WithEvents lblRowFax As System.Windows.Forms.Label
    Friend WithEvents lblRowIPAddressFax As System.Windows.Forms.Label
    Friend WithEvents lblRowSipFax As System.Windows.Forms.Label
    Friend WithEvents lblRowBox As System.Windows.Forms.Label
    Friend WithEvents lblColumnSipFax As System.Windows.Forms.Label
    Friend WithEvents lblColumnBox As System.Windows.Forms.Label
    Friend WithEvents lblColumnEmail As System.Windows.Forms.Label
    Friend WithEvents lblColumnIfax As System.Windows.Forms.Label
    Friend WithEvents lblColumnIPAddressFax As System.Windows.Forms.Label
    Friend WithEvents lblColumnFax As System.Windows.Forms.Label
    Friend WithEvents lblItemFaxFax As System.Windows.Forms.Label
    Friend WithEvents lblItemFaxIfax As System.Windows.Forms.Label
    Friend WithEvents lblItemFaxIPAddressFax As System.Windows.Forms.Label
    Friend WithEvents lblItemFaxSipFax As System.Windows.Forms.Label
    Friend WithEvents lblItemFaxBox As System.Windows.Forms.Label
    Friend WithEvents lblItemFaxEmail As System.Windows.Forms.Label
    Friend WithEvents pnlDisp As System.Windows.Forms.Panel
    Friend WithEvents pnlColumn0 As System.Windows.Forms.Panel
    Friend WithEvents pnlColumn1 As System.Windows.Forms.Panel
    Friend WithEvents pnlColumn5 As System.Windows.Forms.Panel
    Friend WithEvents pnlColumn4 As System.Windows.Forms.Panel
    Friend WithEvents pnlColumn3 As System.Windows.Forms.Panel
    Friend WithEvents pnlColumn2 As System.Windows.Forms.Panel
    Friend WithEvents pnlRow0 As System.Windows.Forms.Panel
    Friend WithEvents pnlRow5 As System.Windows.Forms.Panel
    Friend WithEvents pnlRow4 As System.Windows.Forms.Panel
    Friend WithEvents pnlRow3 As System.Windows.Forms.Panel
    Friend WithEvents pnlRow2 As System.Windows.Forms.Panel
    Friend WithEvents pnlRow1 As System.Windows.Forms.Panel
    Friend WithEvents lblItemEmailFax As System.Windows.Forms.Label
    Friend WithEvents lblItemEmailIfax As System.Windows.Forms.Label
    Friend WithEvents lblItemEmailIpAddressFax As System.Windows.Forms.Label
    Friend WithEvents lblItemEmailSipFax As System.Windows.Forms.Label
    Friend WithEvents lblItemEmailBox As System.Windows.Forms.Label
    Friend WithEvents lblItemEmailEmail As System.Windows.Forms.Label
    Friend WithEvents lblItemBoxFax As System.Windows.Forms.Label
    Friend WithEvents lblItemBoxIfax As System.Windows.Forms.Label
    Friend WithEvents lblItemBoxIPAddressFax As System.Windows.Forms.Label
    Friend WithEvents lblItemBoxSipFax As System.Windows.Forms.Label
    Friend WithEvents lblItemBoxBox As System.Windows.Forms.Label
    Friend WithEvents lblItemBoxEmail As System.Windows.Forms.Label
    Friend WithEvents lblItemIfaxFax As System.Windows.Forms.Label
    Friend WithEvents lblItemIfaxIfax As System.Windows.Forms.Label
    Friend WithEvents lblItemIfaxIPAddressFax As System.Windows.Forms.Label
    Friend WithEvents lblItemIfaxSipFax As System.Windows.Forms.Label
    Friend WithEvents lblItemIfaxBox As System.Windows.Forms.Label
    Friend WithEvents lblItemIfaxEmail As System.Windows.Forms.Label
    Friend WithEvents lblItemIPAddressFaxFax As System.Windows.Forms.Label
    Friend WithEvents lblItemIPAddressFaxIfax As System.Windows.Forms.Label
    Friend WithEvents lblItemIPAddressFaxIPAddressFax As System.Windows.Forms.Label
    Friend WithEvents lblItemIPAddressFaxSipFax As System.Windows.Forms.Label
    Friend WithEvents lblItemIPAddressFaxBox As System.Windows.Forms.Label
    Friend WithEvents lblItemIPAddressFaxEmail As System.Windows.Forms.Label
    Friend WithEvents lblItemSipFaxFax As System.Windows.Forms.Label
    Friend WithEvents lblItemSipFaxIfax As System.Windows.Forms.Label
    Friend WithEvents lblItemSipFaxIPAddressFax As System.Windows.Forms.Label
    Friend WithEvents lblItemSipFaxSipFax As System.Windows.Forms.Label
    Friend WithEvents lblItemSipFaxBox As System.Windows.Forms.Label
    Friend WithEvents lblItemSipFaxEmail As System.Windows.Forms.Label
End Class
End Namespace
