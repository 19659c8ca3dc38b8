' Wraps a CheckedListBox of feature flags whose rows are named by resource keys such as the ITEM_
' constants, and keeps each row's check state in its own tables. Callers clear it with
' BeginUpdate, add rows with SetData in display order, then call EndUpdate to start tracking user
' changes, and later read each flag back with GetData. myItemIndex maps row position to key, and
' myItemState maps key to CheckState.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Setting.Authentication.UserControl
Public Class UCtlCheckList
    Inherits System.Windows.Forms.UserControl

    '******************************************************************************
    ' 	ファイル名	：	UCtlCheckList.vb
    '*																			  *
    '*	機能　：	CheckListBox制御をしていきます。							  *
    '*																			  *
    '******************************************************************************

#Region "Constの定義"

    Public Const ITEM_ColorPrint As String = "ListColumn_ColorEnabled"
    Public Const ITEM_BwPrint As String = "ListColumn_BwEnabled"

    Public Const ITEM_Copy As String = "ListColumn_CopyEnabled"
    Public Const ITEM_Scan As String = "ListColumn_ScanEnabled"
    Public Const ITEM_FaxSend As String = "ListColumn_FaxEnabled"
    Public Const ITEM_Box As String = "ListColumn_BoxEnabled"
    Public Const ITEM_Print As String = "ListColumn_PrintEnabled"

    Public Const ITEM_PrintSend As String = "ListColumn_PrinterSendEnabled"
    Public Const ITEM_ColorSend As String = "ListColumn_ColorSendEnabled"
    Public Const ITEM_ScanToUSBSend As String = "ListColumn_ScanToUSBSendEnabled"
    Public Const ITEM_ScanAddressManualInput As String = "ListColumn_ScanAddressManualInput"
    Public Const ITEM_MobilePrint As String = "ListColumn_MobilePrint"
    Public Const ITEM_EnableWebBrowser As String = "ListColumn_EnableWebBrowser"
    Public Const ITEM_EnableAuthDevice As String = "ListColumn_EnableAuthDevice"

    Public Const ITEM_EnableUsbRead As String = "ListColumn_EnableUSBtoBox"

#End Region


#Region "プライベート変数の宣言"

    ''' <summary>
    ''' Row position to resource key, filled in step with myItemState so both tables always hold the
    ''' same count.
    ''' </summary>
    Private myItemIndex As New Hashtable
    ''' <summary>
    ''' Resource key to CheckState, written by SetData and ItemCheck and read by GetData.
    ''' </summary>
    Private myItemState As New Hashtable

#End Region

#Region "コンストラクタ"

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#End Region

#Region "公開メソッド"

    '----------------------------------------------------------------------
    '	機能 ：	機能セット初期化
    '	引数 ：	無し
    '	戻値 ：	無し
    '----------------------------------------------------------------------
    Public Sub BeginUpdate()
        ' Detaching the handler first means clearing and refilling the list record nothing through
        ' ItemCheck; EndUpdate must follow, or later user toggles are not stored.
        RemoveHandler clbList.ItemCheck, AddressOf clbList_ItemCheck
        With clbList
            .BeginUpdate()
            .Items.Clear()
            .EndUpdate()
        End With
        Me.myItemIndex.Clear()
        Me.myItemState.Clear()

    End Sub

    '----------------------------------------------------------------------
    '	機能 ：	機能セット初期化
    '	引数 ：	無し
    '	戻値 ：	無し
    '----------------------------------------------------------------------
    Public Sub EndUpdate()

        AddHandler clbList.ItemCheck, AddressOf clbList_ItemCheck

    End Sub

    Public Sub SetData(ByVal strItem As String, ByVal blnEnable As Boolean, ByVal objCheckBox As CCheckBox)

        Dim intIndex As Integer

        ' Each SetData adds one entry to both tables, so the count equals the position of the row
        ' about to be added: the third call gets index 2.
        intIndex = myItemState.Count

        ' Hashtable.Add throws on a repeated key, so each strItem can be added only once after
        ' BeginUpdate.
        Me.myItemIndex.Add(intIndex, strItem)

        '値の設定状態を反映部門設定状態がグレーの場合はグレーで出力
        Select Case (objCheckBox.CheckState)

            ' A grey check box keeps its grey state whatever blnEnable says; otherwise blnEnable
            ' alone chooses Checked or Unchecked.
            Case CheckState.Indeterminate
                Me.myItemState.Add(strItem, objCheckBox.CheckState)

            Case Else
                If blnEnable Then
                    Me.myItemState.Add(strItem, CheckState.Checked)

                Else
                    Me.myItemState.Add(strItem, CheckState.Unchecked)
                End If

        End Select

        ' The row shows the localized text for the key and starts in the state just stored.
        Me.clbList.Items.Add(CResource.GetResource(strItem, "", ""), CType(Me.myItemState.Item(strItem), CheckState))

    End Sub

    Public Sub GetData(ByVal strItem As String, ByRef blnEnable As Boolean, ByRef objCheckBox As CCheckBox)

        ' A key never passed to SetData gives Nothing from the Hashtable, which converts to
        ' Unchecked.
        objCheckBox.CheckState = CType(Me.myItemState.Item(strItem), System.Windows.Forms.CheckState)
        Select Case (objCheckBox.CheckState)
            ' Only Checked maps to True; a grey state reads back as disabled.
            Case CheckState.Checked
                blnEnable = True
            Case CheckState.Indeterminate
                blnEnable = False
            Case CheckState.Unchecked
                blnEnable = False
        End Select

    End Sub

#End Region

#Region "イベント定義"

    '機能変更時設定状態変更
    Private Sub clbList_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs)
        ' The key is looked up from the list's selected row, and e.NewValue is the state the row
        ' is about to take, stored before the control applies it.
        With clbList

            '変更があった場合は状態を変更する
            Me.myItemState.Item(CStr(Me.myItemIndex.Item(.SelectedIndex))) = e.NewValue
        End With

    End Sub

#End Region

End Class
End Namespace
