Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl

Namespace Utility
    ''' <summary>
    '''     指静脈認証装置の設定情報用ユーティリティクラス
    ''' </summary>
    Public Class CFingerVein
        ''' <summary>
        '''     指静脈認証装置の設定リスト用カラム定義（項目名・値）
        ''' </summary>
        Public Shared Function CreateListColumns() As CListView.CListColumnCollection
            ' This builds the common item-name and value pair. The class has no ResetListColumns,
            ' but the basic one accepts this collection.
            Return CDeviceBasicInfo.CreateItemValueColumns("ListColumn_CommonItemName", "ListColumn_CommonItemValue")
        End Function
    End Class

End Namespace
