Namespace GUI.Setting.Authentication.AuthServer
Partial Class FSelectMode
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

    Protected WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents ttpServerType As System.Windows.Forms.ToolTip
    Friend WithEvents rdoLdap As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNds As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSmb2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSmb As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAD As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNdsTcpip As System.Windows.Forms.RadioButton
    Public WithEvents hlpServerType As System.Windows.Forms.HelpProvider
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lnkHelp = New System.Windows.Forms.LinkLabel()
        Me.ttpServerType = New System.Windows.Forms.ToolTip(Me.components)
        Me.hlpServerType = New System.Windows.Forms.HelpProvider()
        Me.rdoLdap = New System.Windows.Forms.RadioButton()
        Me.rdoNds = New System.Windows.Forms.RadioButton()
        Me.rdoSmb2 = New System.Windows.Forms.RadioButton()
        Me.rdoSmb = New System.Windows.Forms.RadioButton()
        Me.rdoAD = New System.Windows.Forms.RadioButton()
        Me.rdoNdsTcpip = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(161, 169)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 26)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Tag = "02274"
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(277, 169)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 26)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Tag = "02394"
        Me.btnCancel.Text = "キャンセル"
        '
        'lnkHelp
        '
        Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
        Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lnkHelp.Location = New System.Drawing.Point(12, 171)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(88, 28)
        Me.lnkHelp.TabIndex = 8
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Tag = "02611"
        Me.lnkHelp.Text = "ヘルプ(F1)"
        Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoLdap
        '
        Me.rdoLdap.Location = New System.Drawing.Point(39, 132)
        Me.rdoLdap.Name = "rdoLdap"
        Me.rdoLdap.Size = New System.Drawing.Size(334, 23)
        Me.rdoLdap.TabIndex = 5
        Me.rdoLdap.Text = "LDAP"
        '
        'rdoNds
        '
        Me.rdoNds.Location = New System.Drawing.Point(39, 84)
        Me.rdoNds.Name = "rdoNds"
        Me.rdoNds.Size = New System.Drawing.Size(334, 23)
        Me.rdoNds.TabIndex = 3
        Me.rdoNds.Text = "NDS over IPX"
        '
        'rdoSmb2
        '
        Me.rdoSmb2.Location = New System.Drawing.Point(39, 60)
        Me.rdoSmb2.Name = "rdoSmb2"
        Me.rdoSmb2.Size = New System.Drawing.Size(334, 23)
        Me.rdoSmb2.TabIndex = 2
        Me.rdoSmb2.Text = "NTLMv2"
        '
        'rdoSmb
        '
        Me.rdoSmb.Location = New System.Drawing.Point(39, 36)
        Me.rdoSmb.Name = "rdoSmb"
        Me.rdoSmb.Size = New System.Drawing.Size(334, 23)
        Me.rdoSmb.TabIndex = 1
        Me.rdoSmb.Text = "SMB(NTLMv1)"
        '
        'rdoAD
        '
        Me.rdoAD.Location = New System.Drawing.Point(39, 12)
        Me.rdoAD.Name = "rdoAD"
        Me.rdoAD.Size = New System.Drawing.Size(334, 23)
        Me.rdoAD.TabIndex = 0
        Me.rdoAD.Text = "Active Directory"
        '
        'rdoNdsTcpip
        '
        Me.rdoNdsTcpip.Location = New System.Drawing.Point(39, 108)
        Me.rdoNdsTcpip.Name = "rdoNdsTcpip"
        Me.rdoNdsTcpip.Size = New System.Drawing.Size(334, 23)
        Me.rdoNdsTcpip.TabIndex = 4
        Me.rdoNdsTcpip.Text = "NDS over TCP/IP"
        '
        'FSelectMode
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(394, 208)
        Me.Controls.Add(Me.rdoNdsTcpip)
        Me.Controls.Add(Me.lnkHelp)
        Me.Controls.Add(Me.rdoLdap)
        Me.Controls.Add(Me.rdoNds)
        Me.Controls.Add(Me.rdoSmb2)
        Me.Controls.Add(Me.rdoSmb)
        Me.Controls.Add(Me.rdoAD)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.hlpServerType.SetHelpKeyword(Me, "/data/PSDA_ExternalServerSet.html#authServer")
        Me.hlpServerType.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FSelectMode"
        Me.hlpServerType.SetShowHelp(Me, True)
        Me.Text = "サーバタイプの選択"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
