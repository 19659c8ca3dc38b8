Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl

Namespace Utility
    ''' <summary>
    '''     装置情報（基本情報・最終アクセス日時・ステータス）用ユーティリティクラス
    ''' </summary>
    Public Class CDeviceBasicInfo
        ''' <summary>
        '''     基本情報リスト用カラム定義（項目名・値）
        ''' </summary>
        Public Shared Function CreateBasicListColumns() As CListView.CListColumnCollection
            ' The same two resource keys are passed in CDeviceSystemInfo and CFingerVein. Changing
            ' a key here does not change those lists.
            Return CreateItemValueColumns("ListColumn_CommonItemName", "ListColumn_CommonItemValue")
        End Function

        ''' <summary>
        '''     最終アクセス日時リスト用カラム定義（項目名・最終アクセス日時）
        ''' </summary>
        Public Shared Function CreateLastAccessListColumns() As CListView.CListColumnCollection
            ' The first heading key is the same as in the basic list. Only the second column's
            ' heading key differs.
            Return CreateItemValueColumns("ListColumn_CommonItemName", "ListColumn_LastAccessDate")
        End Function

        ''' <summary>
        '''     ステータスリスト用カラム定義（項目・状態）
        ''' </summary>
        Public Shared Function CreateDeviceStatusListColumns() As CListView.CListColumnCollection
            ' Both heading keys belong to the status list alone, while the other lists here reuse
            ' ListColumn_CommonItemName for their first column.
            Return CreateItemValueColumns("ListColumn_DeviceStatusItem", "ListColumn_DeviceStatusValue")
        End Function

        ''' <summary>
        '''     項目名（幅180）と値（幅260）の2列のカラム定義。列名はリソースキーで指定する。
        ''' </summary>
        Friend Shared Function CreateItemValueColumns(ByVal strItemKey As String, ByVal strValueKey As String) As CListView.CListColumnCollection
            ' Each call builds a new collection, so a caller can change its result without
            ' touching another list's definition.
            Dim objListColumns As CListView.CListColumnCollection = New CListView.CListColumnCollection
            With objListColumns
                ' Column 0 is 180 wide, and its heading text is looked up by the item key the
                ' caller passed in.
                .Add(New CListView.CListColumn(0, CResource.GetResource(strItemKey, "", ""), 180, HorizontalAlignment.Left, True))
                ' Column 1 is 260 wide, so the pair spans 180 + 260 = 440 in total.
                .Add(New CListView.CListColumn(1, CResource.GetResource(strValueKey, "", ""), 260, HorizontalAlignment.Left, True))
            End With
            Return objListColumns
        End Function

        ''' <summary>
        '''     ListView のカラムをカラム定義で作り直す（行も消える）
        ''' </summary>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, _
                                           ByVal lstView As ListView)
            ' ListView.Clear removes both the items and the columns. Without it, the new columns
            ' would be appended after the old ones and the old rows would stay.
            lstView.Clear()
            ' Columns are added in the order the collection holds them: index 0, then 1, for the
            ' pairs built by CreateItemValueColumns.
            For Each objListColumn As CListView.CListColumn In objListColumnCollection
                ' Each definition adds itself to the view's column collection.
                objListColumn.AddColumn(lstView.Columns)
            Next
        End Sub
    End Class

End Namespace
