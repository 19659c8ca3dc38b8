Namespace GUI.MdiChild.AuthSetting
    Partial Class MfpAuthSetting
        Inherits AbstractMfpView

        'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Windows フォーム デザイナで必要です。
        Private components As System.ComponentModel.IContainer

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
            Me.pnlMode = New System.Windows.Forms.Panel()
            Me.pnlDispMode = New System.Windows.Forms.Panel()
            Me.lblMode = New System.Windows.Forms.Label()
            Me.lblSettingMode = New System.Windows.Forms.TextBox()
            Me.pnlModeButton = New System.Windows.Forms.Panel()
            Me.btnChangeMode_Acs = New System.Windows.Forms.Button()
            Me.pnlLeft = New System.Windows.Forms.Panel()
            Me.pnlRight = New System.Windows.Forms.Panel()
            Me.lblTitle_Acs = New System.Windows.Forms.Label()
            Me.lstSetting = New System.Windows.Forms.ListView()
            Me.Splitter1 = New System.Windows.Forms.Splitter()
            Me.pnlDetail = New System.Windows.Forms.Panel()
            Me.grpSetting = New System.Windows.Forms.GroupBox()
            Me.ctlPublicEnabled = New UserControl.UCtlPublicEnabled()
            Me.ctlPublicFunc = New UserControl.UCtUCtlPublicFunc()
            Me.ctlSendAddressLimit = New UserControl.UCtlCheck()
            Me.ctlEnableHomeAddress = New UserControl.UCtlCheck()
            Me.ctlUandTColorManage = New UserControl.UCtlCombo()
            Me.ctlLogOut = New UserControl.UCtlCheck()
            Me.ctlADReusableTime = New UserControl.UCtlText()
            Me.ctlPublicBoxLimit = New UserControl.UCtlPublicBoxLimit()
            Me.ctlPublicUser = New UserControl.UCtlPublicUser()
            Me.ctlUserList = New UserControl.UCtlCheck()
            Me.ctlUserMethod = New UserControl.UCtlCombo()
            Me.ctlNotSpecify = New UserControl.UCtlCheck()
            Me.ctlConnect = New UserControl.UCtlCheck()
            Me.ctlUserCounter = New UserControl.UCtlDispCounter()
            Me.ctlCounterLimitAction = New UserControl.UCtlCombo()
            Me.lblDetail = New System.Windows.Forms.Label()
            Me.ctlMiddleAuthServer = New UserControl.UCtlMiddleAuthServer()
            Me.pnlMiddle = New System.Windows.Forms.Panel()
            Me.pnlMode.SuspendLayout()
            Me.pnlDispMode.SuspendLayout()
            Me.pnlModeButton.SuspendLayout()
            Me.pnlDetail.SuspendLayout()
            Me.grpSetting.SuspendLayout()
            Me.pnlMiddle.SuspendLayout()
            Me.SuspendLayout()
            '
            'pnlMode
            '
            Me.pnlMode.Controls.Add(Me.pnlDispMode)
            Me.pnlMode.Controls.Add(Me.pnlModeButton)
            Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
            Me.pnlMode.Location = New System.Drawing.Point(12, 0)
            Me.pnlMode.Name = "pnlMode"
            Me.pnlMode.Size = New System.Drawing.Size(812, 52)
            Me.pnlMode.TabIndex = 0
            '
            'pnlDispMode
            '
            Me.pnlDispMode.Controls.Add(Me.lblMode)
            Me.pnlDispMode.Controls.Add(Me.lblSettingMode)
            Me.pnlDispMode.Dock = System.Windows.Forms.DockStyle.Fill
            Me.pnlDispMode.Location = New System.Drawing.Point(0, 0)
            Me.pnlDispMode.Name = "pnlDispMode"
            Me.pnlDispMode.Size = New System.Drawing.Size(612, 52)
            Me.pnlDispMode.TabIndex = 4
            '
            'lblMode
            '
            Me.lblMode.Dock = System.Windows.Forms.DockStyle.Fill
            Me.lblMode.Location = New System.Drawing.Point(0, 0)
            Me.lblMode.Name = "lblMode"
            Me.lblMode.Size = New System.Drawing.Size(612, 33)
            Me.lblMode.TabIndex = 3
            Me.lblMode.Text = "認証モード"
            Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'lblSettingMode
            '
            Me.lblSettingMode.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.lblSettingMode.Location = New System.Drawing.Point(0, 33)
            Me.lblSettingMode.Name = "lblSettingMode"
            Me.lblSettingMode.ReadOnly = True
            Me.lblSettingMode.Size = New System.Drawing.Size(612, 19)
            Me.lblSettingMode.TabIndex = 4
            '
            'pnlModeButton
            '
            Me.pnlModeButton.Controls.Add(Me.btnChangeMode_Acs)
            Me.pnlModeButton.Dock = System.Windows.Forms.DockStyle.Right
            Me.pnlModeButton.Location = New System.Drawing.Point(612, 0)
            Me.pnlModeButton.Name = "pnlModeButton"
            Me.pnlModeButton.Size = New System.Drawing.Size(200, 52)
            Me.pnlModeButton.TabIndex = 5
            '
            'btnChangeMode_Acs
            '
            Me.btnChangeMode_Acs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.btnChangeMode_Acs.Location = New System.Drawing.Point(8, 10)
            Me.btnChangeMode_Acs.Name = "btnChangeMode_Acs"
            Me.btnChangeMode_Acs.Size = New System.Drawing.Size(192, 42)
            Me.btnChangeMode_Acs.TabIndex = 4
            Me.btnChangeMode_Acs.Text = "認証モード変更"
            '
            'pnlLeft
            '
            Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
            Me.pnlLeft.Location = New System.Drawing.Point(0, 0)
            Me.pnlLeft.Name = "pnlLeft"
            Me.pnlLeft.Size = New System.Drawing.Size(12, 696)
            Me.pnlLeft.TabIndex = 2
            '
            'pnlRight
            '
            Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
            Me.pnlRight.Location = New System.Drawing.Point(824, 0)
            Me.pnlRight.Name = "pnlRight"
            Me.pnlRight.Size = New System.Drawing.Size(12, 696)
            Me.pnlRight.TabIndex = 3
            '
            'lblTitle_Acs
            '
            Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
            Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 52)
            Me.lblTitle_Acs.Name = "lblTitle_Acs"
            Me.lblTitle_Acs.Size = New System.Drawing.Size(812, 32)
            Me.lblTitle_Acs.TabIndex = 4
            Me.lblTitle_Acs.Text = "設定リスト"
            Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'lstSetting
            '
            Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
            Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
            Me.lstSetting.Location = New System.Drawing.Point(12, 84)
            Me.lstSetting.Name = "lstSetting"
            Me.lstSetting.Size = New System.Drawing.Size(812, 168)
            Me.lstSetting.TabIndex = 5
            Me.lstSetting.UseCompatibleStateImageBehavior = False
            '
            'Splitter1
            '
            Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
            Me.Splitter1.Location = New System.Drawing.Point(12, 252)
            Me.Splitter1.Name = "Splitter1"
            Me.Splitter1.Size = New System.Drawing.Size(812, 4)
            Me.Splitter1.TabIndex = 6
            Me.Splitter1.TabStop = False
            '
            'pnlDetail
            '
            Me.pnlDetail.Controls.Add(Me.grpSetting)
            Me.pnlDetail.Controls.Add(Me.lblDetail)
            Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
            Me.pnlDetail.Location = New System.Drawing.Point(12, 256)
            Me.pnlDetail.Name = "pnlDetail"
            Me.pnlDetail.Size = New System.Drawing.Size(812, 440)
            Me.pnlDetail.TabIndex = 7
            '
            'grpSetting
            '
            Me.grpSetting.Controls.Add(Me.ctlPublicEnabled)
            Me.grpSetting.Controls.Add(Me.ctlPublicFunc)
            Me.grpSetting.Controls.Add(Me.ctlSendAddressLimit)
            Me.grpSetting.Controls.Add(Me.ctlEnableHomeAddress)
            Me.grpSetting.Controls.Add(Me.ctlUandTColorManage)
            Me.grpSetting.Controls.Add(Me.ctlLogOut)
            Me.grpSetting.Controls.Add(Me.ctlADReusableTime)
            Me.grpSetting.Controls.Add(Me.ctlPublicBoxLimit)
            Me.grpSetting.Controls.Add(Me.ctlPublicUser)
            Me.grpSetting.Controls.Add(Me.ctlUserList)
            Me.grpSetting.Controls.Add(Me.ctlUserMethod)
            Me.grpSetting.Controls.Add(Me.ctlNotSpecify)
            Me.grpSetting.Controls.Add(Me.ctlConnect)
            Me.grpSetting.Controls.Add(Me.ctlUserCounter)
            Me.grpSetting.Controls.Add(Me.ctlCounterLimitAction)
            Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
            Me.grpSetting.Location = New System.Drawing.Point(0, 20)
            Me.grpSetting.Name = "grpSetting"
            Me.grpSetting.Size = New System.Drawing.Size(812, 420)
            Me.grpSetting.TabIndex = 6
            Me.grpSetting.TabStop = False
            '
            'ctlPublicEnabled
            '
            Me.ctlPublicEnabled.HelpText = ""
            Me.ctlPublicEnabled.Location = New System.Drawing.Point(645, 34)
            Me.ctlPublicEnabled.Name = "ctlPublicEnabled"
            Me.ctlPublicEnabled.Size = New System.Drawing.Size(86, 69)
            Me.ctlPublicEnabled.TabIndex = 27
            Me.ctlPublicEnabled.TitleText = "出力許可(印刷)"
            '
            'ctlPublicFunc
            '
            Me.ctlPublicFunc.HelpText = ""
            Me.ctlPublicFunc.Location = New System.Drawing.Point(236, 45)
            Me.ctlPublicFunc.Name = "ctlPublicFunc"
            Me.ctlPublicFunc.Size = New System.Drawing.Size(72, 47)
            Me.ctlPublicFunc.TabIndex = 26
            Me.ctlPublicFunc.TitleText = "CheckBox1"
            '
            'ctlSendAddressLimit
            '
            Me.ctlSendAddressLimit.HelpText = ""
            Me.ctlSendAddressLimit.Location = New System.Drawing.Point(390, 281)
            Me.ctlSendAddressLimit.Name = "ctlSendAddressLimit"
            Me.ctlSendAddressLimit.Size = New System.Drawing.Size(496, 204)
            Me.ctlSendAddressLimit.TabIndex = 25
            Me.ctlSendAddressLimit.TitleText = "送信宛先制限を有効にする(&B)"
            '
            'ctlEnableHomeAddress
            '
            Me.ctlEnableHomeAddress.HelpText = ""
            Me.ctlEnableHomeAddress.Location = New System.Drawing.Point(427, 248)
            Me.ctlEnableHomeAddress.Name = "ctlEnableHomeAddress"
            Me.ctlEnableHomeAddress.Size = New System.Drawing.Size(496, 204)
            Me.ctlEnableHomeAddress.TabIndex = 24
            Me.ctlEnableHomeAddress.TitleText = "Home宛先を有効にする(&B)"
            '
            'ctlUandTColorManage
            '
            Me.ctlUandTColorManage.HelpText = "モノカラーと2色のカウンタをカラー、ブラックのどちらのカウンターに割り振るかを選択してください。"
            Me.ctlUandTColorManage.Location = New System.Drawing.Point(390, 109)
            Me.ctlUandTColorManage.Name = "ctlUandTColorManage"
            Me.ctlUandTColorManage.Size = New System.Drawing.Size(341, 106)
            Me.ctlUandTColorManage.TabIndex = 23
            Me.ctlUandTColorManage.TitleText = "モノカラー/2色管理設定"
            '
            'ctlLogOut
            '
            Me.ctlLogOut.HelpText = "ログアウト時に確認画面を表示するかどうかを設定します。"
            Me.ctlLogOut.Location = New System.Drawing.Point(390, 20)
            Me.ctlLogOut.Name = "ctlLogOut"
            Me.ctlLogOut.Size = New System.Drawing.Size(315, 72)
            Me.ctlLogOut.TabIndex = 22
            Me.ctlLogOut.TitleText = "ログアウト確認画面を表示する"
            '
            'ctlADReusableTime
            '
            Me.ctlADReusableTime.HelpText = "外部サーバ認証チケットの有効期限を設定します。"
            Me.ctlADReusableTime.Location = New System.Drawing.Point(204, 20)
            Me.ctlADReusableTime.Name = "ctlADReusableTime"
            Me.ctlADReusableTime.Size = New System.Drawing.Size(180, 68)
            Me.ctlADReusableTime.TabIndex = 21
            Me.ctlADReusableTime.TitleText = "認証チケット有効期限"
            '
            'ctlPublicBoxLimit
            '
            Me.ctlPublicBoxLimit.HelpText = ""
            Me.ctlPublicBoxLimit.Location = New System.Drawing.Point(200, 172)
            Me.ctlPublicBoxLimit.Name = "ctlPublicBoxLimit"
            Me.ctlPublicBoxLimit.Size = New System.Drawing.Size(184, 72)
            Me.ctlPublicBoxLimit.TabIndex = 20
            Me.ctlPublicBoxLimit.TitleText = "設定する(&S)"
            '
            'ctlPublicUser
            '
            Me.ctlPublicUser.HelpText = "パブリックユーザを許可するかどうかを設定してください。"
            Me.ctlPublicUser.Location = New System.Drawing.Point(200, 248)
            Me.ctlPublicUser.Name = "ctlPublicUser"
            Me.ctlPublicUser.Size = New System.Drawing.Size(184, 148)
            Me.ctlPublicUser.TabIndex = 19
            Me.ctlPublicUser.TitleText = "パブリックユーザを許可する"
            '
            'ctlUserList
            '
            Me.ctlUserList.HelpText = "装置パネル上にユーザリストを表示するかどうかを設定します。"
            Me.ctlUserList.Location = New System.Drawing.Point(200, 96)
            Me.ctlUserList.Name = "ctlUserList"
            Me.ctlUserList.Size = New System.Drawing.Size(184, 72)
            Me.ctlUserList.TabIndex = 16
            Me.ctlUserList.TitleText = "装置のパネルにユーザリストを表示する"
            '
            'ctlUserMethod
            '
            Me.ctlUserMethod.HelpText = "ユーザ認証方式を選択してください。"
            Me.ctlUserMethod.Location = New System.Drawing.Point(12, 324)
            Me.ctlUserMethod.Name = "ctlUserMethod"
            Me.ctlUserMethod.Size = New System.Drawing.Size(184, 72)
            Me.ctlUserMethod.TabIndex = 4
            Me.ctlUserMethod.TitleText = "ユーザ認証"
            '
            'ctlNotSpecify
            '
            Me.ctlNotSpecify.HelpText = "非認証ユーザまたは部門の印字許可を設定します。"
            Me.ctlNotSpecify.Location = New System.Drawing.Point(12, 248)
            Me.ctlNotSpecify.Name = "ctlNotSpecify"
            Me.ctlNotSpecify.Size = New System.Drawing.Size(184, 72)
            Me.ctlNotSpecify.TabIndex = 3
            Me.ctlNotSpecify.TitleText = "認証指定なしのプリントを許可する"
            '
            'ctlConnect
            '
            Me.ctlConnect.HelpText = "連動するに設定すると、ユーザでログインすると自動的にリンクする部門にもログインします。"
            Me.ctlConnect.Location = New System.Drawing.Point(12, 172)
            Me.ctlConnect.Name = "ctlConnect"
            Me.ctlConnect.Size = New System.Drawing.Size(184, 72)
            Me.ctlConnect.TabIndex = 2
            Me.ctlConnect.TitleText = "ユーザ認証と部門認証を連動する"
            '
            'ctlUserCounter
            '
            Me.ctlUserCounter.HelpText = "ユーザ数と部門数の割当です。割当数の変更は[編集]-[認証設定]-[カウンタ領域変更]で行うことができます。"
            Me.ctlUserCounter.Location = New System.Drawing.Point(12, 96)
            Me.ctlUserCounter.Name = "ctlUserCounter"
            Me.ctlUserCounter.Size = New System.Drawing.Size(184, 72)
            Me.ctlUserCounter.TabIndex = 1
            Me.ctlUserCounter.TitleText = "ユーザカウンタ割当数"
            '
            'ctlCounterLimitAction
            '
            Me.ctlCounterLimitAction.HelpText = "カウンタが上限値に到達した時の動作を選択してください。"
            Me.ctlCounterLimitAction.Location = New System.Drawing.Point(12, 20)
            Me.ctlCounterLimitAction.Name = "ctlCounterLimitAction"
            Me.ctlCounterLimitAction.Size = New System.Drawing.Size(184, 72)
            Me.ctlCounterLimitAction.TabIndex = 0
            Me.ctlCounterLimitAction.TitleText = "カウンタ上限値到達時の動作"
            '
            'lblDetail
            '
            Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
            Me.lblDetail.Location = New System.Drawing.Point(0, 0)
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.Size = New System.Drawing.Size(812, 20)
            Me.lblDetail.TabIndex = 5
            Me.lblDetail.Text = "設定"
            Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
            '
            'ctlMiddleAuthServer
            '
            Me.ctlMiddleAuthServer.Location = New System.Drawing.Point(8, 12)
            Me.ctlMiddleAuthServer.Name = "ctlMiddleAuthServer"
            Me.ctlMiddleAuthServer.Size = New System.Drawing.Size(252, 92)
            Me.ctlMiddleAuthServer.TabIndex = 0
            '
            'pnlMiddle
            '
            Me.pnlMiddle.Controls.Add(Me.ctlMiddleAuthServer)
            Me.pnlMiddle.Location = New System.Drawing.Point(24, 104)
            Me.pnlMiddle.Name = "pnlMiddle"
            Me.pnlMiddle.Size = New System.Drawing.Size(412, 136)
            Me.pnlMiddle.TabIndex = 8
            '
            'MfpAuthSetting
            '
            Me.Controls.Add(Me.pnlMiddle)
            Me.Controls.Add(Me.pnlDetail)
            Me.Controls.Add(Me.Splitter1)
            Me.Controls.Add(Me.lstSetting)
            Me.Controls.Add(Me.lblTitle_Acs)
            Me.Controls.Add(Me.pnlMode)
            Me.Controls.Add(Me.pnlLeft)
            Me.Controls.Add(Me.pnlRight)
            Me.Name = "MfpAuthSetting"
            Me.Size = New System.Drawing.Size(836, 696)
            Me.pnlMode.ResumeLayout(False)
            Me.pnlDispMode.ResumeLayout(False)
            Me.pnlDispMode.PerformLayout()
            Me.pnlModeButton.ResumeLayout(False)
            Me.pnlDetail.ResumeLayout(False)
            Me.grpSetting.ResumeLayout(False)
            Me.pnlMiddle.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub

        Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
        Friend WithEvents pnlMode As System.Windows.Forms.Panel
        Friend WithEvents pnlLeft As System.Windows.Forms.Panel
        Friend WithEvents pnlRight As System.Windows.Forms.Panel
        Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
        Friend WithEvents lstSetting As System.Windows.Forms.ListView
        Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
        Friend WithEvents pnlDetail As System.Windows.Forms.Panel
        Friend WithEvents lblDetail As System.Windows.Forms.Label
        Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
        Friend WithEvents ctlCounterLimitAction As UserControl.UCtlCombo
        Friend WithEvents ctlUserCounter As UserControl.UCtlDispCounter
        Friend WithEvents ctlConnect As UserControl.UCtlCheck
        Friend WithEvents ctlNotSpecify As UserControl.UCtlCheck
        Friend WithEvents ctlUserMethod As UserControl.UCtlCombo
        Friend WithEvents ctlUserList As UserControl.UCtlCheck
        Friend WithEvents ctlPublicUser As UserControl.UCtlPublicUser
        Friend WithEvents pnlDispMode As System.Windows.Forms.Panel
        Friend WithEvents lblSettingMode As System.Windows.Forms.TextBox
        Friend WithEvents lblMode As System.Windows.Forms.Label
        Friend WithEvents pnlModeButton As System.Windows.Forms.Panel
        Friend WithEvents btnChangeMode_Acs As System.Windows.Forms.Button
        Friend WithEvents ctlPublicBoxLimit As UserControl.UCtlPublicBoxLimit
        Friend WithEvents ctlMiddleAuthServer As UserControl.UCtlMiddleAuthServer
        Friend WithEvents pnlMiddle As System.Windows.Forms.Panel
        Friend WithEvents ctlLogOut As UserControl.UCtlCheck
        Friend WithEvents ctlUandTColorManage As UserControl.UCtlCombo
        Friend WithEvents ctlEnableHomeAddress As UserControl.UCtlCheck
        Friend WithEvents ctlSendAddressLimit As UserControl.UCtlCheck
        Friend WithEvents ctlPublicEnabled As UserControl.UCtlPublicEnabled
        Friend WithEvents ctlPublicFunc As UserControl.UCtUCtlPublicFunc
        Friend WithEvents ctlADReusableTime As UserControl.UCtlText
    End Class
End Namespace
