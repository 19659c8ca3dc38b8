' Shows a device's network fax admin settings as a two-column list of setting name and display
' value, and rebuilds that list on form load, on Refrash and on ReviewSubItem. Each rebuild saves
' the selected row index, clears the list, adds seven rows in a fixed order and then reselects the
' saved row. Each stored setting code is turned into localized text through resource keys. The row
' values come from DeviceData, while the list helper created in myInit is given
' DeviceDataB02.DeviceAdminSetting.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Namespace GUI.MdiChild.AdminSetting
    Public Class MfpNetworkFaxInfo
        Inherits AbstractMfpView

#Region " Field"
        Private myMessageBox As Library.CMessageBox
        Private myControl As Common.CControl
        Private myTypeList() As CConst.TypeAdminSetting
        ''' <summary>
        ''' Row index saved by BeginUpdateListView before the list is cleared and restored by
        ''' EndUpdateListView; it is 0 when nothing or the first row is selected.
        ''' </summary>
        Private mySelectedIndex As Integer
#End Region

#Region " Method"

        ''' <param name="_DeviceManagementInfo">デバイスインフォメーション</param>
        ''' <param name="_ParameterInfo">パラメータインフォメーション</param>
        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice, ByVal _ParameterInfo As CParameterInfo)

            ' myInit reads the inherited m_ParameterInfo and m_DeviceInfo, so the base constructor
            ' has to run before it.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            InitializeComponent()
            'UI初期化
            myInit()
        End Sub

        ''' <summary>当フォームをインスタンス化した際、呼ばれる処理</summary>
        Private Sub myInit()

            myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
            ' The helper is bound to this form, the device's admin setting data and lstSetting, so
            ' the list view must exist already; InitializeComponent runs before myInit for that
            ' reason.
            myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, m_ParameterInfo, -1)

            '画面レイアウト設定
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)

            'パネルラベル初期化
            UserComponent.CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Nothing)

            'リストビュー初期化
            Me.myControl.InitListView(22, True)
        End Sub

        ''' <summary>フォームの全てのコントロールに値を割り当てる</summary>
        Private Sub InitForm()

            ' The list is rebuilt from scratch each time, so rows never pile up across refreshes.
            BeginUpdateListView()

            ' The order of these seven calls sets the row indices 0 to 6, and the saved selection
            ' index relies on that order staying fixed.
            CreateViewSubItem("ColumnName_NetworkFaxType", CConst.TypeAdminSetting.ctlNetworkFaxType, myTypeList)
            CreateViewSubItem("ColumnName_NetworkFaxSipAdapterIPAddress", CConst.TypeAdminSetting.ctlNetworkFaxSipAdapterIPAddress, myTypeList)
            CreateViewSubItem("ColumnName_NetworkFaxSipAdapterPortNo", CConst.TypeAdminSetting.ctlNetworkFaxSipAdapterPortNo, myTypeList)
            CreateViewSubItem("ColumnName_NetworkFaxCompressMono", CConst.TypeAdminSetting.ctlNetworkFaxCompressMono, myTypeList)
            CreateViewSubItem("ColumnName_NetworkFaxError", CConst.TypeAdminSetting.ctlNetworkFaxError, myTypeList)
            CreateViewSubItem("ColumnName_NetworkFaxIPAdressFaxCompatibleSetting", CConst.TypeAdminSetting.ctlNetworkFaxIPAdressFaxCompatibleSetting, myTypeList)
            CreateViewSubItem("ColumnName_NetworkFaxIPAdressFaxColorPermission", CConst.TypeAdminSetting.ctlNetworkFaxIPAdressFaxColorPermission, myTypeList)

            ' Reselects the row that was current before the rebuild, so a refresh keeps the user's
            ' place.
            EndUpdateListView()

        End Sub

        ''' <summary>表示するオブジェクトに値を設定する</summary>
        Private Sub ObjectToGUI()
            InitForm()
        End Sub

        ''' <summary>フォーム読み込み時の処理</summary>
        Private Sub MfpSecurityInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' The first fill of the list happens on Load, after construction has set up the list
            ' helper.
            ObjectToGUI()
        End Sub

        ''' <summary>リストの再表示</summary>
        Public Function ReviewSubItem() As EEditFlag

            ' Rebuilds the list from the current device data and then reports the edit flag
            ' EditFlag_InsAfDl to the caller.
            InitForm()
            Return EEditFlag.EditFlag_InsAfDl
        End Function

        ''' <summary>リスト更新を宣言する</summary>
        Private Sub BeginUpdateListView()

            Me.mySelectedIndex = 0
            ' Only an index above 0 is saved, because 0 is already the default. Example: with row
            ' 3 selected, mySelectedIndex becomes 3, and after the rebuild row 3 is selected
            ' again.
            If Me.lstSetting.SelectedItems.Count > 0 AndAlso Me.lstSetting.SelectedIndices(0) > 0 Then
                Me.mySelectedIndex = Me.lstSetting.SelectedIndices(0)
            End If

            ' Clearing also drops the selection, which is why the index is read first.
            Me.lstSetting.Items.Clear()

        End Sub

        ''' <summary>現在の位置を維持しつつ、リスト更新を完了する</summary>
        Private Sub EndUpdateListView()

            ' The saved index always points at an existing row, because InitForm adds seven rows
            ' after every clear and the index came from that same list.
            Me.lstSetting.Items(Me.mySelectedIndex).Selected = True

        End Sub

        ''' <summary>リストに表示する内容を作成する</summary>
        ''' <param name="strNameResource">ItemName</param>
        ''' <param name="enmType">設定項目タイプ</param>
        ''' <param name="intListIndex">順番</param>
        Private Sub CreateViewSubItem(ByVal strNameResource As String, ByVal enmType As CConst.TypeAdminSetting, ByRef intListIndex() As CConst.TypeAdminSetting)

            Dim i As Integer
            Dim strItemName As String
            Dim strItemValue As String

            ' Looks up the localized display name for the setting from its resource key.
            strItemName = Library.CResource.GetResource(strNameResource, "", "")
            strItemValue = GetDisplayValue(enmType)

            ' Items.Add returns the new row. Its first subitem becomes the value column, and Tag
            ' keeps the setting type on the row.
            With Me.lstSetting.Items.Add(strItemName)
                With .SubItems
                    .Add(strItemValue)
                End With
                .Tag = enmType
            End With
            If intListIndex Is Nothing Then
                i = 0
            Else
                i = UBound(intListIndex) + 1
            End If
        End Sub

        ''' <summary>リストに表示する内容を作成する</summary>
        ''' <param name="enmType">設定項目タイプ</param>
        ''' <returns>リストに表示する値</returns>
        Private Function GetDisplayValue(ByVal enmType As CConst.TypeAdminSetting) As String

            ' Used as the Case label for the True branch, so the report flag maps False to
            ' DonotReportOut and True to DoReportOut.
            Const ITEM_NONE_SETTING As Boolean = True
            ' Stays an empty string when a stored code matches none of the listed cases.
            Dim val As String = ""
            ' All values are read from DeviceData's permanent network fax info, not from the
            ' DeviceDataB02 data given to the list helper.
            Dim myNetworkFaxPermanentInf As DataObjectV511s.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf
            With myNetworkFaxPermanentInf
                Select Case enmType
                    Case CConst.TypeAdminSetting.ctlNetworkFaxType
                        ' Only SipFax, IPAddressFax and None are mapped to text; any other type
                        ' code leaves the value empty.
                        Select Case .NetworkFaxSetting.TypeInfo
                            Case "SipFax"
                                val = Library.CResource.GetResource("TypeInfo_SipFax", "", "")
                            Case "IPAddressFax"
                                val = Library.CResource.GetResource("TypeInfo_IPAddressFax", "", "")
                            Case "None"
                                val = Library.CResource.GetResource("TypeInfo_None", "", "")
                        End Select
                    ' The mono compression codes Mh, Mmr and Mr each map to their own resource
                    ' text.
                    Case CConst.TypeAdminSetting.ctlNetworkFaxCompressMono
                        Select Case .NetworkFaxSetting.CompressMono
                            Case "Mh"
                                val = Library.CResource.GetResource("CompressMono_Mh", "", "")
                            Case "Mmr"
                                val = Library.CResource.GetResource("CompressMono_Mmr", "", "")
                            Case "Mr"
                                val = Library.CResource.GetResource("CompressMono_Mr", "", "")
                        End Select

                    Case CConst.TypeAdminSetting.ctlNetworkFaxError
                        Select Case .Report.IsNetworkFaxError
                            Case False
                                val = Library.CResource.GetResource("DonotReportOut", "", "")
                            Case ITEM_NONE_SETTING
                                val = Library.CResource.GetResource("DoReportOut", "", "")
                        End Select
                    Case CConst.TypeAdminSetting.ctlNetworkFaxSipAdapterIPAddress
                        ' The SIP adapter address and port are shown as stored, with no resource
                        ' lookup.
                        val = .NetworkFaxSetting.SipFax.AdapterIPAddress

                    Case CConst.TypeAdminSetting.ctlNetworkFaxSipAdapterPortNo
                        val = .NetworkFaxSetting.SipFax.AdapterPortNo

                    Case CConst.TypeAdminSetting.ctlNetworkFaxIPAdressFaxCompatibleSetting
                        ' NecMode and CiajMode are the only compatibility codes that are
                        ' translated.
                        Select Case .NetworkFaxSetting.IPAddressFax.CompatibleSetting
                            Case "NecMode"
                                val = Library.CResource.GetResource("CompatibleSetting_NecMode", "", "")
                            Case "CiajMode"
                                val = Library.CResource.GetResource("CompatibleSetting_CiajMode", "", "")
                        End Select
                    Case CConst.TypeAdminSetting.ctlNetworkFaxIPAdressFaxColorPermission
                        ' Enable is shown with the Permission text and Disable with the
                        ' Disapproval text.
                        Select Case .NetworkFaxSetting.IPAddressFax.ColorPermission
                            Case "Enable"
                                val = Library.CResource.GetResource("Permission", "", "")
                            Case "Disable"
                                val = Library.CResource.GetResource("Disapproval", "", "")
                        End Select

                End Select
            End With
            Return val

        End Function

#End Region

#Region " Method of AbstMfpView"

        ''' <summary>リフレッシュ処理</summary>
        Public Sub Refrash()

            ' Refreshing follows the same path as the first load, so it reselects the current row
            ' and reloads every value.
            ObjectToGUI()
            Return

        End Sub

#End Region

    End Class
End Namespace
