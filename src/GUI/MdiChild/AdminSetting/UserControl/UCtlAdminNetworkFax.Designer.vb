Namespace GUI.MdiChild.AdminSetting.UserControl
Partial Class UCtlAdminNetworkFax
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblDetail As System.Windows.Forms.TextBox
    Friend WithEvents pctInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblAdapterIPAddress_Acs As System.Windows.Forms.Label
    Friend WithEvents lblAdapterPortNo_Acs As System.Windows.Forms.Label
    Friend WithEvents txtAdapterIPAddress As UserComponent.PsaInputText
    Friend WithEvents txtAdapterPortNo As UserComponent.PsaInputText
    Friend WithEvents cmbNetworkFaxType As System.Windows.Forms.ComboBox
    Friend WithEvents lblNetworkFaxType_Acs As System.Windows.Forms.Label
    Friend WithEvents chkNetworkFaxError_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents cmbNetworkFaxCompressMono As System.Windows.Forms.ComboBox
    Friend WithEvents lblNetworkFaxCompressMono_Acs As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCtlAdminNetworkFax))
        Me.lblDetail = New System.Windows.Forms.TextBox
        Me.pctInformation = New System.Windows.Forms.PictureBox
        Me.lblAdapterIPAddress_Acs = New System.Windows.Forms.Label
        Me.lblAdapterPortNo_Acs = New System.Windows.Forms.Label
        Me.txtAdapterIPAddress = New UserComponent.PsaInputText
        Me.txtAdapterPortNo = New UserComponent.PsaInputText
        Me.cmbNetworkFaxType = New System.Windows.Forms.ComboBox
        Me.lblNetworkFaxType_Acs = New System.Windows.Forms.Label
        Me.chkNetworkFaxError_Acs = New System.Windows.Forms.CheckBox
        Me.cmbNetworkFaxCompressMono = New System.Windows.Forms.ComboBox
        Me.lblNetworkFaxCompressMono_Acs = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblDetail
        '
        Me.lblDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDetail.Location = New System.Drawing.Point(40, 164)
        Me.lblDetail.Multiline = True
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.ReadOnly = True
        Me.lblDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDetail.Size = New System.Drawing.Size(520, 76)
        Me.lblDetail.TabIndex = 8
        Me.lblDetail.Text = ""
        '
        'pctInformation
        '
        Me.pctInformation.Image = CType(resources.GetObject("pctInformation.Image"), System.Drawing.Image)
        Me.pctInformation.Location = New System.Drawing.Point(16, 160)
        Me.pctInformation.Name = "pctInformation"
        Me.pctInformation.Size = New System.Drawing.Size(16, 16)
        Me.pctInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctInformation.TabIndex = 85
        Me.pctInformation.TabStop = False
        '
        'lblAdapterIPAddress_Acs
        '
        Me.lblAdapterIPAddress_Acs.Location = New System.Drawing.Point(16, 39)
        Me.lblAdapterIPAddress_Acs.Name = "lblAdapterIPAddress_Acs"
        Me.lblAdapterIPAddress_Acs.Size = New System.Drawing.Size(164, 28)
        Me.lblAdapterIPAddress_Acs.TabIndex = 2
        Me.lblAdapterIPAddress_Acs.Text = "Label1ｗｗｗｗｗｗｗｗｗｗｗｗｗｗ"
        '
        'lblAdapterPortNo_Acs
        '
        Me.lblAdapterPortNo_Acs.Location = New System.Drawing.Point(16, 71)
        Me.lblAdapterPortNo_Acs.Name = "lblAdapterPortNo_Acs"
        Me.lblAdapterPortNo_Acs.Size = New System.Drawing.Size(164, 28)
        Me.lblAdapterPortNo_Acs.TabIndex = 3
        Me.lblAdapterPortNo_Acs.Text = "Label1"
        '
        'txtAdapterIPAddress
        '
        Me.txtAdapterIPAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAdapterIPAddress.Location = New System.Drawing.Point(184, 39)
        Me.txtAdapterIPAddress.MaxLength = 32767
        Me.txtAdapterIPAddress.Name = "txtAdapterIPAddress"
        Me.txtAdapterIPAddress.PasswordChar = Microsoft.VisualBasic.ChrW(0)
        Me.txtAdapterIPAddress.Size = New System.Drawing.Size(376, 20)
        Me.txtAdapterIPAddress.SupplementText = "Label1"
        Me.txtAdapterIPAddress.TabIndex = 2
        '
        'txtAdapterPortNo
        '
        Me.txtAdapterPortNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAdapterPortNo.Location = New System.Drawing.Point(184, 71)
        Me.txtAdapterPortNo.MaxLength = 32767
        Me.txtAdapterPortNo.Name = "txtAdapterPortNo"
        Me.txtAdapterPortNo.PasswordChar = Microsoft.VisualBasic.ChrW(0)
        Me.txtAdapterPortNo.Size = New System.Drawing.Size(376, 20)
        Me.txtAdapterPortNo.SupplementText = "Label1"
        Me.txtAdapterPortNo.TabIndex = 4
        '
        'cmbNetworkFaxType
        '
        Me.cmbNetworkFaxType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbNetworkFaxType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNetworkFaxType.Location = New System.Drawing.Point(184, 8)
        Me.cmbNetworkFaxType.Name = "cmbNetworkFaxType"
        Me.cmbNetworkFaxType.Size = New System.Drawing.Size(376, 20)
        Me.cmbNetworkFaxType.TabIndex = 1
        '
        'lblNetworkFaxType_Acs
        '
        Me.lblNetworkFaxType_Acs.Location = New System.Drawing.Point(16, 8)
        Me.lblNetworkFaxType_Acs.Name = "lblNetworkFaxType_Acs"
        Me.lblNetworkFaxType_Acs.Size = New System.Drawing.Size(164, 28)
        Me.lblNetworkFaxType_Acs.TabIndex = 0
        Me.lblNetworkFaxType_Acs.Text = "Label1"
        '
        'chkNetworkFaxError_Acs
        '
        Me.chkNetworkFaxError_Acs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkNetworkFaxError_Acs.Location = New System.Drawing.Point(32, 135)
        Me.chkNetworkFaxError_Acs.Name = "chkNetworkFaxError_Acs"
        Me.chkNetworkFaxError_Acs.Size = New System.Drawing.Size(536, 20)
        Me.chkNetworkFaxError_Acs.TabIndex = 7
        Me.chkNetworkFaxError_Acs.Text = "CheckBox1"
        '
        'cmbNetworkFaxCompressMono
        '
        Me.cmbNetworkFaxCompressMono.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbNetworkFaxCompressMono.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNetworkFaxCompressMono.Location = New System.Drawing.Point(184, 102)
        Me.cmbNetworkFaxCompressMono.Name = "cmbNetworkFaxCompressMono"
        Me.cmbNetworkFaxCompressMono.Size = New System.Drawing.Size(376, 20)
        Me.cmbNetworkFaxCompressMono.TabIndex = 6
        '
        'lblNetworkFaxCompressMono_Acs
        '
        Me.lblNetworkFaxCompressMono_Acs.Location = New System.Drawing.Point(16, 102)
        Me.lblNetworkFaxCompressMono_Acs.Name = "lblNetworkFaxCompressMono_Acs"
        Me.lblNetworkFaxCompressMono_Acs.Size = New System.Drawing.Size(164, 28)
        Me.lblNetworkFaxCompressMono_Acs.TabIndex = 5
        Me.lblNetworkFaxCompressMono_Acs.Text = "Label1"
        '
        'UCtlAdminNetworkFax
        '
        Me.Controls.Add(Me.cmbNetworkFaxCompressMono)
        Me.Controls.Add(Me.lblNetworkFaxCompressMono_Acs)
        Me.Controls.Add(Me.chkNetworkFaxError_Acs)
        Me.Controls.Add(Me.cmbNetworkFaxType)
        Me.Controls.Add(Me.lblNetworkFaxType_Acs)
        Me.Controls.Add(Me.txtAdapterPortNo)
        Me.Controls.Add(Me.txtAdapterIPAddress)
        Me.Controls.Add(Me.lblAdapterPortNo_Acs)
        Me.Controls.Add(Me.lblDetail)
        Me.Controls.Add(Me.pctInformation)
        Me.Controls.Add(Me.lblAdapterIPAddress_Acs)
        Me.Name = "UCtlAdminNetworkFax"
        Me.Size = New System.Drawing.Size(576, 248)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
