' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.Combo (combo box helpers): CComboBoxListItemCollection.
Namespace DRADEVIO.bt.psa.v2.Library.Combo

   ''' <summary>
   ''' The choices of a combo box, usable as its DataSource.
   ''' </summary>
   Public Class CComboBoxListItemCollection
      Inherits List(Of CComboBoxListItem)

   End Class

End Namespace
