Namespace GUI.Setting.Authentication.UserControl
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCtlInputText
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents txtData As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
    Friend WithEvents chkEdit_Acs As System.Windows.Forms.CheckBox
    Friend WithEvents lblTitle_Acs As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtData = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputText
        Me.chkEdit_Acs = New System.Windows.Forms.CheckBox
        Me.lblTitle_Acs = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtData
        '
        Me.txtData.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtData.Location = New System.Drawing.Point(212, 0)
        Me.txtData.MaxLength = 19
        Me.txtData.Name = "txtData"
        Me.txtData.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtData.Size = New System.Drawing.Size(364, 20)
        Me.txtData.SupplementText = "(全角xx字、半角xx字以内)"
        Me.txtData.TabIndex = 2
        '
        'chkEdit_Acs
        '
        Me.chkEdit_Acs.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkEdit_Acs.Location = New System.Drawing.Point(116, 0)
        Me.chkEdit_Acs.Name = "chkEdit_Acs"
        Me.chkEdit_Acs.Size = New System.Drawing.Size(96, 20)
        Me.chkEdit_Acs.TabIndex = 0
        Me.chkEdit_Acs.Tag = "30149"
        Me.chkEdit_Acs.Text = "編集する(X)"
        '
        'lblTitle_Acs
        '
        Me.lblTitle_Acs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle_Acs.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle_Acs.Name = "lblTitle_Acs"
        Me.lblTitle_Acs.Size = New System.Drawing.Size(116, 20)
        Me.lblTitle_Acs.TabIndex = 1
        Me.lblTitle_Acs.Tag = "03028"
        Me.lblTitle_Acs.Text = "部門情報"
        Me.lblTitle_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UCtlInputText
        '
        Me.Controls.Add(Me.lblTitle_Acs)
        Me.Controls.Add(Me.chkEdit_Acs)
        Me.Controls.Add(Me.txtData)
        Me.Name = "UCtlInputText"
        Me.Size = New System.Drawing.Size(576, 20)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
