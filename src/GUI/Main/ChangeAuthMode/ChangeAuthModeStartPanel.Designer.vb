Namespace GUI.Main.ChangeAuthMode
    Partial Class ChangeAuthModeStartPanel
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

        Friend WithEvents lblDescription As System.Windows.Forms.Label
        Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Me.lblDescription = New System.Windows.Forms.Label()
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
            Me.SuspendLayout()
            '
            'lblDescription
            '
            Me.lblDescription.Location = New System.Drawing.Point(18, 14)
            Me.lblDescription.Name = "lblDescription"
            Me.lblDescription.Size = New System.Drawing.Size(558, 288)
            Me.lblDescription.TabIndex = 0
            Me.lblDescription.Text = "認証モードの変更ウィザードを開始しますすすす"
            '
            'ChangeAuthModeStartPanel
            '
            Me.Controls.Add(Me.lblDescription)
            Me.Name = "ChangeAuthModeStartPanel"
            Me.Size = New System.Drawing.Size(594, 319)
            Me.ResumeLayout(False)

        End Sub

    End Class
End Namespace
