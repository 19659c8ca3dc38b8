Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl
Namespace GUI.Setting.Authentication.UserControl
Partial Class UCtlListSelect
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents chkEdit_Acs As System.Windows.Forms.CheckBox

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmbData As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
    
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkEdit_Acs = New System.Windows.Forms.CheckBox
        Me.lblTitle_Acs = New System.Windows.Forms.Label
        Me.cmbData = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'chkEdit_Acs
        '
        Me.chkEdit_Acs.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkEdit_Acs.Location = New System.Drawing.Point(116, 0)
        Me.chkEdit_Acs.Name = "chkEdit_Acs"
        Me.chkEdit_Acs.Size = New System.Drawing.Size(96, 20)
        Me.chkEdit_Acs.TabIndex = 0
        Me.chkEdit_Acs.Tag = "30151"
        Me.chkEdit_Acs.Text = "Edit"
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle_Acs.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(116, 20)
        Me.lblTitle_Acs.TabIndex = 1
        Me.lblTitle_Acs.Tag = "29255"
        Me.lblTitle_Acs.Text = "所属部門："
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbData
        '
        Me.cmbData.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmbData.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbData.Location = New System.Drawing.Point(212, 0)
        Me.cmbData.Name = "cmbData"
        Me.cmbData.Size = New System.Drawing.Size(364, 20)
        Me.cmbData.TabIndex = 2
        '
        'UCtlListSelect
        '
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.chkEdit_Acs)
        Me.Controls.Add(Me.cmbData)
        Me.Name = "UCtlListSelect"
        Me.Size = New System.Drawing.Size(576, 20)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
