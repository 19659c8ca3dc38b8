Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Lists numbered entries (boxes, speed dials or groups) and returns the number of the one the
''' user picks in SelectedValue.
''' </summary>
Public Class FSelectList

    ''' <summary>What the list holds; it decides the help page.</summary>
    Public Enum DataType
        SelectBoxFromAbbr
        SelectBoxFromProgram
        SelectAbbr
        SelectGroup
    End Enum

    ''' <summary>
    ''' Used only to choose the help page.
    ''' </summary>
    Private myDataType As DataType
    ''' <summary>
    ''' Stays "" unless OK is pressed. A cancelled dialog therefore returns an empty value.
    ''' </summary>
    Private mySelectedValue As String = ""

    ''' <summary>
    ''' _ItemList holds CComboBoxListItem: the number in ValueMember and the name in
    ''' DisplayMember.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DataType As DataType, ByVal _ItemList As ArrayList)
        InitializeComponent()

        myDataType = _DataType
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, _
                                  _ParameterInfo.HelpFolderPath, True, False, True)

        With lstData
            ' Single selection keeps SelectedItems(0) the only pick in btnOK_Click.
            .MultiSelect = False
            .Columns.Add(CResource.GetResource("ColumnName_No", "", ""), 80, HorizontalAlignment.Left)
            .Columns.Add(CResource.GetResource("ColumnName_Name", "", ""), 270, HorizontalAlignment.Left)
            For Each objItem As v2.Library.Combo.CComboBoxListItem In _ItemList
                ' The number goes in the first column, which is the item's Text. OK reads it back
                ' from there.
                .Items.Add(New ListViewItem(New String() {CStr(objItem.ValueMember), objItem.DisplayMember}))
            Next
        End With
        ' Shows how many entries were passed in, "0" for an empty list.
        lblCount.Text = CStr(_ItemList.Count)
        ' OK stays disabled until a row is selected. btnOK_Click depends on this, because
        ' SelectedItems(0) throws when nothing is selected.
        btnOK.Enabled = False
    End Sub

    ''' <summary>The number of the chosen entry ("" until OK).</summary>
    Public ReadOnly Property SelectedValue() As String
        Get
            Return mySelectedValue
        End Get
    End Property

    Private Sub lstData_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstData.SelectedIndexChanged
        ' Deselecting disables OK again, so OK is enabled only while a row is selected.
        btnOK.Enabled = (lstData.SelectedItems.Count > 0)
    End Sub

    Private Sub lstData_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstData.DoubleClick
        ' A double-click acts as OK only when a row is selected. Clicking empty space does
        ' nothing.
        If lstData.SelectedItems.Count > 0 Then btnOK.PerformClick()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        ' For example, picking the row "5 | Sales" returns "5".
        mySelectedValue = lstData.SelectedItems(0).Text
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        Select Case myDataType
            ' These three types get the program-key help page. Only SelectBoxFromAbbr falls to
            ' Case Else and gets the address page.
            Case DataType.SelectBoxFromProgram, DataType.SelectAbbr, DataType.SelectGroup
                HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressPEdit.html")
            Case Else
                HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressEdit.html")
        End Select
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

End Class
End Namespace
