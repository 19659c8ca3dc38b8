Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl

Namespace Utility
    ''' <summary>
    '''     カウンタ情報用ユーティリティクラス
    ''' </summary>
    Public Class CDeviceCounterInfo
        ''' <summary>
        '''     カウンタリスト用カラム定義（カウンタ種別・カウント）
        ''' </summary>
        Public Shared Function CreateListColumns() As CListView.CListColumnCollection
            ' This uses the shared layout of 180 and 260 wide columns. The headings come from the
            ' counter type and count keys.
            Return CDeviceBasicInfo.CreateItemValueColumns("ListColumn_CounterType", "ListColumn_CounterCount")
        End Function

        ''' <summary>
        ''' This delegates to CDeviceBasicInfo.ResetListColumns, so the view loses all its rows and
        ''' columns before the counter columns are added.
        ''' </summary>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, _
                                           ByVal lstView As ListView)
            CDeviceBasicInfo.ResetListColumns(objListColumnCollection, lstView)
        End Sub
    End Class

End Namespace
