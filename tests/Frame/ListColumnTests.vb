Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace Frame
   ''' <summary>
   ''' The box list (box information panel) shows its columns through CBox, as CParameterInfo
   ''' builds them.
   ''' </summary>
   Public Class ListColumnTests

      <Fact>
      Public Sub BoxColumnsReachTheListViewInOrderAndHiddenOnesAreSkipped()
         Dim columns = CBox.CreateListColumns()
         Using lst As New ListView()
            CBox.ResetListColumns(columns, lst)
            Assert.Equal(5, lst.Columns.Count)
            Assert.Equal(HorizontalAlignment.Center, lst.Columns(CBox.SUBITEM_BOX_ID).TextAlign)

            columns(CBox.SUBITEM_BOX_ATTRIBUTE).ColumnVisible = False
            CBox.ResetListColumns(columns, lst)
            Assert.Equal(4, lst.Columns.Count)
            Assert.Equal(columns(CBox.SUBITEM_OWNER).HeaderTitle, lst.Columns(2).Text)
         End Using
      End Sub

   End Class
End Namespace
