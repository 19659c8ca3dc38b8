Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl

Namespace Utility
    ''' <summary>
    '''     システム情報（オプション装置）用ユーティリティクラス
    ''' </summary>
    Public Class CDeviceSystemInfo
        ''' <summary>
        '''     オプション装置リスト用カラム定義（項目名・値）
        ''' </summary>
        Public Shared Function CreateListColumns() As CListView.CListColumnCollection
            ' It uses the same keys as the basic information list, so the option device list gets
            ' identical headings and widths.
            Return CDeviceBasicInfo.CreateItemValueColumns("ListColumn_CommonItemName", "ListColumn_CommonItemValue")
        End Function

        ''' <summary>
        ''' This passes straight through to CDeviceBasicInfo.ResetListColumns, which also drops any
        ''' option device rows already shown.
        ''' </summary>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, _
                                           ByVal lstView As ListView)
            CDeviceBasicInfo.ResetListColumns(objListColumnCollection, lstView)
        End Sub
    End Class

End Namespace
