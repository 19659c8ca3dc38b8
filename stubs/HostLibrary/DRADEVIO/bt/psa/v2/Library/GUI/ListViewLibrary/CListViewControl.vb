' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.GUI (list view helpers): ListViewLibrary.CListViewControl.
Namespace DRADEVIO.bt.psa.v2.Library.GUI.ListViewLibrary

   ''' <summary>
   ''' A list view helper; the plug-in only declares fields of this type.
   ''' </summary>
   Public Class CListViewControl
   End Class

End Namespace
