' Static helpers for the scan prefix and suffix settings screen. They validate the scan settings,
' report edit and error state for the separate prefix and suffix collections, and build the list
' view's columns. CreateListColumns produces a column set that ResetListColumns then installs on a
' ListView.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI

Namespace Utility
	Public Class CPrefixSuffix
		''' <summary>
		''' Subitem indexes for the four columns, added in this order by CreateListColumns, so one
		''' row shows a prefix and a suffix side by side.
		''' </summary>
		Public Const SUBITEM_EDIT_MODE As Integer = 0
		Public Const SUBITEM_NUMBER As Integer = 1
		Public Const SUBITEM_PREFIX As Integer = 2
		Public Const SUBITEM_SUFFIX As Integer = 3

		''' <summary>
		''' Validates the whole CScan object rather than a single prefix or suffix entry. On
		''' failure, the resource key comes from the validator's last status and format pattern;
		''' otherwise strErrorResource stays empty.
		''' </summary>
		Public Shared Function Validator(ByVal objScan As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan, ByRef strErrorResource As String) As Boolean
			strErrorResource = ""
			If Not (DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater.Execute(objScan)) Then
				strErrorResource = CValidateError.ToResource(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater.ErrorStatus, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater.ErrorFormatPatternValue)
				Return False
			End If

			Return True
		End Function

		''' <summary>
		''' Prefix and suffix state live in separate collections, so the edited or error state of
		''' one says nothing about the other.
		''' </summary>
		Public Shared Function IsPrefixEdited(ByVal objPrefixSettingCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection) As Boolean
			Return objPrefixSettingCollection.IsEdited()
		End Function

		Public Shared Function IsPrefixError(ByVal objPrefixSettingCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection) As Boolean
			Return objPrefixSettingCollection.IsError()
		End Function

		Public Shared Function IsSuffixEdited(ByVal objSuffixSettingCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection) As Boolean
			Return objSuffixSettingCollection.IsEdited()
		End Function

		Public Shared Function IsSuffixError(ByVal objSuffixSettingCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection) As Boolean
			Return objSuffixSettingCollection.IsError()
		End Function

		Public Shared Function CreateListColumns() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumnCollection
			Dim objListColumnCollection As New CListColumnCollection
			With objListColumnCollection
				.Add(New CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True))
				.Add(New CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True))
				.Add(New CListColumn(SUBITEM_PREFIX, CResource.GetResource("ListColumn_Prefix", "", ""), 100, HorizontalAlignment.Left, True))
				.Add(New CListColumn(SUBITEM_SUFFIX, CResource.GetResource("ListColumn_Suffix", "", ""), 100, HorizontalAlignment.Left, True))
			End With

			Return objListColumnCollection
		End Function

		''' <summary>
		''' ListView.Clear drops items as well as columns, so the rows must be refilled after the
		''' columns are re-added.
		''' </summary>
		Public Shared Sub ResetListColumns(ByVal objListColumnCollection As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView.CListColumnCollection, ByVal lstView As ListView)
			Dim objListColumn As CListColumn
			With lstView
				.Clear()
				For Each objListColumn In objListColumnCollection
					objListColumn.AddColumn(.Columns)
				Next
			End With
		End Sub

	End Class
End Namespace
