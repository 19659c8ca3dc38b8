Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DataAddress = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

Namespace GUI.Setting.Address.Group
''' <summary>
''' Edits one group: its name and the speed dials it sends to. The left list holds the registered
''' speed dials, the right one the group's members. A mix of destination kinds the device cannot
''' broadcast together is refused and FDispCombiError shows the combinations allowed.
''' </summary>
Public Class FSingleEdit

    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As CDevice
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' The group the caller passed in. It is replaced by the checked copy only when OK succeeds, so
    ''' after Cancel or a refused OK it still holds the caller's object, which this form never
    ''' changes.
    ''' </summary>
    Private myEditGroupAbbr As DataAddress.CGroupAbbr

    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
        InitializeComponent()

        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, _
                                  myParameterInfo.HelpFolderPath, True, False, True)
        HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressGEdit.html")
        ' Ties the name box to the validation definition for group names, so its rules and
        ' required mark come from there.
        txtName.InitControl(Define.Validater.DefAddress_GroupAbbr.Name, UserComponent.PsaInputText.ControlType.Normal, lblName_Acs, lblNecessary, ToolTip1)
        ' Both lists get the same two columns, so MoveItems can move a row from one list to the
        ' other as it is.
        For Each lstView As ListView In New ListView() {lstAbbr, lstMember}
            CFormUtility.SetListViewStyle(lstView, Nothing, Nothing, True)
            lstView.Columns.Add(CResource.GetResource("ListColumn_No", "", ""), 50, HorizontalAlignment.Left)
            lstView.Columns.Add(CResource.GetResource("ListColumn_DialName", "", ""), 190, HorizontalAlignment.Left)
        Next
    End Sub

    Public Property EditGroupAbbr() As DataAddress.CGroupAbbr
        Get
            Return myEditGroupAbbr
        End Get
        Set(ByVal value As DataAddress.CGroupAbbr)
            myEditGroupAbbr = value
        End Set
    End Property

    ''' <summary>
    ''' Needs EditGroupAbbr set before the form loads. Every registered speed dial goes to exactly
    ''' one list: the right one when its number is in the group's list, the left one otherwise.
    ''' </summary>
    Private Sub ObjectToGUI()
        With myEditGroupAbbr
            txtGroupAbbrNo.Text = .DispGroupAbbrNo
            txtName.Text = .Name
            lblSendTypeDetail.Text = myParameterInfo.GetSendGroupName(.WhatIsMySendGroup.ToString)
        End With

        lstAbbr.Items.Clear()
        lstMember.Items.Clear()
        For Each objAbbr As DataAddress.CAbbr In myDeviceInfo.DeviceData.Address.AbbrCollection
            ' Unregistered speed dials are left out of both lists, so a group number pointing at
            ' one has no row and GUIToObject does not write it back. With members 001 and 005 and
            ' only 001 registered, OK saves just 001.
            If objAbbr.IsEntry Then
                Dim objItem As New ListViewItem(New String() {objAbbr.DispAbbrNo, objAbbr.Name})
                ' The speed dial number is kept in Tag, and GUIToObject reads it back from there.
                objItem.Tag = objAbbr.AbbrNo
                If myEditGroupAbbr.AbbrNoList.Contains(objAbbr.AbbrNo) Then
                    lstMember.Items.Add(objItem)
                Else
                    lstAbbr.Items.Add(objItem)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the member list from the right-hand rows in their display order, so the saved order
    ''' is the order in which rows were added.
    ''' </summary>
    Private Sub GUIToObject(ByVal objGroupAbbr As DataAddress.CGroupAbbr)
        objGroupAbbr.Name = txtName.Text
        objGroupAbbr.AbbrNoList.Clear()
        For Each objItem As ListViewItem In lstMember.Items
            objGroupAbbr.AbbrNoList.Add(CStr(objItem.Tag))
        Next
    End Sub

    Private Sub MoveItems(ByVal lstFrom As ListView, ByVal lstTo As ListView)
        For Each objItem As ListViewItem In lstFrom.SelectedItems
            lstFrom.Items.Remove(objItem)
            lstTo.Items.Add(objItem)
        Next
    End Sub

    Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ObjectToGUI()
    End Sub

    Private Sub btnSelect_Acs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelect_Acs.Click
        MoveItems(lstAbbr, lstMember)
    End Sub

    Private Sub btnUnselect_Acs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUnselect_Acs.Click
        MoveItems(lstMember, lstAbbr)
    End Sub

    ''' <summary>
    ''' The group is checked by its definition and by the combination rule before the dialog
    ''' closes with OK.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Dim strMessage As String = ""
        ' The entry is applied to a copy so that a refused entry leaves myEditGroupAbbr as it was.
        Dim objGroupAbbr As DataAddress.CGroupAbbr = myEditGroupAbbr.Copy
        GUIToObject(objGroupAbbr)

        If Not Utility.CGroupAbbr.Validator(objGroupAbbr, strMessage) Then
            myMessageBox.ShowErrorMsg(strMessage, "")
            ' Focus moves to the name box only when the failed item is the group name.
            If Define.Validater.ErrorItem_GROUP_ABBR = Define.Constant.Fixed.GROUP_ABBR.Name Then txtName.Focus()
            Exit Sub
        End If

        ' The mix of destinations is judged against the whole speed dial collection. On failure
        ' the allowed combinations are shown modally, the form is disposed by Using, and this
        ' dialog stays open.
        If Utility.CGroupAbbr.IsCombinationError(objGroupAbbr, myDeviceInfo.DeviceData.Address.AbbrCollection) Then
            Using objCombi As New FDispCombiError(Me, myParameterInfo, myDeviceInfo)
                objCombi.ShowDialog()
            End Using
            Exit Sub
        End If

        myEditGroupAbbr = objGroupAbbr
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

End Class
End Namespace
