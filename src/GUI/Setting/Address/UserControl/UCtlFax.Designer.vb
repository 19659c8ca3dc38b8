Namespace GUI.Setting.Address.UserControl
Partial Class UCtlFax
    Inherits System.Windows.Forms.UserControl

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If

        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkComm_Acs As System.Windows.Forms.CheckBox

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents chkG3_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblNumber_Acs As System.Windows.Forms.Label
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents txtNumber As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents grpV34ECM As System.Windows.Forms.GroupBox
    Friend WithEvents chkCheck_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents cmbLine As System.Windows.Forms.ComboBox
    Friend WithEvents chkECM_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents chkV34_Acs As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.lblLine_Acs = New System.Windows.Forms.Label
        Me.cmbLine = New System.Windows.Forms.ComboBox
        Me.chkCheck_Acs = New System.Windows.Forms.CheckBox
        Me.grpV34ECM = New System.Windows.Forms.GroupBox
        Me.chkECM_Acs = New System.Windows.Forms.CheckBox
        Me.chkV34_Acs = New System.Windows.Forms.CheckBox
        Me.txtNumber = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.chkComm_Acs = New System.Windows.Forms.CheckBox
        Me.chkG3_Acs = New System.Windows.Forms.CheckBox
        Me.lblNumber_Acs = New System.Windows.Forms.Label
        Me.grpSetting.SuspendLayout()
        Me.grpV34ECM.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSetting
        '
        Me.grpSetting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpSetting.Controls.Add(Me.lblLine_Acs)
        Me.grpSetting.Controls.Add(Me.cmbLine)
        Me.grpSetting.Controls.Add(Me.chkCheck_Acs)
        Me.grpSetting.Controls.Add(Me.grpV34ECM)
        Me.grpSetting.Controls.Add(Me.txtNumber)
        Me.grpSetting.Controls.Add(Me.chkComm_Acs)
        Me.grpSetting.Controls.Add(Me.chkG3_Acs)
        Me.grpSetting.Controls.Add(Me.lblNumber_Acs)
        Me.grpSetting.Location = New System.Drawing.Point(8, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(576, 196)
        Me.grpSetting.TabIndex = 0
        Me.grpSetting.TabStop = False
        Me.grpSetting.Text = "ダイアル設定"
        '
        'lblLine_Acs
        '
        Me.lblLine_Acs.Location = New System.Drawing.Point(296, 156)
        Me.lblLine_Acs.Name = "lblLine_Acs"
        Me.lblLine_Acs.Size = New System.Drawing.Size(116, 32)
        Me.lblLine_Acs.TabIndex = 6
        Me.lblLine_Acs.Text = "回線指定XXXXXXXXXXXXXX"
        '
        'cmbLine
        '
        Me.cmbLine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLine.Location = New System.Drawing.Point(416, 154)
        Me.cmbLine.Name = "cmbLine"
        Me.cmbLine.Size = New System.Drawing.Size(144, 20)
        Me.cmbLine.TabIndex = 7
        '
        'chkCheck_Acs
        '
        Me.chkCheck_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCheck_Acs.Location = New System.Drawing.Point(48, 72)
        Me.chkCheck_Acs.Name = "chkCheck_Acs"
        Me.chkCheck_Acs.Size = New System.Drawing.Size(236, 20)
        Me.chkCheck_Acs.TabIndex = 4
        Me.chkCheck_Acs.Text = "Dest. Check Before Tx."
        '
        'grpV34ECM
        '
        Me.grpV34ECM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpV34ECM.Controls.Add(Me.chkECM_Acs)
        Me.grpV34ECM.Controls.Add(Me.chkV34_Acs)
        Me.grpV34ECM.Location = New System.Drawing.Point(292, 52)
        Me.grpV34ECM.Name = "grpV34ECM"
        Me.grpV34ECM.Size = New System.Drawing.Size(268, 96)
        Me.grpV34ECM.TabIndex = 5
        Me.grpV34ECM.TabStop = False
        Me.grpV34ECM.Text = "ECM・V34"
        '
        'chkECM_Acs
        '
        Me.chkECM_Acs.Location = New System.Drawing.Point(16, 44)
        Me.chkECM_Acs.Name = "chkECM_Acs"
        Me.chkECM_Acs.Size = New System.Drawing.Size(246, 20)
        Me.chkECM_Acs.TabIndex = 4
        Me.chkECM_Acs.Text = "ECM オフ"
        '
        'chkV34_Acs
        '
        Me.chkV34_Acs.Location = New System.Drawing.Point(16, 18)
        Me.chkV34_Acs.Name = "chkV34_Acs"
        Me.chkV34_Acs.Size = New System.Drawing.Size(246, 20)
        Me.chkV34_Acs.TabIndex = 3
        Me.chkV34_Acs.Text = "V34 オフ"
        '
        'txtNumber
        '
        Me.txtNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNumber.Location = New System.Drawing.Point(156, 20)
        Me.txtNumber.MaxLength = 32767
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumber.Size = New System.Drawing.Size(404, 20)
        Me.txtNumber.SupplementText = "Label1"
        Me.txtNumber.TabIndex = 1
        Me.txtNumber.TextReadOnly = False
        '
        'chkComm_Acs
        '
        Me.chkComm_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkComm_Acs.Location = New System.Drawing.Point(48, 96)
        Me.chkComm_Acs.Name = "chkComm_Acs"
        Me.chkComm_Acs.Size = New System.Drawing.Size(236, 20)
        Me.chkComm_Acs.TabIndex = 3
        Me.chkComm_Acs.Text = "海外通信機能ON"
        Me.chkComm_Acs.Visible = False
        '
        'chkG3_Acs
        '
        Me.chkG3_Acs.Location = New System.Drawing.Point(32, 48)
        Me.chkG3_Acs.Name = "chkG3_Acs"
        Me.chkG3_Acs.Size = New System.Drawing.Size(252, 20)
        Me.chkG3_Acs.TabIndex = 2
        Me.chkG3_Acs.Text = "Specify an each G3 address"
        Me.chkG3_Acs.Visible = False
        '
        'lblNumber_Acs
        '
        Me.lblNumber_Acs.Location = New System.Drawing.Point(16, 20)
        Me.lblNumber_Acs.Name = "lblNumber_Acs"
        Me.lblNumber_Acs.Size = New System.Drawing.Size(136, 20)
        Me.lblNumber_Acs.TabIndex = 0
        Me.lblNumber_Acs.Text = "宛先:"
        Me.lblNumber_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UCtlFax
        '
        Me.Controls.Add(Me.grpSetting)
        Me.Name = "UCtlFax"
        Me.Size = New System.Drawing.Size(592, 210)
        Me.grpSetting.ResumeLayout(False)
        Me.grpV34ECM.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblLine_Acs As System.Windows.Forms.Label

End Class
End Namespace
