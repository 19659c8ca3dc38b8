' Shows a set of named permission items as rows of a checked list and keeps their check state in
' hash tables keyed by item constant, so callers can read and format the states without touching
' the list. Loading runs BeginUpdate, then one SetData per item, then EndUpdate. BeginUpdate
' detaches the check handler and resets the tables, and EndUpdate attaches it again. While the
' handler is attached, each user check updates the state table and raises DataChanged. GetChecked,
' GetText and GetValue read only the state table, and GetText needs InitControl to have supplied
' the parameter info.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.AuthSetting.UserControl
Public Class UCtlCheckList
    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''   データが変更された時に発生するイベント
    ''' </summary>
    ''' <remarks></remarks>
    '''-------------------------------------------------------------------------------
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    '''-----------------------------------------------------------------------
    ''' <summary>
    '''   メニューの定義のため、キーは文字列にしてます。
    ''' </summary>
    ''' <remarks></remarks>
    '''-----------------------------------------------------------------------
    ''' <summary>カラー印字許可項目</summary>
    Public Const ITEM_ColorPrint As String = "ListColumn_ColorEnabled"

    ''' <summary>モノクロ印刷許可項目</summary>
    Public Const ITEM_BwPrint As String = "ListColumn_BwEnabled"

    ''' <summary>コピー許可項目</summary>
    Public Const ITEM_Copy As String = "ListColumn_CopyEnabled"

    ''' <summary>スキャン許可項目</summary>
    Public Const ITEM_Scan As String = "ListColumn_ScanEnabled"

    ''' <summary>送信許可項目</summary>
    Public Const ITEM_FaxSend As String = "ListColumn_FaxEnabled"

    ''' <summary>BOX使用許可項目</summary>
    Public Const ITEM_Box As String = "ListColumn_BoxEnabled"

    ''' <summary>プリント機能許可項目</summary>
    Public Const ITEM_Print As String = "ListColumn_PrintEnabled"

    ''' <summary>プリント送信許可項目</summary>
    Public Const ITEM_PrintSend As String = "ListColumn_PrinterSendEnabled"

    ''' <summary>カラー送信許可項目</summary>
    Public Const ITEM_ColorSend As String = "ListColumn_ColorSendEnabled"

    ''' <summary>USB送信許可項目</summary>
    Public Const ITEM_ScanToUSBSend As String = "ListColumn_ScanToUSBSendEnabled"

    ''' <summary>宛先入力へのマニュアル入力</summary>
    Public Const ITEM_AddressManualInput As String = "ListColumn_ScanAddressManualInput"

    ''' <summary>印刷の色別ジョブ制限</summary>
    Public Const ITEM_EnablePrintColorJobLimit As String = "ListColumn_EnablePrintColorJobLimit"

    ''' <summary>ユーザ認証機能の有効・無効</summary>
    Public Const ITEM_EnableAuthDevice As String = "ListColumn_EnableAuthDevice"

    ''' <summary>モバイルプリント</summary>
    Public Const ITEM_MobilePrint As String = "ListColumn_MobilePrint"

    ''' <summary>ネットワークスキャン使用許可</summary>
    Public Const ITEM_EnableWebBrowser As String = "ListColumn_EnableWebBrowser"

    ''' <summary>USBから本体への機能 使用許可</summary>
    Public Const ITEM_EnableUsbRead As String = "ListColumn_EnableUSBtoBox"

    ''' <summary>
    ''' Maps the row index, in the order rows were added, to the item key, so the check handler can
    ''' turn a list position back into a key.
    ''' </summary>
    Private myItemIndex As New System.Collections.Hashtable
    ''' <summary>
    ''' Maps the item key to its CheckState; every reader takes its values from this table only.
    ''' </summary>
    Private myItemState As New System.Collections.Hashtable
    ''' <summary>
    ''' Maps the item key to the title text shown in its row.
    ''' </summary>
    Private myItemTitle As New System.Collections.Hashtable
    Private myParameterInfo As CParameterInfo

    ''' <summary>
    '''   内容の更新を開始
    ''' </summary>
    ''' <remarks></remarks>
    ''' 
    Public Sub BeginUpdate()
        ' The handler is detached first, so no ItemCheck raised while rows are cleared and
        ' re-added reaches it and writes into the tables being replaced.
        RemoveHandler clbList.ItemCheck, AddressOf clbList_ItemCheck
        With clbList
            .BeginUpdate()
            .Items.Clear()
            .EndUpdate()
        End With
        ' New tables are created, so the index counter in SetData starts again at 0 and matches
        ' the row positions of the empty list.
        myItemIndex = New System.Collections.Hashtable
        myItemState = New System.Collections.Hashtable
        myItemTitle = New System.Collections.Hashtable
    End Sub

    ''' <summary>
    '''   内容の更新を終了
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub EndUpdate()
        ' Each call attaches one more handler, so it must be paired with one BeginUpdate; two
        ' EndUpdate calls in a row would run clbList_ItemCheck twice for each check.
        AddHandler clbList.ItemCheck, AddressOf clbList_ItemCheck
    End Sub
    Public Sub SetData(ByVal strItem As String, ByVal blnEnable As Boolean)
        ' The next index is the number of items already stored, which equals the row position that
        ' Items.Add gives below. For example, the third SetData after BeginUpdate sees Count 2 and
        ' maps index 2 to its key.
        Dim index As Integer = myItemState.Count
        ' Keys must be unique: a repeated strItem makes the myItemState.Add below throw
        ' ArgumentException, after this index entry has already been added.
        myItemIndex.Add(index, strItem)
        If blnEnable = True Then
            myItemState.Add(strItem, CheckState.Checked)
        Else
            myItemState.Add(strItem, CheckState.Unchecked)
        End If
        myItemTitle.Add(strItem, CResource.GetResource(strItem, "", ""))
        ' The row shows the looked-up title and starts in the same state that was stored in
        ' myItemState.
        clbList.Items.Add(CStr(myItemTitle(strItem)), CType(myItemState(strItem), CheckState))
    End Sub
    Public Sub GetData(ByVal strItem As String, ByRef blnEnable As Boolean)
        blnEnable = GetChecked(strItem)
    End Sub
    Public Function GetChecked(ByVal strItem As String) As Boolean
        ' A key never passed to SetData gives Nothing from the Hashtable, which CType turns into
        ' 0, that is CheckState.Unchecked, so an unknown item reads as False.
        Select Case CType(myItemState.Item(strItem), CheckState)
            Case CheckState.Checked
                Return True
            Case CheckState.Indeterminate, CheckState.Unchecked
                Return False
        End Select
    End Function
    ''' <summary>
    ''' True only when all twelve items listed here are checked; the other item constants take no
    ''' part in this test. And does not short-circuit, so every GetChecked call runs.
    ''' </summary>
    Private Function IsAllChecked() As Boolean
        Return GetChecked(ITEM_ColorPrint) And _
        GetChecked(ITEM_BwPrint) And GetChecked(ITEM_Copy) And _
        GetChecked(ITEM_Scan) And GetChecked(ITEM_FaxSend) And _
        GetChecked(ITEM_Box) And GetChecked(ITEM_Print) And _
        GetChecked(ITEM_PrintSend) And GetChecked(ITEM_ColorSend) And _
        GetChecked(ITEM_ScanToUSBSend) And _
        GetChecked(ITEM_AddressManualInput) And _
        GetChecked(ITEM_EnablePrintColorJobLimit)
    End Function

    ''' <summary>
    '''   表示文字列への編集
    ''' </summary>
    ''' <remarks></remarks>
    ''' 
    Public Function GetText() As String
        ' When every item is checked, one summary message replaces the text for the separate
        ' items.
        If IsAllChecked() Then
            Return myParameterInfo.GetAllEnabledMessage
        Else
            ' Otherwise each of the same twelve items becomes its title, a colon and the text
            ' GetFunctionEnabled gives for its state. The entries are appended one after another
            ' with nothing between them.
            Return _
               CStr(myItemTitle.Item(ITEM_ColorPrint)) & ":" & _
                   myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_ColorPrint)) & _
               CStr(myItemTitle.Item(ITEM_BwPrint)) & ":" & _
                   myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_BwPrint)) & _
               CStr(myItemTitle.Item(ITEM_Copy)) & ":" & _
                   myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_Copy)) & _
               CStr(myItemTitle.Item(ITEM_Scan)) & ":" & _
                   myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_Scan)) & _
               CStr(myItemTitle.Item(ITEM_FaxSend)) & ":" & _
                   myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_FaxSend)) & _
               CStr(myItemTitle.Item(ITEM_Box)) & ":" & _
                   myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_Box)) & _
               CStr(myItemTitle.Item(ITEM_Print)) & ":" & _
                   myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_Print)) & _
               CStr(myItemTitle.Item(ITEM_PrintSend)) & ":" & _
                   myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_PrintSend)) & _
               CStr(myItemTitle.Item(ITEM_ColorSend)) & ":" & _
                   myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_ColorSend)) & _
               CStr(myItemTitle.Item(ITEM_ScanToUSBSend)) & ":" & _
                   myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_ScanToUSBSend)) & _
               CStr(myItemTitle.Item(ITEM_AddressManualInput)) & ":" & _
                myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_AddressManualInput)) & _
            CStr(myItemTitle.Item(ITEM_EnablePrintColorJobLimit)) & ":" & _
                myParameterInfo.GetFunctionEnabled(GetChecked(ITEM_EnablePrintColorJobLimit))
        End If
    End Function

#Region "■プロパティ"

    ''' <summary>
    '''   内部保存形式による出力
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String
        ' The states are passed in the parameter order of CreateValueList, and the output order is
        ' the one fixed inside that function.
        Return CreateValueList(GetChecked(ITEM_ColorPrint), _
        GetChecked(ITEM_BwPrint), GetChecked(ITEM_Copy), _
        GetChecked(ITEM_Scan), GetChecked(ITEM_FaxSend), _
        GetChecked(ITEM_Box), GetChecked(ITEM_Print), _
        GetChecked(ITEM_PrintSend), GetChecked(ITEM_ColorSend), _
        GetChecked(ITEM_ScanToUSBSend), _
        GetChecked(ITEM_AddressManualInput), _
        GetChecked(ITEM_EnablePrintColorJobLimit))
    End Function

    ''' <summary>
    ''' Builds the stored form: twelve Boolean values converted to text and joined by commas in the
    ''' order below, which puts fax before scan, unlike the parameter list. For example, if only
    ''' colour print is enabled, the result is "True" followed by eleven ",False".
    ''' </summary>
    Public Function CreateValueList(ByVal blnEnableColorPrint As Boolean, _
        ByVal blnEnableBwPrint As Boolean, ByVal blnEnableCopy As Boolean, _
        ByVal blnEnableScan As Boolean, ByVal blnEnableFaxSend As Boolean, _
        ByVal blnEnableBox As Boolean, ByVal blnEnablePrint As Boolean, _
        ByVal blnEnablePrintSend As Boolean, _
        ByVal blnEnableColorSend As Boolean, _
        ByVal blnEnableScanToUSBSend As Boolean, _
        ByVal EnableAddressManualInput As Boolean, _
        ByVal blnEnablePrintColorJobLimit As Boolean) As String

        Dim strValue As String = ""

        strValue &= blnEnableColorPrint & ","
        strValue &= blnEnableBwPrint & ","
        strValue &= blnEnableCopy & ","
        strValue &= blnEnableFaxSend & ","
        strValue &= blnEnableScan & ","
        strValue &= blnEnableBox & ","
        strValue &= blnEnablePrint & ","
        strValue &= blnEnablePrintSend & ","
        strValue &= blnEnableColorSend & ","
        strValue &= blnEnableScanToUSBSend & ","
        strValue &= EnableAddressManualInput & ","
        ' The last value has no trailing comma, so the string always has exactly eleven
        ' separators.
        strValue &= blnEnablePrintColorJobLimit

        Return strValue
    End Function

#End Region

    Private Sub clbList_ItemCheck(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.ItemCheckEventArgs)

        With clbList
            ' The selected row position is mapped back to its key through myItemIndex, and the new
            ' state is stored there. e.NewValue is the state the row is about to take, because
            ' ItemCheck fires before the list updates its own check state.
            myItemState.Item(CStr(myItemIndex(.SelectedIndex))) = e.NewValue

        End With

        ' The event is raised after the table update, so listeners calling GetChecked or GetText
        ' see the new state.
        RaiseEvent DataChanged(Me, e)
    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''   コントロールの初期化
    ''' </summary>
    ''' <param name="objParameterInfo"></param>
    ''' <remarks></remarks>
    '''-------------------------------------------------------------------------------
    Public Sub InitControl(ByVal objParameterInfo As CParameterInfo)
        ' This must run before GetText, which takes its messages from this object.
        myParameterInfo = objParameterInfo
    End Sub
End Class
End Namespace
