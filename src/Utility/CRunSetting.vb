' Builds the column definition for the run-time setting list and applies a column definition to a
' ListView. CreateListColumns makes the definition. ResetListColumns then clears the view and
' rebuilds its headers from it, so callers use them in that order.
Option Strict On
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace Utility
    ''' <summary>
    '''     作業時間設定用ユーティリティクラス
    ''' </summary>
    Public Class CRunSetting
        ''' <summary>
        '''     作業時間設定リスト用カラム定義のインスタンス生成と初期化処理
        ''' </summary>
        ''' <returns>生成・初期化されたインスタンス</returns>
        Public Shared Function CreateListColumns() As CListView.CListColumnCollection
            ' A new collection is built on every call, so changes one caller makes to its copy do
            ' not reach another caller's list.
            Dim objListColumns As CListView.CListColumnCollection = New CListView.CListColumnCollection
            With objListColumns
                ' Each column's item number matches its position (0, 1, 2), and each header text
                ' is looked up by a resource key, so changing a key changes the heading the view
                ' shows.
                .Add(New CListView.CListColumn( _
                     0, _
                     CResource.GetResource("ListColumn_RunStatus", "", ""), _
                     120, _
                     HorizontalAlignment.Left, _
                     True _
                ))

                .Add(New CListView.CListColumn( _
                     1, _
                     CResource.GetResource("ListColumn_RunDay", "", ""), _
                     100, _
                     HorizontalAlignment.Center, _
                     True _
                ))

                .Add(New CListView.CListColumn( _
                     2, _
                     CResource.GetResource("ListColumn_RunWeekDay", "", ""), _
                     100, _
                     HorizontalAlignment.Center, _
                     True _
                ))
            End With

            Return objListColumns
        End Function

        ''' <summary>
        '''     作業時間設定リスト用ListView のカラム定義情報インスタンスへの参照を更新する
        ''' </summary>
        ''' <param name="objListColumnCollection">更新する作業設定用カラム定義情報インスタンス</param>
        ''' <param name="lstView">更新される ListView インスタンス</param>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, _
                                           ByVal lstView As ListView)
            With lstView
                ' ListView.Clear removes every item and column; without it, calling this twice
                ' would append a second set of the same columns to the view.
                .Clear()
                Dim objListColumn As CListView.CListColumn
                For Each objListColumn In objListColumnCollection
                    objListColumn.AddColumn(.Columns)
                Next
            End With
        End Sub
    End Class

End Namespace
