Imports System.IO

Namespace Library
    ''' <summary>
    ''' 画面共通処理クラス
    ''' Gives forms, panels, lists and menus one look: the form size and buttons, the help file,
    ''' and the texts and tool tips that the resources hold for each control under its place in
    ''' the form ("GUI.Common.FWhichIconOrPic.pnlButtons_No.btnOK", "...btnOK.ToolTip").
    ''' </summary>
    Public Class CFormUtility

#Region "Constant"
        ''' <summary>画面サイズ(幅_高さ)</summary>
        Public Enum FormSizeType
            Size_400_180
            Size_400_240
            Size_480_360
            Size_600_440
            Size_760_550
        End Enum

        ''' <summary>ヘルプファイル名(HelpFolderPath 配下)</summary>
        Private Const HELP_FILE_NAME As String = "AdminToolHelp.chm"
        ''' <summary>ToolTip のリソース名の末尾</summary>
        Private Const TOOLTIP_SUFFIX As String = ".ToolTip"
        ''' <summary>メニュー項目のリソース名(種別名.MenuItem.0.1 …)</summary>
        Private Const MENU_ITEM As String = ".MenuItem"
#End Region

#Region "Public Function"
        ''' <summary>
        ''' [ SetFormStyle ] ダイアログの共通設定
        ''' </summary>
        ''' <param name="objForm">対象フォーム</param>
        ''' <param name="enmSize">フォームサイズ</param>
        ''' <param name="btnAccept">Enter で押されるボタン(Nothing 可)</param>
        ''' <param name="btnCancel">Esc で押されるボタン(Nothing 可)</param>
        ''' <param name="btnOther">その他のボタン(ウィザードの戻る、Nothing 可)</param>
        ''' <param name="objToolTip">ToolTip</param>
        ''' <param name="objHelpProvider">HelpProvider</param>
        ''' <param name="strHelpFolderPath">ヘルプフォルダ</param>
        ''' <param name="blnFixedSize">True: サイズ固定、最大化なし</param>
        ''' <param name="blnShowInTaskbar">タスクバーに表示する</param>
        ''' <param name="blnHelpButton">タイトルバーの ? ボタンを表示する(最小化もなくなる)</param>
        Public Shared Sub SetFormStyle(ByVal objForm As Form, ByVal enmSize As FormSizeType, _
                                       ByVal btnAccept As Button, ByVal btnCancel As Button, ByVal btnOther As Button, _
                                       ByVal objToolTip As ToolTip, ByVal objHelpProvider As HelpProvider, _
                                       ByVal strHelpFolderPath As String, _
                                       ByVal blnFixedSize As Boolean, ByVal blnShowInTaskbar As Boolean, ByVal blnHelpButton As Boolean)
            With objForm
                ' The name of each size is the outer size of the form, e.g. Size_480_360 is 480 x 360.
                Dim strSize() As String = enmSize.ToString().Split("_"c)
                .Size = New Size(CInt(strSize(1)), CInt(strSize(2)))

                If Not btnAccept Is Nothing Then
                    .AcceptButton = btnAccept
                End If
                If Not btnCancel Is Nothing Then
                    .CancelButton = btnCancel
                End If

                If blnFixedSize Then
                    .FormBorderStyle = FormBorderStyle.FixedDialog
                    .MaximizeBox = False
                End If
                ' The ? button shows only on a form with neither maximize nor minimize box.
                If blnHelpButton Then
                    .MaximizeBox = False
                    .MinimizeBox = False
                    .HelpButton = True
                End If
                .ShowInTaskbar = blnShowInTaskbar
                .StartPosition = FormStartPosition.CenterParent
            End With

            ' ヘルプファイル
            If Not objHelpProvider Is Nothing AndAlso Not String.IsNullOrEmpty(strHelpFolderPath) Then
                objHelpProvider.HelpNamespace = Path.Combine(strHelpFolderPath, HELP_FILE_NAME)
            End If

            ' 文字列、ToolTip
            SetControlStyle(objForm, objToolTip)
        End Sub

        ''' <summary>
        ''' [ SetControlStyle ] フォーム、パネルの文字列と ToolTip をリソースから設定
        ''' </summary>
        ''' <param name="objTop">フォームまたはパネル(UserControl)</param>
        ''' <param name="objToolTip">ToolTip (Nothing なら ToolTip は設定しない)</param>
        ''' <remarks>
        ''' The caption is read under the type's own name, each child under the type's name and the
        ''' names of the controls that hold it. A name the resources do not hold leaves the text of
        ''' the designer as it is.
        ''' </remarks>
        Public Shared Sub SetControlStyle(ByVal objTop As Control, ByVal objToolTip As ToolTip)
            Dim strKey As String = objTop.GetType().FullName
            Dim strText As String = CResource.GetResource(strKey)
            If Not String.IsNullOrEmpty(strText) Then
                objTop.Text = strText
            End If
            setChildStyle(objTop, strKey, objToolTip)
        End Sub

        ''' <summary>
        ''' [ DoShowHelp ] フォームに設定されたヘルプを表示
        ''' </summary>
        Public Shared Sub DoShowHelp(ByVal objForm As Control, ByVal objHelpProvider As HelpProvider)
            If objHelpProvider Is Nothing OrElse String.IsNullOrEmpty(objHelpProvider.HelpNamespace) Then
                Return
            End If
            ' A help file that is not there is reported, as HTML Help does on Windows; Mono's
            ' Help.ShowHelp with a navigator does nothing at all.
            If Not File.Exists(objHelpProvider.HelpNamespace) Then
                MessageBox.Show(objForm, New FileNotFoundException(Nothing, objHelpProvider.HelpNamespace).Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            ' The keyword and navigator are those the designer set for the form, e.g. the topic
            ' "/data/PSDA_ExternalServerSet.html#LDAP".
            Help.ShowHelp(objForm, objHelpProvider.HelpNamespace, _
                          objHelpProvider.GetHelpNavigator(objForm), objHelpProvider.GetHelpKeyword(objForm))
        End Sub

        ''' <summary>
        ''' [ SetComboBoxItem ] コンボボックスに CComboBoxListItem のリストを設定
        ''' </summary>
        ''' <param name="objComboBox">対象(ComboBox、ListBox)</param>
        ''' <param name="aryItemList">CComboBoxListItem のリスト</param>
        Public Shared Sub SetComboBoxItem(ByVal objComboBox As ListControl, ByVal aryItemList As ArrayList)
            With objComboBox
                ' The items expose the properties DisplayMember and ValueMember, so SelectedValue
                ' is the item's value.
                .DataSource = aryItemList
                .DisplayMember = "DisplayMember"
                .ValueMember = "ValueMember"
            End With
        End Sub

        ''' <summary>
        ''' [ SetListViewStyle ] 一覧(ListView)の共通設定
        ''' </summary>
        ''' <param name="objListView">対象 ListView</param>
        ''' <param name="objContextMenu">右クリックメニュー(Nothing 可)</param>
        ''' <param name="objImageList">行アイコン(Nothing 可)</param>
        ''' <param name="blnMultiSelect">複数行選択</param>
        Public Shared Sub SetListViewStyle(ByVal objListView As ListView, _
                                           Optional ByVal objContextMenu As ContextMenu = Nothing, _
                                           Optional ByVal objImageList As ImageList = Nothing, _
                                           Optional ByVal blnMultiSelect As Boolean = False)
            With objListView
                .View = View.Details
                .FullRowSelect = True
                .HideSelection = False
                .MultiSelect = blnMultiSelect
                If Not objContextMenu Is Nothing Then
                    .ContextMenu = objContextMenu
                End If
                If Not objImageList Is Nothing Then
                    .SmallImageList = objImageList
                End If
            End With
        End Sub

        ''' <summary>
        ''' [ SetResourceContext ] 右クリックメニューの文字列をリソースから設定
        ''' </summary>
        ''' <param name="objOwner">メニューを持つフォーム、パネル</param>
        ''' <param name="objContextMenu">右クリックメニュー</param>
        Public Shared Sub SetResourceContext(ByVal objOwner As Control, ByVal objContextMenu As ContextMenu)
            If objContextMenu Is Nothing Then
                Return
            End If
            ' Items are named by position: "<type>.MenuItem.0", "<type>.MenuItem.1", ...
            setMenuItemText(objOwner.GetType().FullName & MENU_ITEM, objContextMenu.MenuItems)
        End Sub

        ''' <summary>
        ''' [ SetResourceMenuV4 ] メニューバーの文字列をリソースから設定
        ''' </summary>
        ''' <param name="objForm">メニューを持つフォーム</param>
        ''' <param name="objMenu">メニューバー</param>
        Public Shared Sub SetResourceMenuV4(ByVal objForm As Form, ByVal objMenu As MenuStrip)
            If objMenu Is Nothing Then
                Return
            End If
            ' Nested items add their position: "<type>.MenuItem.0.3.5".
            setToolStripItemText(objForm.GetType().FullName & MENU_ITEM, objMenu.Items)
        End Sub

        ''' <summary>
        ''' [ ChangeFontNameToDefaultFontName ] フォント名を既定のフォント名に変更
        ''' </summary>
        ''' <param name="objFont">変更するフォント(同じ大きさ、同じ書式の既定フォントに置き換える)</param>
        Public Shared Sub ChangeFontNameToDefaultFontName(ByRef objFont As Font)
            objFont = New Font(Control.DefaultFont.FontFamily, objFont.Size, objFont.Style, objFont.Unit)
        End Sub

        ''' <summary>
        ''' [ SetFormPosition ] 子フォームを親フォームの中央に配置
        ''' </summary>
        Public Shared Sub SetFormPosition(ByVal objParent As Form, ByVal objForm As Form)
            If objParent Is Nothing Then
                objForm.StartPosition = FormStartPosition.CenterScreen
                Return
            End If
            objForm.StartPosition = FormStartPosition.Manual
            objForm.Location = New Point(objParent.Left + (objParent.Width - objForm.Width) \ 2, _
                                         objParent.Top + (objParent.Height - objForm.Height) \ 2)
        End Sub
#End Region

#Region "Private Function"
        Private Shared Sub setChildStyle(ByVal objParent As Control, ByVal strParentKey As String, ByVal objToolTip As ToolTip)
            For Each objChild As Control In objParent.Controls
                Dim strKey As String = strParentKey & "." & objChild.Name

                ' Entry fields and lists show data, not a caption, so only their tool tip is set. A
                ' read-only text box is a caption (the help text of a setting), so it takes its text.
                If Not ((TypeOf objChild Is TextBoxBase AndAlso Not CType(objChild, TextBoxBase).ReadOnly) _
                        OrElse TypeOf objChild Is ListControl OrElse TypeOf objChild Is UpDownBase _
                        OrElse TypeOf objChild Is System.Windows.Forms.UserControl) Then
                    Dim strText As String = CResource.GetResource(strKey)
                    If Not String.IsNullOrEmpty(strText) Then
                        objChild.Text = strText
                    End If
                End If
                If Not objToolTip Is Nothing Then
                    Dim strToolTip As String = CResource.GetResource(strKey & TOOLTIP_SUFFIX)
                    If Not String.IsNullOrEmpty(strToolTip) Then
                        objToolTip.SetToolTip(objChild, strToolTip)
                    End If
                End If

                setChildStyle(objChild, strKey, objToolTip)
            Next
        End Sub

        Private Shared Sub setMenuItemText(ByVal strKey As String, ByVal objItems As Menu.MenuItemCollection)
            For intIndex As Integer = 0 To objItems.Count - 1
                Dim strItemKey As String = strKey & "." & intIndex.ToString()
                Dim strText As String = CResource.GetResource(strItemKey)
                If Not String.IsNullOrEmpty(strText) Then
                    objItems(intIndex).Text = strText
                End If
                setMenuItemText(strItemKey, objItems(intIndex).MenuItems)
            Next
        End Sub

        Private Shared Sub setToolStripItemText(ByVal strKey As String, ByVal objItems As ToolStripItemCollection)
            For intIndex As Integer = 0 To objItems.Count - 1
                Dim strItemKey As String = strKey & "." & intIndex.ToString()
                Dim strText As String = CResource.GetResource(strItemKey)
                If Not String.IsNullOrEmpty(strText) Then
                    objItems(intIndex).Text = strText
                End If
                If TypeOf objItems(intIndex) Is ToolStripDropDownItem Then
                    setToolStripItemText(strItemKey, CType(objItems(intIndex), ToolStripDropDownItem).DropDownItems)
                End If
            Next
        End Sub
#End Region

    End Class
End Namespace
