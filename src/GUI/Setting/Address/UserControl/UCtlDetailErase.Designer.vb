Namespace GUI.Setting.Address.UserControl
Partial Class UCtlDetailErase
	Inherits System.Windows.Forms.UserControl

	'UserControl 는 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
    End Sub

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents ctlTop As UCtlSizeSettingFrame
    Friend WithEvents ctlLeft As UCtlSizeSettingFrame
    Friend WithEvents ctlRight As UCtlSizeSettingFrame
    Friend WithEvents ctlBottom As UCtlSizeSettingFrame
    Friend WithEvents ctlFrame As UCtlSizeSettingFrame
    Friend WithEvents rdoFractionalSetting_Acs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFrameSetting_Acs As System.Windows.Forms.RadioButton
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlDetailErase))
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.rdoFractionalSetting_Acs = New System.Windows.Forms.RadioButton
        Me.rdoFrameSetting_Acs = New System.Windows.Forms.RadioButton
        Me.ctlTop = New UCtlSizeSettingFrame
        Me.ctlLeft = New UCtlSizeSettingFrame
        Me.ctlRight = New UCtlSizeSettingFrame
        Me.ctlBottom = New UCtlSizeSettingFrame
        Me.ctlFrame = New UCtlSizeSettingFrame
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 154)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 74
        Me.pctInformation.TabStop = False
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 156)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(520, 28)
        Me.lblDetail.TabIndex = 6
        Me.lblDetail.Text = ""
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.rdoFractionalSetting_Acs)
        Me.grpSetting.Controls.Add(Me.rdoFrameSetting_Acs)
        Me.grpSetting.Location = New System.Drawing.Point(2, 4)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(148, 82)
        Me.grpSetting.TabIndex = 0
        Me.grpSetting.TabStop = False
        Me.grpSetting.Text = "設定方法"
        '
        'rdoFractionalSetting_Acs
        '
        Me.rdoFractionalSetting_Acs.Location = New System.Drawing.Point(8, 48)
        Me.rdoFractionalSetting_Acs.Name = "rdoFractionalSetting_Acs"
        Me.rdoFractionalSetting_Acs.Size = New System.Drawing.Size(138, 32)
        Me.rdoFractionalSetting_Acs.TabIndex = 1
        Me.rdoFractionalSetting_Acs.Text = "Private Einstellunnen"
        '
        'rdoFrameSetting_Acs
        '
        Me.rdoFrameSetting_Acs.Location = New System.Drawing.Point(8, 16)
        Me.rdoFrameSetting_Acs.Name = "rdoFrameSetting_Acs"
        Me.rdoFrameSetting_Acs.Size = New System.Drawing.Size(138, 32)
        Me.rdoFrameSetting_Acs.TabIndex = 0
        Me.rdoFrameSetting_Acs.Text = "E-Mail-Einstelunnen"
        '
        'ctlTop
        '
        Me.ctlTop.LabelText = "上"
        Me.ctlTop.Location = New System.Drawing.Point(290, 2)
        Me.ctlTop.Name = "ctlTop"
        Me.ctlTop.Size = New System.Drawing.Size(140, 62)
        Me.ctlTop.TabIndex = 1
        Me.ctlTop.UnitText = "pulgada"
        '
        'ctlLeft
        '
        Me.ctlLeft.LabelText = "左"
        Me.ctlLeft.Location = New System.Drawing.Point(150, 50)
        Me.ctlLeft.Name = "ctlLeft"
        Me.ctlLeft.Size = New System.Drawing.Size(140, 62)
        Me.ctlLeft.TabIndex = 2
        Me.ctlLeft.UnitText = "pulgada"
        '
        'ctlRight
        '
        Me.ctlRight.LabelText = "右"
        Me.ctlRight.Location = New System.Drawing.Point(430, 50)
        Me.ctlRight.Name = "ctlRight"
        Me.ctlRight.Size = New System.Drawing.Size(140, 62)
        Me.ctlRight.TabIndex = 4
        Me.ctlRight.UnitText = "pulgada"
        '
        'ctlBottom
        '
        Me.ctlBottom.LabelText = "下"
        Me.ctlBottom.Location = New System.Drawing.Point(290, 92)
        Me.ctlBottom.Name = "ctlBottom"
        Me.ctlBottom.Size = New System.Drawing.Size(140, 62)
        Me.ctlBottom.TabIndex = 5
        Me.ctlBottom.UnitText = "pulgada"
        '
        'ctlFrame
        '
        Me.ctlFrame.LabelText = "枠消し"
        Me.ctlFrame.Location = New System.Drawing.Point(2, 88)
        Me.ctlFrame.Name = "ctlFrame"
        Me.ctlFrame.Size = New System.Drawing.Size(148, 62)
        Me.ctlFrame.TabIndex = 3
        Me.ctlFrame.UnitText = "pulgada"
        '
        'UCtlDetailErase
        '
        Me.Controls.Add(Me.ctlFrame)
        Me.Controls.Add(Me.ctlBottom)
        Me.Controls.Add(Me.ctlRight)
        Me.Controls.Add(Me.ctlLeft)
        Me.Controls.Add(Me.ctlTop)
        Me.Controls.Add(Me.grpSetting)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Name = "UCtlDetailErase"
        Me.Size = New System.Drawing.Size(576, 190)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
