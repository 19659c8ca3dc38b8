Namespace GUI.MdiChild.AdminSetting.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlAdminDnsHost
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblHostName_Acs As System.Windows.Forms.Label
    Friend WithEvents txtHostName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblDefaultDomain_Acs As System.Windows.Forms.Label
    Friend WithEvents txtDefaultDomain As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblSearchDomain1_Acs As System.Windows.Forms.Label
    Friend WithEvents txtSearchDomain1 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblSearchDomain2_Acs As System.Windows.Forms.Label
    Friend WithEvents txtSearchDomain2 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblSearchDomain3_Acs As System.Windows.Forms.Label
    Friend WithEvents txtSearchDomain3 As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminDnsHost))
        Me.lblHostName_Acs = New System.Windows.Forms.Label
        Me.txtHostName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblDefaultDomain_Acs = New System.Windows.Forms.Label
        Me.txtDefaultDomain = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblSearchDomain1_Acs = New System.Windows.Forms.Label
        Me.txtSearchDomain1 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblSearchDomain2_Acs = New System.Windows.Forms.Label
        Me.txtSearchDomain2 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblSearchDomain3_Acs = New System.Windows.Forms.Label
        Me.txtSearchDomain3 = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'lblHostName_Acs
        '
        Me.lblHostName_Acs.Location = New System.Drawing.Point(16, 8)
        Me.lblHostName_Acs.Name = "lblHostName_Acs"
        Me.lblHostName_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblHostName_Acs.TabIndex = 0
        Me.lblHostName_Acs.Text = "Label1"
        Me.lblHostName_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHostName
        '
        Me.txtHostName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHostName.Location = New System.Drawing.Point(168, 8)
        Me.txtHostName.MaxLength = 32767
        Me.txtHostName.Name = "txtHostName"
        Me.txtHostName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtHostName.Size = New System.Drawing.Size(200, 20)
        Me.txtHostName.SupplementText = ""
        Me.txtHostName.TabIndex = 1
        '
        'lblDefaultDomain_Acs
        '
        Me.lblDefaultDomain_Acs.Location = New System.Drawing.Point(16, 32)
        Me.lblDefaultDomain_Acs.Name = "lblDefaultDomain_Acs"
        Me.lblDefaultDomain_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblDefaultDomain_Acs.TabIndex = 2
        Me.lblDefaultDomain_Acs.Text = "Label2"
        Me.lblDefaultDomain_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDefaultDomain
        '
        Me.txtDefaultDomain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDefaultDomain.Location = New System.Drawing.Point(168, 32)
        Me.txtDefaultDomain.MaxLength = 32767
        Me.txtDefaultDomain.Name = "txtDefaultDomain"
        Me.txtDefaultDomain.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDefaultDomain.Size = New System.Drawing.Size(200, 20)
        Me.txtDefaultDomain.SupplementText = ""
        Me.txtDefaultDomain.TabIndex = 3
        '
        'lblSearchDomain1_Acs
        '
        Me.lblSearchDomain1_Acs.Location = New System.Drawing.Point(16, 56)
        Me.lblSearchDomain1_Acs.Name = "lblSearchDomain1_Acs"
        Me.lblSearchDomain1_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblSearchDomain1_Acs.TabIndex = 4
        Me.lblSearchDomain1_Acs.Text = "Label3"
        Me.lblSearchDomain1_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSearchDomain1
        '
        Me.txtSearchDomain1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearchDomain1.Location = New System.Drawing.Point(168, 56)
        Me.txtSearchDomain1.MaxLength = 32767
        Me.txtSearchDomain1.Name = "txtSearchDomain1"
        Me.txtSearchDomain1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSearchDomain1.Size = New System.Drawing.Size(200, 20)
        Me.txtSearchDomain1.SupplementText = ""
        Me.txtSearchDomain1.TabIndex = 5
        '
        'lblSearchDomain2_Acs
        '
        Me.lblSearchDomain2_Acs.Location = New System.Drawing.Point(16, 80)
        Me.lblSearchDomain2_Acs.Name = "lblSearchDomain2_Acs"
        Me.lblSearchDomain2_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblSearchDomain2_Acs.TabIndex = 6
        Me.lblSearchDomain2_Acs.Text = "Label4"
        Me.lblSearchDomain2_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSearchDomain2
        '
        Me.txtSearchDomain2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearchDomain2.Location = New System.Drawing.Point(168, 80)
        Me.txtSearchDomain2.MaxLength = 32767
        Me.txtSearchDomain2.Name = "txtSearchDomain2"
        Me.txtSearchDomain2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSearchDomain2.Size = New System.Drawing.Size(200, 20)
        Me.txtSearchDomain2.SupplementText = ""
        Me.txtSearchDomain2.TabIndex = 7
        '
        'lblSearchDomain3_Acs
        '
        Me.lblSearchDomain3_Acs.Location = New System.Drawing.Point(16, 104)
        Me.lblSearchDomain3_Acs.Name = "lblSearchDomain3_Acs"
        Me.lblSearchDomain3_Acs.Size = New System.Drawing.Size(148, 20)
        Me.lblSearchDomain3_Acs.TabIndex = 8
        Me.lblSearchDomain3_Acs.Text = "Label5"
        Me.lblSearchDomain3_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSearchDomain3
        '
        Me.txtSearchDomain3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearchDomain3.Location = New System.Drawing.Point(168, 104)
        Me.txtSearchDomain3.MaxLength = 32767
        Me.txtSearchDomain3.Name = "txtSearchDomain3"
        Me.txtSearchDomain3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSearchDomain3.Size = New System.Drawing.Size(200, 20)
        Me.txtSearchDomain3.SupplementText = ""
        Me.txtSearchDomain3.TabIndex = 9
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 132)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(328, 64)
        Me.lblDetail.TabIndex = 10
        Me.lblDetail.Text = ""
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 132)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 80
        Me.pctInformation.TabStop = False
        '
        'UCtlAdminDnsHost
        '
        Me.Controls.Add(Me.lblHostName_Acs)
        Me.Controls.Add(Me.txtHostName)
        Me.Controls.Add(Me.lblDefaultDomain_Acs)
        Me.Controls.Add(Me.txtDefaultDomain)
        Me.Controls.Add(Me.lblSearchDomain1_Acs)
        Me.Controls.Add(Me.txtSearchDomain1)
        Me.Controls.Add(Me.lblSearchDomain2_Acs)
        Me.Controls.Add(Me.txtSearchDomain2)
        Me.Controls.Add(Me.lblSearchDomain3_Acs)
        Me.Controls.Add(Me.txtSearchDomain3)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Name = "UCtlAdminDnsHost"
        Me.Size = New System.Drawing.Size(384, 204)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
