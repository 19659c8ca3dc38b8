Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Common
    ''' <summary>
    ''' Chooses which columns of a list are shown: one tick a column of the list's
    ''' CListColumnCollection; OK writes the ticks into ColumnVisible.
    ''' </summary>
    Public Class FListColumnSetting
        Inherits Form

        Friend Label As New Label()
        Friend clbColumn As New CheckedListBox()
        Friend btnOK As New Button()
        Friend btnCancel As New Button()
        Private ttpToolTip As New ToolTip()

        Public Sub New()
            Label.Name = "Label1"
            btnOK.Name = "btnOK"
            btnCancel.Name = "btnCancel"
            Label.SetBounds(12, 8, 280, 20)
            clbColumn.SetBounds(12, 32, 280, 240)
            ' One click toggles a tick; without this the first click on an item only selects it.
            clbColumn.CheckOnClick = True
            btnOK.SetBounds(110, 282, 88, 24)
            ' Giving the buttons a DialogResult makes a click close the modal form with that
            ' result, so no click handlers are needed.
            btnOK.DialogResult = DialogResult.OK
            btnCancel.SetBounds(204, 282, 88, 24)
            btnCancel.DialogResult = DialogResult.Cancel
            Me.Controls.AddRange(New Control() {Label, clbColumn, btnOK, btnCancel})
            Me.ClientSize = New Size(304, 316)
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ShowInTaskbar = False
            Me.StartPosition = FormStartPosition.CenterParent
            ' Enter acts as OK and Esc as Cancel.
            Me.AcceptButton = btnOK
            Me.CancelButton = btnCancel
            ' Runs last, once every control is already in Me.Controls.
            CFormUtility.SetControlStyle(Me, ttpToolTip)
        End Sub

        ''' <summary>Shows the columns; True when OK changed what is shown.</summary>
        Public Shared Function Execute(ByVal objOwner As IWin32Window, ByVal objColumns As MainControl.CListView.CListColumnCollection) As Boolean
            Using frm As New FListColumnSetting()
                For i As Integer = 0 To objColumns.Count - 1
                    ' Items go in by index, so item i of the list is column i; the write-back
                    ' below relies on that match.
                    frm.clbColumn.Items.Add(objColumns(i).HeaderTitle, objColumns(i).ColumnVisible)
                Next
                ' Cancel or closing the dialog returns False and leaves every ColumnVisible as it
                ' was.
                If frm.ShowDialog(objOwner) <> DialogResult.OK Then Return False
                For i As Integer = 0 To objColumns.Count - 1
                    objColumns(i).ColumnVisible = frm.clbColumn.GetItemChecked(i)
                Next
            End Using
            ' Any OK returns True, whether or not a tick changed; the form is disposed only after
            ' the ticks were read back.
            Return True
        End Function
    End Class
End Namespace
