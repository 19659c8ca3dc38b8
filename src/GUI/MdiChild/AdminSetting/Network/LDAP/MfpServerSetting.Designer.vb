Namespace GUI.MdiChild.AdminSetting.Network.LDAP
Partial Class MfpServerSetting
    Inherits GUI.MdiChild.AbstractMfpView

    'Form は dispose をオーバーライドしてコンポーネントリストをクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlMode As System.Windows.Forms.Panel
    Friend WithEvents pnlDetail As System.Windows.Forms.Panel
    Friend WithEvents grpSetting As System.Windows.Forms.GroupBox
    Friend WithEvents lblDetail As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents lstSetting As System.Windows.Forms.ListView
    Friend WithEvents pnlRight As System.Windows.Forms.Panel
    Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlMode = New System.Windows.Forms.Panel()
        Me.lblName = New System.Windows.Forms.Label()
        Me.pnlDetail = New System.Windows.Forms.Panel()
        Me.grpSetting = New System.Windows.Forms.GroupBox()
        Me.ctlLdapSearch = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlLdapConnectTest = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailButton()
        Me.ctlLdapAuthSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminLdapAuthSetting()
        Me.ctlLdapReferral = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck()
        Me.ctlLdapServerAuthMethod = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo()
        Me.ctlLdapTimeOut = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlLdapSearchBase = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlLdapMaxResult = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlLdapSslOn = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText()
        Me.ctlLdapPortNo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlLdapServerAddress = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.ctlLdapServerName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText()
        Me.lblDetail = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.lstSetting = New System.Windows.Forms.ListView()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.lblTitle_Acs = New System.Windows.Forms.Label()
        Me.ctlLdapCheckCertificate = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckCertificate()
        Me.pnlMode.SuspendLayout()
        Me.pnlDetail.SuspendLayout()
        Me.grpSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlLeft
        '
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 32)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(12, 736)
        Me.pnlLeft.TabIndex = 9
        '
        'pnlMode
        '
        Me.pnlMode.Controls.Add(Me.lblName)
        Me.pnlMode.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMode.Location = New System.Drawing.Point(0, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(1024, 32)
        Me.pnlMode.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblName.Location = New System.Drawing.Point(4, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(1015, 20)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "LDAPサーバ設定"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.grpSetting)
        Me.pnlDetail.Controls.Add(Me.lblDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(12, 224)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(1000, 544)
        Me.pnlDetail.TabIndex = 14
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.ctlLdapCheckCertificate)
        Me.grpSetting.Controls.Add(Me.ctlLdapSearch)
        Me.grpSetting.Controls.Add(Me.ctlLdapConnectTest)
        Me.grpSetting.Controls.Add(Me.ctlLdapAuthSetting)
        Me.grpSetting.Controls.Add(Me.ctlLdapReferral)
        Me.grpSetting.Controls.Add(Me.ctlLdapServerAuthMethod)
        Me.grpSetting.Controls.Add(Me.ctlLdapTimeOut)
        Me.grpSetting.Controls.Add(Me.ctlLdapSearchBase)
        Me.grpSetting.Controls.Add(Me.ctlLdapMaxResult)
        Me.grpSetting.Controls.Add(Me.ctlLdapSslOn)
        Me.grpSetting.Controls.Add(Me.ctlLdapPortNo)
        Me.grpSetting.Controls.Add(Me.ctlLdapServerAddress)
        Me.grpSetting.Controls.Add(Me.ctlLdapServerName)
        Me.grpSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetting.Location = New System.Drawing.Point(0, 20)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(1000, 524)
        Me.grpSetting.TabIndex = 6
        Me.grpSetting.TabStop = False
        '
        'ctlLdapSearch
        '
        Me.ctlLdapSearch.HelpText = ""
        Me.ctlLdapSearch.Location = New System.Drawing.Point(253, 421)
        Me.ctlLdapSearch.Name = "ctlLdapSearch"
        Me.ctlLdapSearch.Size = New System.Drawing.Size(496, 204)
        Me.ctlLdapSearch.TabIndex = 14
        Me.ctlLdapSearch.TitleText = "検索条件の属性"
        '
        'ctlLdapConnectTest
        '
        Me.ctlLdapConnectTest.HelpText = "上記までで設定されたLDAPサーバに対して接続テストを行います。"
        Me.ctlLdapConnectTest.Location = New System.Drawing.Point(474, 298)
        Me.ctlLdapConnectTest.Name = "ctlLdapConnectTest"
        Me.ctlLdapConnectTest.Size = New System.Drawing.Size(576, 190)
        Me.ctlLdapConnectTest.TabIndex = 13
        Me.ctlLdapConnectTest.TitleText = "接続テスト(&T)"
        '
        'ctlLdapAuthSetting
        '
        Me.ctlLdapAuthSetting.HelpText = "LDAPサーバへの認証方式を設定します。"
        Me.ctlLdapAuthSetting.Location = New System.Drawing.Point(472, 124)
        Me.ctlLdapAuthSetting.Name = "ctlLdapAuthSetting"
        Me.ctlLdapAuthSetting.Size = New System.Drawing.Size(384, 168)
        Me.ctlLdapAuthSetting.TabIndex = 12
        Me.ctlLdapAuthSetting.TitleAuthMode = "認証方式"
        Me.ctlLdapAuthSetting.TitleDomainName = "ドメイン名"
        Me.ctlLdapAuthSetting.TitleEnablePassword = "パスワードを設定する"
        Me.ctlLdapAuthSetting.TitlePassword = "パスワード"
        Me.ctlLdapAuthSetting.TitleUserName = "ログイン名"
        '
        'ctlLdapReferral
        '
        Me.ctlLdapReferral.HelpText = "Refferalの追跡有無を設定します。"
        Me.ctlLdapReferral.Location = New System.Drawing.Point(240, 332)
        Me.ctlLdapReferral.Name = "ctlLdapReferral"
        Me.ctlLdapReferral.Size = New System.Drawing.Size(228, 100)
        Me.ctlLdapReferral.TabIndex = 10
        Me.ctlLdapReferral.TitleText = "Referralを追跡する"
        '
        'ctlLdapServerAuthMethod
        '
        Me.ctlLdapServerAuthMethod.HelpText = "サーバへの接続への認証方法を選択します。Dynamic認証を選択した場合は、LDAP検索を行うたびにユーザ名とパスワードの入力が必要になります。ユーザ認証を選択した場合は、ユーザ認証時のユーザ名とパスワードを使用してサーバにログインします。"
        Me.ctlLdapServerAuthMethod.Location = New System.Drawing.Point(240, 124)
        Me.ctlLdapServerAuthMethod.Name = "ctlLdapServerAuthMethod"
        Me.ctlLdapServerAuthMethod.Size = New System.Drawing.Size(228, 100)
        Me.ctlLdapServerAuthMethod.TabIndex = 9
        Me.ctlLdapServerAuthMethod.TitleText = "サーバ認証方式選択"
        '
        'ctlLdapTimeOut
        '
        Me.ctlLdapTimeOut.HelpText = "LDAP検索のタイムアウトを設定します。（単位：秒）"
        Me.ctlLdapTimeOut.Location = New System.Drawing.Point(240, 228)
        Me.ctlLdapTimeOut.Name = "ctlLdapTimeOut"
        Me.ctlLdapTimeOut.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlLdapTimeOut.Size = New System.Drawing.Size(228, 100)
        Me.ctlLdapTimeOut.TabIndex = 7
        Me.ctlLdapTimeOut.TitleText = "検索タイムアウト"
        '
        'ctlLdapSearchBase
        '
        Me.ctlLdapSearchBase.HelpText = "ディレクトリ構造のどの位置から検索するかを設定します。"
        Me.ctlLdapSearchBase.Location = New System.Drawing.Point(8, 332)
        Me.ctlLdapSearchBase.Name = "ctlLdapSearchBase"
        Me.ctlLdapSearchBase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlLdapSearchBase.Size = New System.Drawing.Size(228, 100)
        Me.ctlLdapSearchBase.TabIndex = 6
        Me.ctlLdapSearchBase.TitleText = "検索ベース"
        '
        'ctlLdapMaxResult
        '
        Me.ctlLdapMaxResult.HelpText = "LDAPの検索結果として受け取る最大数を設定します。"
        Me.ctlLdapMaxResult.Location = New System.Drawing.Point(240, 20)
        Me.ctlLdapMaxResult.Name = "ctlLdapMaxResult"
        Me.ctlLdapMaxResult.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlLdapMaxResult.Size = New System.Drawing.Size(228, 100)
        Me.ctlLdapMaxResult.TabIndex = 4
        Me.ctlLdapMaxResult.TitleText = "最大数検索数"
        '
        'ctlLdapSslOn
        '
        Me.ctlLdapSslOn.CheckText = "SSLを使用する"
        Me.ctlLdapSslOn.HelpText = "SSLの使用有無を設定します。SSLを使用する場合は、チェックボックスにチェックを入れ、ポート番号（SSL)を設定してください。"
        Me.ctlLdapSslOn.LabelText = "ポート番号"
        Me.ctlLdapSslOn.Location = New System.Drawing.Point(472, 20)
        Me.ctlLdapSslOn.Name = "ctlLdapSslOn"
        Me.ctlLdapSslOn.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlLdapSslOn.Size = New System.Drawing.Size(404, 100)
        Me.ctlLdapSslOn.TabIndex = 3
        '
        'ctlLdapPortNo
        '
        Me.ctlLdapPortNo.HelpText = "LDAPサーバのポート番号を設定します。"
        Me.ctlLdapPortNo.Location = New System.Drawing.Point(8, 228)
        Me.ctlLdapPortNo.Name = "ctlLdapPortNo"
        Me.ctlLdapPortNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlLdapPortNo.Size = New System.Drawing.Size(228, 100)
        Me.ctlLdapPortNo.TabIndex = 2
        Me.ctlLdapPortNo.TitleText = "ポート番号"
        '
        'ctlLdapServerAddress
        '
        Me.ctlLdapServerAddress.HelpText = "LDAPサーバのアドレスを設定します。"
        Me.ctlLdapServerAddress.Location = New System.Drawing.Point(8, 124)
        Me.ctlLdapServerAddress.Name = "ctlLdapServerAddress"
        Me.ctlLdapServerAddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlLdapServerAddress.Size = New System.Drawing.Size(228, 100)
        Me.ctlLdapServerAddress.TabIndex = 1
        Me.ctlLdapServerAddress.TitleText = "LDAPサーバアドレス"
        '
        'ctlLdapServerName
        '
        Me.ctlLdapServerName.HelpText = "LDAPサーバの名前を設定します。"
        Me.ctlLdapServerName.Location = New System.Drawing.Point(8, 20)
        Me.ctlLdapServerName.Name = "ctlLdapServerName"
        Me.ctlLdapServerName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctlLdapServerName.Size = New System.Drawing.Size(228, 100)
        Me.ctlLdapServerName.TabIndex = 0
        Me.ctlLdapServerName.TitleText = "LDAPサーバ名称"
        '
        'lblDetail
        '
        Me.lblDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(1000, 20)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "設定"
        Me.lblDetail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter1.Location = New System.Drawing.Point(12, 220)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(1000, 4)
        Me.Splitter1.TabIndex = 13
        Me.Splitter1.TabStop = False
        '
        'lstSetting
        '
        Me.lstSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSetting.Location = New System.Drawing.Point(12, 52)
        Me.lstSetting.Name = "lstSetting"
        Me.lstSetting.Size = New System.Drawing.Size(1000, 168)
        Me.lstSetting.TabIndex = 12
        Me.lstSetting.UseCompatibleStateImageBehavior = False
        '
        'pnlRight
        '
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(1012, 32)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(12, 736)
        Me.pnlRight.TabIndex = 10
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle_Acs.Location = New System.Drawing.Point(12, 32)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(1000, 20)
        Me.lblTitle_Acs.TabIndex = 11
        Me.lblTitle_Acs.Text = "設定リスト"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ctlLdapCheckCertificate
        '
        Me.ctlLdapCheckCertificate.HelpText = ""
        Me.ctlLdapCheckCertificate.Location = New System.Drawing.Point(20, 421)
        Me.ctlLdapCheckCertificate.Name = "ctlLdapCheckCertificate"
        Me.ctlLdapCheckCertificate.Size = New System.Drawing.Size(201, 204)
        Me.ctlLdapCheckCertificate.TabIndex = 15
        '
        'MfpServerSetting
        '
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.lstSetting)
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlMode)
        Me.Name = "MfpServerSetting"
        Me.Size = New System.Drawing.Size(1024, 768)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.grpSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ctlLdapServerName As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlLdapServerAddress As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlLdapPortNo As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlLdapSslOn As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckText
    Friend WithEvents ctlLdapMaxResult As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlLdapTimeOut As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlLdapSearchBase As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminText
    Friend WithEvents ctlLdapServerAuthMethod As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlLdapReferral As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheck
    Friend WithEvents ctlLdapConnectTest As GUI.Setting.Address.UserControl.UCtlDetailButton
    Friend WithEvents ctlLdapSearch As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCombo
    Friend WithEvents ctlLdapCheckCertificate As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminCheckCertificate
    Friend WithEvents ctlLdapAuthSetting As GUI.MdiChild.AdminSetting.UserControl.UCtlAdminLdapAuthSetting
End Class
End Namespace
