' A WinForms user control that shows the fax sender entries of a CFaxSender in a two-column list
' (zero-padded index with a default marker, then name) and lets the user edit an entry in a
' dialog, run the delete action on selected entries, or pick the default entry. InitControl must
' run before SetData, because DispListView reads the column collection that InitControl builds.
' SetData keeps the passed object as the working copy, which every action changes in place, and
' also stores a Copy of it. GetData and GetValue return the working object while the control is
' enabled and that stored copy while it is disabled. Each row's Tag holds a position in
' FaxSenderInfoList, and all lookups from a row to its entry go through that Tag.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.DataControl.SdkConvert
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Fax
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

Namespace GUI.MdiChild.AdminSetting.UserControl

  Public Class UCtlAdminListFaxIdName
    Inherits System.Windows.Forms.UserControl

    Private Const SUBITEM_NUMBER As Integer = 0
    Private Const SUBITEM_FAXIDNAME As Integer = 1

    Private myParameterInfo As CParameterInfo

    ''' <summary>
    ''' Decides whether GetText reports the no-setting message while the control is disabled.
    ''' </summary>
    Private myDispSpread As Common.CConst.DoDispValueOnSpread
    Private myFaxSender As CFaxSender
    ''' <summary>
    ''' Copy taken in SetData; GetData and GetValue return it while the control is disabled, and
    ''' GetOriginalValue always uses it.
    ''' </summary>
    Private myOriginalFaxSender As CFaxSender
    ''' <summary>
    ''' Column order here sets the sub-item order of every row, so DispListView and DispListViewItem
    ''' must both walk it in the same order.
    ''' </summary>
    Private myListColumnCollection As CListColumnCollection
    ''' <summary>
    ''' Cached copy of DefaultVal that IsDefault is checked against; ChangeDefault keeps it in step
    ''' with DefaultVal.
    ''' </summary>
    Private myDefaultNumber As String
    Private myMessageBox As CMessageBox

    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Property HelpText() As String
      Get
        Return lblDetail.Text
      End Get
      Set(ByVal Value As String)
        lblDetail.Text = Value
      End Set
    End Property

    Public Sub SetData(ByVal _FaxSender As CFaxSender)
      myFaxSender = _FaxSender
      ' The copy is taken before any edit, so it holds the values as they were on entry.
      myOriginalFaxSender = _FaxSender.Copy()
      Call DispListView()
    End Sub
    Public Sub DispListView()
      Dim objListViewItem As ListViewItem
      Dim objFaxSenderInfo As CFaxSenderInfo
      Dim intIndex As Integer = 0

      Me.Cursor = Cursors.WaitCursor

      ' Refreshed on every rebuild so that the default marker and button states follow any
      ' DefaultVal change made by the default button.
      myDefaultNumber = myFaxSender.DefaultVal

      With lstSetting
        .BeginUpdate()

        .Items.Clear()
        .ListViewItemSorter = Nothing

        'myFaxSender.FaxSenderInfoListがNothingだった場合は何もしない。
        If (Not (myFaxSender.FaxSenderInfoList Is Nothing)) Then

          For Each objFaxSenderInfo In myFaxSender.FaxSenderInfoList
            If (IsView(objFaxSenderInfo) = True) Then
              ' The Tag counts only rows that are shown; IsView always returns True, so the Tag
              ' equals the entry's position in FaxSenderInfoList.
              objListViewItem = .Items.Add(GetItemData(objFaxSenderInfo, myListColumnCollection.Item(SUBITEM_NUMBER).ItemNo))
              With objListViewItem
                For i As Integer = 1 To myListColumnCollection.Count - 1
                  .SubItems.Add(GetItemData(objFaxSenderInfo, myListColumnCollection.Item(i).ItemNo))
                Next
                .Tag = intIndex
              End With
              intIndex = intIndex + 1
            End If
          Next

        End If

        .EndUpdate()

        'listview で選択されているアイテムがない場合に０番目のアイテムを選択する
        If (lstSetting.Items.Count > 0 AndAlso lstSetting.SelectedItems.Count = 0) Then
          .Items(0).Selected = True
        End If
      End With

      Call SetButtonsEnabled()

      Me.Cursor = Cursors.Default
    End Sub

    Public Sub SetButtonsEnabled()
      Select Case lstSetting.SelectedItems.Count
        Case 0
          'リストビュー未選択

          Call SetEnabledEditButton(False)
          Call SetEnabledDeleteButton(False)
          Call SetEnabledDefaultButton(False)
        Case 1
          'リストビュー１つ選択
          Call SetEnabledEditButton(True)
          ' Delete is offered only when at least one selected entry has IsEntry set, so it stays
          ' off for a selection of only unregistered entries.
          Call SetEnabledDeleteButton(IsExist_Entry())
          ' A row that is already the default cannot be made default again.
          Call SetEnabledDefaultButton(IsExist_Entry() AndAlso _
                                       SelectedObject(0).IsDefault(Me.myDefaultNumber) = False)

        Case Else
          'リストビュー２つ以上選択

          'DeleteButtonは登録されたリスト項目が一つでもある場合はTrue
          'DefaultButtonは常にFalse

          Call SetEnabledEditButton(False)
          Call SetEnabledDeleteButton(IsExist_Entry())
          Call SetEnabledDefaultButton(False)
      End Select

    End Sub

    Private Function IsExist_Entry() As Boolean
      ' Returns True at the first selected row whose entry has IsEntry set; with no selection the
      ' loop does not run and the result is False.
      For i As Integer = 0 To lstSetting.SelectedItems.Count - 1
        If Me(GetObjectIndex(lstSetting.SelectedItems(i))).IsEntry = True Then
          Return True
        End If
      Next
      Return False
    End Function

    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)
      btnEdit_AcsD.Enabled = blnEnable
      ctmEdit_AcsD.Enabled = blnEnable
    End Sub

    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)
      btnDelete_Acs.Enabled = blnEnable
      ctmRemove.Enabled = blnEnable
    End Sub

    Private Sub SetEnabledDefaultButton(ByVal blnEnable As Boolean)
      btnDefault_Acs.Enabled = blnEnable
      ctmDefault_Acs.Enabled = blnEnable
    End Sub

    Private Function GetItemData(ByVal objFaxSenderInfo As CFaxSenderInfo, ByVal intItemNo As Integer) As String
      With objFaxSenderInfo

        Select Case intItemNo
          Case SUBITEM_NUMBER
            ' The index is padded to two digits, then one character is added: "*" for a default
            ' entry that has IsEntry set, otherwise a space, so index "5" with default "5" gives
            ' "05*" and index "12" gives "12 ".
            GetItemData = .Index.PadLeft(2, "0"c)
            If .IsDefault(Me.myDefaultNumber) Then
              If .IsEntry = True Then
                GetItemData = GetItemData & "*"
              Else
                GetItemData = GetItemData & Space(1)
              End If
            Else
              GetItemData = GetItemData & Space(1)
            End If
          Case SUBITEM_FAXIDNAME
            GetItemData = .Name
          Case Else
            GetItemData = ""
        End Select

      End With
    End Function

    ''' <summary>
    ''' Always True, so every entry in the list gets a row.
    ''' </summary>
    Private Function IsView(ByVal objFaxSenderInfo As CFaxSenderInfo) As Boolean

      'リストに表示するか否かを判断する
      Return True

    End Function

    Private Sub UpDateListView()
      Dim objListViewItem As ListViewItem

      For Each objListViewItem In lstSetting.Items
        DispListViewItem(objListViewItem)
      Next

    End Sub

    ''' <summary>
    ''' Rewrites the texts of an existing row in place, in the same column order used by
    ''' DispListView, without rebuilding the list; the row must already have one sub-item per
    ''' column.
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
      Dim intIndex As Integer
      Dim intSub As Integer
      Dim objFaxSenderInfo As CFaxSenderInfo

      objFaxSenderInfo = Me(GetObjectIndex(objListViewItem))
      With objListViewItem
        intSub = 0
        .SubItems(intSub).Text = GetItemData(objFaxSenderInfo, myListColumnCollection.Item(SUBITEM_NUMBER).ItemNo)
        For intIndex = 1 To myListColumnCollection.Count - 1
          intSub = intSub + 1
          .SubItems(intSub).Text = GetItemData(objFaxSenderInfo, myListColumnCollection.Item(intIndex).ItemNo)
        Next
      End With

    End Sub

    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CFaxSenderInfo
      Dim intObjectIndex As Integer

      intObjectIndex = SelectedObjectIndex(intSelectedIndex)
      ' Reached only when nothing is selected; callers other than SetButtonsEnabled do not check
      ' for Nothing.
      If intObjectIndex < 0 Then
        Return Nothing
      Else
        Return Me(intObjectIndex)
      End If
    End Function

    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer

      If lstSetting.SelectedItems.Count = 0 Then
        Return -1
      Else
        Return GetObjectIndex(lstSetting.SelectedItems(intSelectedIndex))
      End If

    End Function

    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
      ' The Tag is set as an Integer by DispListView, so this cast relies on rows having been
      ' built there.
      Return CType(intListViewItem.Tag, Integer)
    End Function

    ''' <summary>
    ''' Default property, so Me(i) reads or replaces the entry at position i of FaxSenderInfoList
    ''' directly.
    ''' </summary>
    Default Friend Property GetObject(ByVal intObjectIndex As Integer) As CFaxSenderInfo
      Get
        Return myFaxSender.FaxSenderInfoList(intObjectIndex)
      End Get
      Set(ByVal Value As CFaxSenderInfo)
        myFaxSender.FaxSenderInfoList(intObjectIndex) = Value
      End Set
    End Property

    Public Sub GetData(ByRef _FaxSender As CFaxSender)

      If Me.Enabled = True Then
        _FaxSender = myFaxSender
      Else
        _FaxSender = myOriginalFaxSender
      End If

    End Sub

    Public Function GetText() As String
      ' Returns an empty string unless the control is disabled and the display option is off; only
      ' then does the parameter's no-setting message come back.
      If Me.Enabled = True Or GetDoDispValueOnSpread(myDispSpread) = True Then
        Return ""
      Else
        Return myParameterInfo.GetNoSettingMessage()
      End If
    End Function

    Public Function GetValue() As String
      If Me.Enabled = True Then
        Return CreateValueList(myFaxSender)
      Else
        Return CreateValueList(myOriginalFaxSender)
      End If
    End Function

    Public Function GetOriginalValue() As String
      Return CreateValueList(myOriginalFaxSender)
    End Function

    ''' <summary>
    ''' Builds "count,default,index,isEntry,name," for each entry, so two entries with default "1"
    ''' give "2,1,1,True,Office,2,False,,"; a list that is Nothing gives just "0,".
    ''' </summary>
    Public Function CreateValueList(ByVal _FaxSender As CFaxSender) As String
      Dim objFaxSenderInfo As CFaxSenderInfo

      Dim strCount As String = ""
      Dim strValueList As String = ""

      If _FaxSender.FaxSenderInfoList Is Nothing Then
        strCount = "0"
      Else
        ' The count comes from the full list, not only from registered entries.
        strCount = _FaxSender.FaxSenderInfoList.Count.ToString()

        strValueList = _FaxSender.DefaultVal & ","

        For Each objFaxSenderInfo In _FaxSender.FaxSenderInfoList
          With objFaxSenderInfo
            strValueList = strValueList & .Index.ToString() & ","
            strValueList = strValueList & .IsEntry.ToString() & ","
            strValueList = strValueList & .Name & ","
          End With
        Next
      End If

      'DefaultValは、数が"0"なら気にしない。

      Return strCount & "," & strValueList
    End Function

    Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal objParameterInfo As CParameterInfo, _
                            Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
      myParameterInfo = objParameterInfo
      myDispSpread = enmDispSpread

      Call CreateListColumns()
      Call InitListView()

      ' The message box title comes from the parameter, so every confirmation from this control
      ' uses it.
      myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)


      ' Menu texts are looked up by a fixed namespace prefix followed by the menu item's name.
      ctmEdit_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD", "", "")
      ctmRemove.Text = CResource.GetResource(GetNameSpace() & "ctmRemove", "", "")
      ctmDefault_Acs.Text = CResource.GetResource(GetNameSpace() & "ctmDefault_Acs", "", "")


    End Sub

    Private Function GetNameSpace() As String

      Return "DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting.pnlDetail.grpSetting.ctlFaxIdName."

    End Function

    Private Sub InitListView()
      Call CFormUtility.SetListViewStyle(lstSetting, EditContextMenu, Nothing, True)

      Call ResetListColumns()
    End Sub

    Private Sub ResetListColumns()
      Dim objListColumn As CListColumn

      With lstSetting
        ' Clear removes both rows and columns, so the columns are rebuilt from the collection
        ' after it.
        .Clear()
        For Each objListColumn In myListColumnCollection
          objListColumn.AddColumn(.Columns)
        Next
      End With
    End Sub

    Private Sub CreateListColumns()

      myListColumnCollection = New CListColumnCollection()

      myListColumnCollection.Add(New CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
      myListColumnCollection.Add(New CListColumn(SUBITEM_FAXIDNAME, CResource.GetResource("ColumnName_AdminFaxIdName", "", ""), 250, HorizontalAlignment.Left, True))

    End Sub

    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles btnDelete_Acs.Click
      Dim i As Integer
      Dim objFaxSenderInfo As CFaxSenderInfo

      'メッセージボックス表示
      With myMessageBox
        If (.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes) Then
          ' The first selected position is saved here, so that this row can be selected again
          ' after DispListView rebuilds the list.
          Dim intIndex As Integer = lstSetting.SelectedIndices(0)

          ' Works from the last selected row to the first, and calls SetDefault on each selected
          ' entry; when the entry was the current default, ChangeDefault then picks a new default.
          For i = lstSetting.SelectedItems.Count - 1 To 0 Step -1
            objFaxSenderInfo = SelectedObject(i)

            If objFaxSenderInfo.IsDefault(Me.myDefaultNumber) Then
              objFaxSenderInfo.SetDefault()

              Call ChangeDefault()
            Else
              objFaxSenderInfo.SetDefault()
            End If
          Next

          Call DispListView()

          RaiseEvent DataChanged(Me, e)
          lstSetting.SelectedItems.Clear()
          ' Selection is cleared first, so after the rebuild only the row at the saved position is
          ' selected.
          lstSetting.Items(intIndex).Selected = True
          lstSetting.Items(intIndex).Focused = True

          lstSetting.Focus()

          Call SetButtonsEnabled()

        End If
      End With
    End Sub

    ''' <summary>
    ''' Makes the first entry with IsEntry set the default and redraws its row, using the list
    ''' position as the row index, which holds because every entry has a row; if no entry qualifies,
    ''' DefaultVal and the cached number both become "0".
    ''' </summary>
    Private Sub ChangeDefault()
      Dim intIndex As Integer = 0
      Dim objItem As CFaxSenderInfo

      For Each objItem In Me.myFaxSender.FaxSenderInfoList
        With objItem
          If .IsEntry = True Then
            Me.myFaxSender.DefaultVal = .Index
            Me.myDefaultNumber = .Index
            Call DispListViewItem(Me.lstSetting.Items(intIndex))
            Exit Sub
          End If
        End With
        intIndex = intIndex + 1
      Next
      Me.myFaxSender.DefaultVal = "0"
      Me.myDefaultNumber = "0"
    End Sub

    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click
      Dim objFFaxIdNameSetting As New FFaxIdNameSetting(myParameterInfo)
      Dim intObjectIndex As Integer
      ' Only the first selected row is edited; the edit button is enabled only when exactly one
      ' row is selected.
      Dim intIndex As Integer = lstSetting.SelectedIndices(0)

      intObjectIndex = GetObjectIndex(lstSetting.Items(intIndex))

      Try
        ' The dialog works on a copy, so a cancelled dialog leaves the stored entry unchanged;
        ' only OK writes the edited copy back.
        objFFaxIdNameSetting.EditFaxSenderInfo = Me(intIndex).Copy()

        If objFFaxIdNameSetting.ShowDialog() = DialogResult.OK Then
          Me(intIndex) = objFFaxIdNameSetting.EditFaxSenderInfo

          Call DispListViewItem(lstSetting.Items(intIndex))

          lstSetting.Focus()

          RaiseEvent DataChanged(Me, e)

          Call SetButtonsEnabled()
        End If
      Finally
        ' Disposed in Finally, so the dialog is released even when ShowDialog or the write-back
        ' throws.
        objFFaxIdNameSetting.Dispose()
        objFFaxIdNameSetting = Nothing
      End Try

    End Sub

    Private Sub ctmEdit_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click

      btnEdit_AcsD.PerformClick()
    End Sub

    Private Sub btnDefault_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles btnDefault_Acs.Click
      Dim intIndex As Integer = lstSetting.SelectedIndices(0)

      ' Takes the first selected row's number cell and drops the padding and the trailing marker,
      ' so "03 " becomes 3 and then "3"; the default button is enabled only for a row that is not
      ' the default, so the cell ends in a space and not in "*".
      myFaxSender.DefaultVal = CInt(lstSetting.SelectedItems(SUBITEM_NUMBER).SubItems(SUBITEM_NUMBER).Text).ToString

      Call DispListView()

      RaiseEvent DataChanged(Me, e)


      lstSetting.SelectedItems.Clear()
      lstSetting.Items(intIndex).Selected = True
      lstSetting.Items(intIndex).Focused = True

      lstSetting.Focus()

      Call SetButtonsEnabled()

    End Sub

    Private Sub ctmRemove_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles ctmRemove.Click

      btnDelete_Acs.PerformClick()
    End Sub

    Private Sub ctmDefault_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles ctmDefault_Acs.Click

      btnDefault_Acs.PerformClick()
    End Sub

    Private Sub lstSetting_DoubleClick(ByVal sender As Object, _
                                       ByVal e As System.EventArgs) Handles lstSetting.DoubleClick
      Me.btnEdit_AcsD.PerformClick()

      ' Refreshes the button states after the edit, since a double click also changes the
      ' selection.
      Call SetButtonsEnabled()
    End Sub

    Private Sub lstSetting_KeyUp(ByVal sender As Object, _
                                 ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSetting.KeyUp

      ' Keyboard moves change the selection without a click, so the button states are checked
      ' again on every key release.
      Call SetButtonsEnabled()
    End Sub

    Private Sub lstSetting_MouseUp(ByVal sender As Object, _
                                   ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSetting.MouseUp
      ' Any mouse selection, including a right click before the context menu, refreshes the button
      ' and menu states.
      Call SetButtonsEnabled()
    End Sub

  End Class
End Namespace
