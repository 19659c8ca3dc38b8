' Defines the box list's columns and loads them into a ListView. The SUBITEM constants 0 to 4
' serve as each column's identifier, and the columns are added in that same order.
' ResetListColumns clears the control and re-adds every column from a collection built by
' CreateListColumns.
Namespace Utility
Public Class CBox
  ''' <summary>
  ''' Numbered in the order CreateListColumns adds the columns, so changing one means keeping that
  ''' order in step.
  ''' </summary>
  Public Const SUBITEM_BOX_ID As Integer = 0
  Public Const SUBITEM_BOX_NAME As Integer = 1
  Public Const SUBITEM_BOX_ATTRIBUTE As Integer = 2
  Public Const SUBITEM_OWNER As Integer = 3
  Public Const SUBITEM_TRACK_ID As Integer = 4

  ''' <summary>
  ''' Returns a new collection on each call, with five columns whose captions come from resources.
  ''' The name column passes -2 as its width, where the others pass 60 or 80, and every column
  ''' passes True as the last argument.
  ''' </summary>
  Public Shared Function CreateListColumns() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumnCollection
    Dim objListColumnCollection As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumnCollection
    With objListColumnCollection
      .Add(New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumn(SUBITEM_BOX_ID, _
                                                                                              Library.CResource.GetResource("ListColumn_BoxID"), _
                                                                                              60, HorizontalAlignment.Center, True))
      .Add(New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumn(SUBITEM_BOX_NAME, _
                                                                                        Library.CResource.GetResource("ListColumn_BoxName"), _
                                                                                        -2, HorizontalAlignment.Left, True))
      .Add(New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumn(SUBITEM_BOX_ATTRIBUTE, _
                                                                                              Library.CResource.GetResource("ListColumn_BoxAttribute"), _
                                                                                              80, HorizontalAlignment.Left, True))
      .Add(New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumn(SUBITEM_OWNER, _
                                                                                              Library.CResource.GetResource("ListColumn_BoxOwner"), _
                                                                                              80, HorizontalAlignment.Left, True))

      .Add(New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumn(SUBITEM_TRACK_ID, _
                                                                                              Library.CResource.GetResource("ListColumn_TrackNo"), _
                                                                                              80, HorizontalAlignment.Left, True))
    End With
    Return objListColumnCollection
  End Function

  ''' <summary>
  ''' コントロールにカラムを追加する
  ''' </summary>
  Public Shared Sub ResetListColumns(ByVal objListColumnCollection As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumnCollection, ByVal lstView As ListView)
    With lstView
      ' ListView.Clear removes the existing columns as well as the items, so columns from an
      ' earlier layout do not pile up.
      .Clear()
      For Each objListColumn As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumn In objListColumnCollection
        ' Each column adds itself to the control's Columns, in the collection's enumeration order.
        objListColumn.AddColumn(.Columns)
      Next
    End With
  End Sub
End Class
End Namespace
