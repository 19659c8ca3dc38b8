Namespace GUI.Main.ChangeAuthMode
    Partial Class ChangeAuthModeSelectModePanel
        Inherits System.Windows.Forms.UserControl

        'Form overrides dispose to clean up the component list.
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Required by the Windows Form Designer
        Private components As System.ComponentModel.IContainer

        Friend WithEvents lblListView_Acs As System.Windows.Forms.Label
        Friend WithEvents lstAuthTemplate As System.Windows.Forms.ListView
        Friend WithEvents lblAuthMode As System.Windows.Forms.Label
        Friend WithEvents txtAuthModeValue As System.Windows.Forms.TextBox
        Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Me.lblListView_Acs = New System.Windows.Forms.Label()
            Me.lstAuthTemplate = New System.Windows.Forms.ListView()
            Me.lblAuthMode = New System.Windows.Forms.Label()
            Me.txtAuthModeValue = New System.Windows.Forms.TextBox()
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
            Me.SuspendLayout()
            '
            'lblListView_Acs
            '
            Me.lblListView_Acs.Location = New System.Drawing.Point(14, 40)
            Me.lblListView_Acs.Name = "lblListView_Acs"
            Me.lblListView_Acs.Size = New System.Drawing.Size(338, 19)
            Me.lblListView_Acs.TabIndex = 2
            Me.lblListView_Acs.Text = "認証モード選択(&L):"
            Me.lblListView_Acs.TextAlign = System.Drawing.ContentAlignment.BottomLeft
            '
            'lstAuthTemplate
            '
            Me.lstAuthTemplate.Location = New System.Drawing.Point(12, 62)
            Me.lstAuthTemplate.Name = "lstAuthTemplate"
            Me.lstAuthTemplate.Size = New System.Drawing.Size(564, 242)
            Me.lstAuthTemplate.TabIndex = 3
            '
            'lblAuthMode
            '
            Me.lblAuthMode.Location = New System.Drawing.Point(12, 8)
            Me.lblAuthMode.Name = "lblAuthMode"
            Me.lblAuthMode.Size = New System.Drawing.Size(180, 19)
            Me.lblAuthMode.TabIndex = 4
            Me.lblAuthMode.Text = "現在の認証モード"
            Me.lblAuthMode.TextAlign = System.Drawing.ContentAlignment.BottomLeft
            '
            'txtAuthModeValue
            '
            Me.txtAuthModeValue.Location = New System.Drawing.Point(200, 8)
            Me.txtAuthModeValue.Name = "txtAuthModeValue"
            Me.txtAuthModeValue.ReadOnly = True
            Me.txtAuthModeValue.Size = New System.Drawing.Size(382, 19)
            Me.txtAuthModeValue.TabIndex = 5
            Me.txtAuthModeValue.Text = ""
            '
            'ChangeAuthModeSelectModePanel
            '
            Me.Controls.Add(Me.txtAuthModeValue)
            Me.Controls.Add(Me.lblAuthMode)
            Me.Controls.Add(Me.lblListView_Acs)
            Me.Controls.Add(Me.lstAuthTemplate)
            Me.Name = "ChangeAuthModeSelectModePanel"
            Me.Size = New System.Drawing.Size(594, 319)
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
