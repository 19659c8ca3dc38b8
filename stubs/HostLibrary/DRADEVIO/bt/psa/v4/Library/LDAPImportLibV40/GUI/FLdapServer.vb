' Stand-in for the host library DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40 (import from a directory server): GUI.FLdapServer.
Namespace DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI

   ''' <summary>
   ''' Asks which directory server to read, where to search and with which filter.
   ''' </summary>
   Public Class FLdapServer
      Inherits System.Windows.Forms.Form

      Private ReadOnly txtServer As New TextBox
      Private ReadOnly txtPort As New TextBox
      Private ReadOnly txtSearchBase As New TextBox
      Private ReadOnly txtFilter As New TextBox
      Private ReadOnly txtBindUser As New TextBox
      Private ReadOnly txtPassword As New TextBox

      Public Sub New(ByVal title As String)
         Me.Text = title
         Me.FormBorderStyle = FormBorderStyle.FixedDialog
         Me.MaximizeBox = False
         Me.MinimizeBox = False
         Me.StartPosition = FormStartPosition.CenterParent
         Me.ClientSize = New Size(420, 230)
         txtPassword.UseSystemPasswordChar = True

         Dim layout As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .Padding = New Padding(8)}
         layout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 120))
         layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
         AddRow(layout, "Server", txtServer)
         AddRow(layout, "Port", txtPort)
         AddRow(layout, "Search base", txtSearchBase)
         AddRow(layout, "Filter", txtFilter)
         AddRow(layout, "User", txtBindUser)
         AddRow(layout, "Password", txtPassword)

         Dim btnOk As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
         Dim btnCancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
         Dim buttons As New FlowLayoutPanel With {.FlowDirection = FlowDirection.RightToLeft, .Dock = DockStyle.Fill}
         buttons.Controls.Add(btnCancel)
         buttons.Controls.Add(btnOk)
         layout.Controls.Add(buttons, 0, layout.RowCount)
         layout.SetColumnSpan(buttons, 2)
         Me.Controls.Add(layout)
         Me.AcceptButton = btnOk
         Me.CancelButton = btnCancel
      End Sub

      Private Shared Sub AddRow(ByVal layout As TableLayoutPanel, ByVal caption As String, ByVal box As TextBox)
         box.Dock = DockStyle.Fill
         layout.Controls.Add(New Label With {.Text = caption, .AutoSize = True, .Anchor = AnchorStyles.Left}, 0, layout.RowCount)
         layout.Controls.Add(box, 1, layout.RowCount)
         layout.RowCount += 1
      End Sub

      Public Property Server As String
         Get
            Return txtServer.Text.Trim()
         End Get
         Set(ByVal value As String)
            txtServer.Text = value
         End Set
      End Property

      Public Property Port As String
         Get
            Return txtPort.Text.Trim()
         End Get
         Set(ByVal value As String)
            txtPort.Text = value
         End Set
      End Property

      Public Property SearchBase As String
         Get
            Return txtSearchBase.Text.Trim()
         End Get
         Set(ByVal value As String)
            txtSearchBase.Text = value
         End Set
      End Property

      Public Property Filter As String
         Get
            Return txtFilter.Text.Trim()
         End Get
         Set(ByVal value As String)
            txtFilter.Text = value
         End Set
      End Property

      Public Property BindUser As String
         Get
            Return txtBindUser.Text.Trim()
         End Get
         Set(ByVal value As String)
            txtBindUser.Text = value
         End Set
      End Property

      Public Property Password As String
         Get
            Return txtPassword.Text
         End Get
         Set(ByVal value As String)
            txtPassword.Text = value
         End Set
      End Property

   End Class

End Namespace
