Namespace GUI.Main.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FFileImportOptionSetting
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlButtons_No As System.Windows.Forms.Panel
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Protected WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents grpDeviceTypeSelect As System.Windows.Forms.GroupBox
    Friend WithEvents IPADDR As System.Windows.Forms.Label
    Friend WithEvents rdoDeviceTypeMono_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDeviceTypeColor_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents grpFTP As System.Windows.Forms.GroupBox
    Friend WithEvents chkFtpPASV_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkFtpProxy_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents grpWebDAV As System.Windows.Forms.GroupBox
    Friend WithEvents chkWebDAVSsl_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkWebDAVProxy_Acs As System.Windows.Forms.CheckBox
    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pnlButtons_No = New System.Windows.Forms.Panel
        Me.lnkHelp = New System.Windows.Forms.LinkLabel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpDeviceTypeSelect = New System.Windows.Forms.GroupBox
        Me.IPADDR = New System.Windows.Forms.Label
        Me.rdoDeviceTypeMono_Acs = New System.Windows.Forms.RadioButton
        Me.rdoDeviceTypeColor_Acs = New System.Windows.Forms.RadioButton
        Me.grpFTP = New System.Windows.Forms.GroupBox
        Me.chkFtpPASV_Acs = New System.Windows.Forms.CheckBox
        Me.chkFtpProxy_Acs = New System.Windows.Forms.CheckBox
        Me.grpWebDAV = New System.Windows.Forms.GroupBox
        Me.chkWebDAVSsl_Acs = New System.Windows.Forms.CheckBox
        Me.chkWebDAVProxy_Acs = New System.Windows.Forms.CheckBox
        Me.pnlButtons_No.SuspendLayout()
        Me.grpDeviceTypeSelect.SuspendLayout()
        Me.grpFTP.SuspendLayout()
        Me.grpWebDAV.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlButtons_No
        '
        Me.pnlButtons_No.Controls.Add(Me.lnkHelp)
        Me.pnlButtons_No.Controls.Add(Me.btnOK)
        Me.pnlButtons_No.Controls.Add(Me.btnCancel)
        Me.pnlButtons_No.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons_No.Location = New System.Drawing.Point(0, 289)
        Me.pnlButtons_No.Name = "pnlButtons_No"
        Me.pnlButtons_No.Size = New System.Drawing.Size(472, 44)
        Me.pnlButtons_No.TabIndex = 3
        '
        'lnkHelp
        '
        Me.lnkHelp.Location = New System.Drawing.Point(12, 16)
        Me.lnkHelp.Name = "lnkHelp"
        Me.lnkHelp.Size = New System.Drawing.Size(100, 16)
        Me.lnkHelp.TabIndex = 2
        Me.lnkHelp.TabStop = True
        Me.lnkHelp.Text = "Help"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(240, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(356, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(108, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        '
        'grpDeviceTypeSelect
        '
        Me.grpDeviceTypeSelect.Controls.Add(Me.IPADDR)
        Me.grpDeviceTypeSelect.Controls.Add(Me.rdoDeviceTypeColor_Acs)
        Me.grpDeviceTypeSelect.Controls.Add(Me.rdoDeviceTypeMono_Acs)
        Me.grpDeviceTypeSelect.Location = New System.Drawing.Point(16, 8)
        Me.grpDeviceTypeSelect.Name = "grpDeviceTypeSelect"
        Me.grpDeviceTypeSelect.Size = New System.Drawing.Size(448, 110)
        Me.grpDeviceTypeSelect.TabIndex = 0
        Me.grpDeviceTypeSelect.TabStop = False
        Me.grpDeviceTypeSelect.Text = "Device Type Select"
        '
        'IPADDR
        '
        Me.IPADDR.Location = New System.Drawing.Point(8, 18)
        Me.IPADDR.Name = "IPADDR"
        Me.IPADDR.Size = New System.Drawing.Size(434, 20)
        Me.IPADDR.TabIndex = 0
        Me.IPADDR.Text = "IPADDR"
        '
        'rdoDeviceTypeColor_Acs
        '
        Me.rdoDeviceTypeColor_Acs.Location = New System.Drawing.Point(8, 44)
        Me.rdoDeviceTypeColor_Acs.Name = "rdoDeviceTypeColor_Acs"
        Me.rdoDeviceTypeColor_Acs.Size = New System.Drawing.Size(434, 24)
        Me.rdoDeviceTypeColor_Acs.TabIndex = 1
        Me.rdoDeviceTypeColor_Acs.Text = "Device Type Color"
        '
        'rdoDeviceTypeMono_Acs
        '
        Me.rdoDeviceTypeMono_Acs.Location = New System.Drawing.Point(8, 74)
        Me.rdoDeviceTypeMono_Acs.Name = "rdoDeviceTypeMono_Acs"
        Me.rdoDeviceTypeMono_Acs.Size = New System.Drawing.Size(434, 24)
        Me.rdoDeviceTypeMono_Acs.TabIndex = 2
        Me.rdoDeviceTypeMono_Acs.Text = "Device Type Mono"
        '
        'grpFTP
        '
        Me.grpFTP.Controls.Add(Me.chkFtpPASV_Acs)
        Me.grpFTP.Controls.Add(Me.chkFtpProxy_Acs)
        Me.grpFTP.Location = New System.Drawing.Point(16, 124)
        Me.grpFTP.Name = "grpFTP"
        Me.grpFTP.Size = New System.Drawing.Size(448, 76)
        Me.grpFTP.TabIndex = 1
        Me.grpFTP.TabStop = False
        Me.grpFTP.Text = "FTP"
        '
        'chkFtpPASV_Acs
        '
        Me.chkFtpPASV_Acs.Location = New System.Drawing.Point(8, 18)
        Me.chkFtpPASV_Acs.Name = "chkFtpPASV_Acs"
        Me.chkFtpPASV_Acs.Size = New System.Drawing.Size(434, 24)
        Me.chkFtpPASV_Acs.TabIndex = 0
        Me.chkFtpPASV_Acs.Text = "Ftp PASV"
        '
        'chkFtpProxy_Acs
        '
        Me.chkFtpProxy_Acs.Location = New System.Drawing.Point(8, 46)
        Me.chkFtpProxy_Acs.Name = "chkFtpProxy_Acs"
        Me.chkFtpProxy_Acs.Size = New System.Drawing.Size(434, 24)
        Me.chkFtpProxy_Acs.TabIndex = 1
        Me.chkFtpProxy_Acs.Text = "Ftp Proxy"
        '
        'grpWebDAV
        '
        Me.grpWebDAV.Controls.Add(Me.chkWebDAVSsl_Acs)
        Me.grpWebDAV.Controls.Add(Me.chkWebDAVProxy_Acs)
        Me.grpWebDAV.Location = New System.Drawing.Point(16, 206)
        Me.grpWebDAV.Name = "grpWebDAV"
        Me.grpWebDAV.Size = New System.Drawing.Size(448, 76)
        Me.grpWebDAV.TabIndex = 2
        Me.grpWebDAV.TabStop = False
        Me.grpWebDAV.Text = "Web DAV"
        '
        'chkWebDAVSsl_Acs
        '
        Me.chkWebDAVSsl_Acs.Location = New System.Drawing.Point(8, 18)
        Me.chkWebDAVSsl_Acs.Name = "chkWebDAVSsl_Acs"
        Me.chkWebDAVSsl_Acs.Size = New System.Drawing.Size(434, 24)
        Me.chkWebDAVSsl_Acs.TabIndex = 0
        Me.chkWebDAVSsl_Acs.Text = "Web DAV Ssl"
        '
        'chkWebDAVProxy_Acs
        '
        Me.chkWebDAVProxy_Acs.Location = New System.Drawing.Point(8, 46)
        Me.chkWebDAVProxy_Acs.Name = "chkWebDAVProxy_Acs"
        Me.chkWebDAVProxy_Acs.Size = New System.Drawing.Size(434, 24)
        Me.chkWebDAVProxy_Acs.TabIndex = 1
        Me.chkWebDAVProxy_Acs.Text = "Web DAV Proxy"
        '
        'FFileImportOptionSetting
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(472, 333)
        Me.Controls.Add(Me.grpWebDAV)
        Me.Controls.Add(Me.grpFTP)
        Me.Controls.Add(Me.grpDeviceTypeSelect)
        Me.Controls.Add(Me.pnlButtons_No)
        Me.Name = "FFileImportOptionSetting"
        Me.Text = "File Import Option Setting"
        Me.pnlButtons_No.ResumeLayout(False)
        Me.grpDeviceTypeSelect.ResumeLayout(False)
        Me.grpFTP.ResumeLayout(False)
        Me.grpWebDAV.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
