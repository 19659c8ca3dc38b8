' Builds a read-only list of the device's IPsec settings, one row per setting with a localized
' name and a formatted value. The form's Load event and ReviewSubItem both call InitForm, which
' works in three steps. BeginUpdateListView saves the selected row position and clears the list.
' CreateViewSubItem then adds rows in a fixed order, asking GetDisplayValue to turn each setting
' from m_DeviceInfo.DeviceData into text. Last, EndUpdateListView reselects the saved row.
' mySelectedIndex is the only state passed between the begin and end steps, so these two calls
' must bracket the row additions.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CResource
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CFormUtility
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' Screen for viewing IPsec settings; no path in this class writes a value back, and ReviewSubItem
''' reports the view as not editable.
''' </summary>
Public Class MfpIpSecInfo
    Inherits AbstractMfpView

#Region "Constructor"
    ''' <summary>
    ''' Contructor
    ''' </summary>
    ''' <param name="_DeviceManagementInfo">デバイス管理情報</param>
    ''' <param name="_DeviceInfo">デバイス情報</param>
    ''' <param name="_ParameterInfo">規定値情報</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice, ByVal _ParameterInfo As CParameterInfo)
        ' The base constructor runs first, and InitializeComponent runs before myInit. myInit
        ' reads m_ParameterInfo and m_DeviceInfo, and it passes the designer controls lstSetting,
        ' lblName, lblTitle_Acs and ToolTip1 to helpers, so those controls must already exist when
        ' it runs.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub

#End Region

#Region "Variant"
    '---------------------------------------------------------------------------------------------------------
    'Message Box Control
    '---------------------------------------------------------------------------------------------------------
    Private myMessageBox As CMessageBox

    '---------------------------------------------------------------------------------------------------------
    'Admin List Control
    '---------------------------------------------------------------------------------------------------------
    Private myControl As CControl

    '---------------------------------------------------------------------------------------------------------
    'Group Device Item Setting
    '---------------------------------------------------------------------------------------------------------
    Private myTypeList() As TypeAdminSetting

#End Region

#Region " Init Data "

    ''' <summary>
    ''' Hàm khởi tạo dữ liệu
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        ''Khởi tạo đối tượng MessageBox
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        ''Khởi tạo đối tượng để thao tác với ListView
        myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)

        ''Khởi tạo ToolTip
        SetControlStyle(Me, ToolTip1)

        ''Khởi tạo thanh tiêu đề 
        CTitle.InitPanel(lblName, lblTitle_Acs, Nothing)

        ''Khởi tạo ListView
        'Xác định số dòng có thể hiển thị được trong ListView
        myControl.InitListView(22, True)
    End Sub

    ''' <summary>
    '''  Show data
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()
        ''Format sub items in list view.
        BeginUpdateListView()

        'Register Subitem (Column)
        CreateViewSubItem("ColumnName_IpsecEnable", TypeAdminSetting.ctlIpsecEnable, myTypeList)                        '有効
        ' Row order is fixed here and becomes the list index order. The selection is restored by
        ' position, not by Tag, so inserting or reordering rows changes which setting is
        ' reselected after a refresh.
        CreateViewSubItem("ColumnName_IpsecEffectiveTime", TypeAdminSetting.ctlIpsecEffectiveTime, myTypeList)          'IPsecの有効時間
        CreateViewSubItem("ColumnName_IpsecDiffieHellmanGroup", TypeAdminSetting.ctlIpsecDiffieHellmanGroup, myTypeList) 'Diffie-Hellmanグループ
        CreateViewSubItem("ColumnName_IpsecScrapTime", TypeAdminSetting.ctlIpsecScrapTime, myTypeList)                  '廃棄時間
        'IKE設定
        CreateViewSubItem("ColumnName_IpsecIke_1", TypeAdminSetting.ctlIpsecIke1, myTypeList)
        ' The four IKE rows become IkeInfoList indices 0 to 3 in GetDisplayValue. For example,
        ' ctlIpsecIke3 reads IkeInfoList(2).
        CreateViewSubItem("ColumnName_IpsecIke_2", TypeAdminSetting.ctlIpsecIke2, myTypeList)
        CreateViewSubItem("ColumnName_IpsecIke_3", TypeAdminSetting.ctlIpsecIke3, myTypeList)
        CreateViewSubItem("ColumnName_IpsecIke_4", TypeAdminSetting.ctlIpsecIke4, myTypeList)
        'SA設定
        CreateViewSubItem("ColumnName_IpSecSa_1", TypeAdminSetting.ctlIpsecSa1, myTypeList)
        ' The eight SA rows become IpsecSaInfoList indices 0 to 7. For example, ctlIpsecSa8 reads
        ' IpsecSaInfoList(7).
        CreateViewSubItem("ColumnName_IpSecSa_2", TypeAdminSetting.ctlIpsecSa2, myTypeList)
        CreateViewSubItem("ColumnName_IpSecSa_3", TypeAdminSetting.ctlIpsecSa3, myTypeList)
        CreateViewSubItem("ColumnName_IpSecSa_4", TypeAdminSetting.ctlIpsecSa4, myTypeList)
        CreateViewSubItem("ColumnName_IpSecSa_5", TypeAdminSetting.ctlIpsecSa5, myTypeList)
        CreateViewSubItem("ColumnName_IpSecSa_6", TypeAdminSetting.ctlIpsecSa6, myTypeList)
        CreateViewSubItem("ColumnName_IpSecSa_7", TypeAdminSetting.ctlIpsecSa7, myTypeList)
        CreateViewSubItem("ColumnName_IpSecSa_8", TypeAdminSetting.ctlIpsecSa8, myTypeList)
        'PFS設定
        CreateViewSubItem("ColumnName_IpSecPfs_1", TypeAdminSetting.ctlIpsecPfs1, myTypeList)
        ' The ten PFS rows become PfsInfoList indices 0 to 9. For example, ctlIpsecPfs10 reads
        ' PfsInfoList(9).
        CreateViewSubItem("ColumnName_IpSecPfs_2", TypeAdminSetting.ctlIpsecPfs2, myTypeList)
        CreateViewSubItem("ColumnName_IpSecPfs_3", TypeAdminSetting.ctlIpsecPfs3, myTypeList)
        CreateViewSubItem("ColumnName_IpSecPfs_4", TypeAdminSetting.ctlIpsecPfs4, myTypeList)
        CreateViewSubItem("ColumnName_IpSecPfs_5", TypeAdminSetting.ctlIpsecPfs5, myTypeList)
        CreateViewSubItem("ColumnName_IpSecPfs_6", TypeAdminSetting.ctlIpsecPfs6, myTypeList)
        CreateViewSubItem("ColumnName_IpSecPfs_7", TypeAdminSetting.ctlIpsecPfs7, myTypeList)
        CreateViewSubItem("ColumnName_IpSecPfs_8", TypeAdminSetting.ctlIpsecPfs8, myTypeList)
        CreateViewSubItem("ColumnName_IpSecPfs_9", TypeAdminSetting.ctlIpsecPfs9, myTypeList)
        CreateViewSubItem("ColumnName_IpSecPfs_10", TypeAdminSetting.ctlIpsecPfs10, myTypeList)

        ' Every refresh adds all 26 rows (4 general, 4 IKE, 8 SA, 10 PFS). Any index saved from
        ' the previous fill is therefore a valid row, and on first load the saved index is 0.
        EndUpdateListView()

    End Sub

    ''' <summary>
    '''  Show data
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()

        ''Show IPsec settings from Device 
        InitForm()
    End Sub

    ''' <summary>
    ''' Load Form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpSecurityInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On Load, ObjectToGUI does nothing but call InitForm. The first display and a later
        ' ReviewSubItem refresh therefore build the list the same way.
        ObjectToGUI()
    End Sub
#End Region

#Region " ReviewSubItem "

    ''' <summary>
    ''' Cập nhật lại dữ liệu hiển thị
    ''' </summary>
    ''' <remarks></remarks>
    Public Function ReviewSubItem() As DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        'Update Subitem from Object
        InitForm()

        'Return flags
        Return EEditFlag.CanNotEdit
    End Function

#End Region

#Region " ListView Processing "

    ''' <summary>
    ''' Holds the position of the selected row, set by BeginUpdateListView before the list is
    ''' cleared and read by EndUpdateListView after it is refilled. It is 0 when nothing was
    ''' selected.
    ''' </summary>
    Private mySelectedIndex As Integer

    ''' <summary>
    ''' Start Format sub items in list view.
    ''' </summary>
    ''' <remarks>Function is foerver called second</remarks>
    Private Sub BeginUpdateListView()

        ' Resetting to 0 before each refresh means that with no selection, the first row ends up
        ' selected.
        mySelectedIndex = 0
        ' SelectedIndices(0) is read only when at least one item is selected, because the index
        ' collection is empty otherwise.
        If lstSetting.SelectedItems.Count > 0 Then
            ' If the first selected index is 0, the value is left at its reset 0, which gives the
            ' same result. For example, with row 5 selected the value becomes 5, and row 5 is
            ' reselected after the refill.
            If lstSetting.SelectedIndices(0) > 0 Then
                ' With multiple selection, only the first selected index is kept, so after a
                ' refresh just that one row is selected again.
                mySelectedIndex = lstSetting.SelectedIndices(0)
            End If
        End If

        'Remove all
        lstSetting.Items.Clear()

    End Sub

    ''' <summary>
    ''' End Format sub items in list view.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EndUpdateListView()

        ' This needs the refilled list to hold more than mySelectedIndex rows, because
        ' Items(index) on a shorter collection raises ArgumentOutOfRangeException. InitForm meets
        ' this by always adding the same 26 rows.
        lstSetting.Items(mySelectedIndex).Selected = True

    End Sub

    ''' <summary>
    ''' ListViewに項目を追加します
    ''' </summary>
    ''' <param name="strNameResource"></param>
    ''' <param name="enmType"></param>
    ''' <param name="intListIndex"></param>
    ''' <remarks>Refer ListView is forever called</remarks>
    Private Sub CreateViewSubItem(ByVal strNameResource As String, _
                                                ByVal enmType As TypeAdminSetting, _
                                               ByRef intListIndex() As TypeAdminSetting)
        Dim intLen As Integer
        'Resource Name in form of GroupXX
        Dim strName As String = GetResource(strNameResource, "", "")

        'Value (Resource Value of the GroupXX)
        Dim strValue As String = GetDisplayValue(enmType)

        ' Each row has two columns: the first is the localized name from the resource key, and the
        ' second is the value text from GetDisplayValue.
        With lstSetting.Items.Add(strName)
            With .SubItems
                ' The value text sits in the second column. An unrecognized device value still
                ' gets a row here, shown as an empty string or just separators.
                .Add(strValue)
            End With
            ' The Tag holds the setting's enum value, so a row can be identified by its setting
            ' rather than by its displayed text or position.
            .Tag = enmType
        End With
        ' Count
        If intListIndex Is Nothing Then
            intLen = 0
        Else
            intLen = UBound(intListIndex) + 1
        End If
    End Sub
    ''' <summary>
    ''' Works in two passes over enmType. The first Select Case turns a numbered IKE, SA or PFS
    ''' member into a zero-based list index. The second formats the matching part of the Ipsec data
    ''' into display text. A member not handled by the second pass returns an empty string.
    ''' </summary>
    Private Function GetDisplayValue(ByVal enmType As TypeAdminSetting) As String
        Dim strResult As String = ""
        ' Every value shown comes from this one Ipsec object under
        ' DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral. The object is read fresh on
        ' each call, so each refresh shows its current contents.
        Dim myIpsec As DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsec = m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec
        ' The three index locals default to 0, and each call sets at most one of them. The other
        ' two stay 0 and are not read for that setting.
        Dim pfsNumber As Integer
        Dim indexIke As Integer
        Dim indexSA As Integer
        ' Only the numbered members match in this pass. Enable, EffectiveTime, DiffieHellmanGroup
        ' and ScrapTime fall through without setting any index.
        Select Case enmType
            Case TypeAdminSetting.ctlIpsecIke1
                indexIke = 0
            Case TypeAdminSetting.ctlIpsecIke2
                indexIke = 1
            Case TypeAdminSetting.ctlIpsecIke3
                indexIke = 2
            Case TypeAdminSetting.ctlIpsecIke4
                indexIke = 3
            Case TypeAdminSetting.ctlIpsecSa1
                indexSA = 0
            Case TypeAdminSetting.ctlIpsecSa2
                indexSA = 1
            Case TypeAdminSetting.ctlIpsecSa3
                indexSA = 2
            Case TypeAdminSetting.ctlIpsecSa4
                indexSA = 3
            Case TypeAdminSetting.ctlIpsecSa5
                indexSA = 4
            Case TypeAdminSetting.ctlIpsecSa6
                indexSA = 5
            Case TypeAdminSetting.ctlIpsecSa7
                indexSA = 6
            Case TypeAdminSetting.ctlIpsecSa8
                indexSA = 7
            Case TypeAdminSetting.ctlIpsecPfs1
                pfsNumber = 0
            Case TypeAdminSetting.ctlIpsecPfs2
                pfsNumber = 1
            Case TypeAdminSetting.ctlIpsecPfs3
                pfsNumber = 2
            Case TypeAdminSetting.ctlIpsecPfs4
                pfsNumber = 3
            Case TypeAdminSetting.ctlIpsecPfs5
                pfsNumber = 4
            Case TypeAdminSetting.ctlIpsecPfs6
                pfsNumber = 5
            Case TypeAdminSetting.ctlIpsecPfs7
                pfsNumber = 6
            Case TypeAdminSetting.ctlIpsecPfs8
                pfsNumber = 7
            Case TypeAdminSetting.ctlIpsecPfs9
                pfsNumber = 8
            Case TypeAdminSetting.ctlIpsecPfs10
                pfsNumber = 9
        End Select
        ' Each branch builds its text from format resources such as "EncryptionAlgorithm", filling
        ' their placeholder with the localized name of the stored value. Parts are joined with ",
        ' ".
        Select Case enmType
            Case TypeAdminSetting.ctlIpsecEnable                                        ' IPsec使用を有効
                ' Shows the on or off message from the parameter info, chosen by the IsEnable
                ' flag.
                If myIpsec.IsEnable = True Then
                    strResult = m_ParameterInfo.OnMessage
                Else
                    strResult = m_ParameterInfo.OffMessage
                End If
            Case TypeAdminSetting.ctlIpsecEffectiveTime                                 ' IPsec有効時間
                ' The effective time is assigned as stored, with no resource formatting.
                strResult = myIpsec.Ike.EffectiveTime
            Case TypeAdminSetting.ctlIpsecDiffieHellmanGroup
                Dim str As String = myIpsec.Ike.DiffieHellmanGroup
                ' Only the stored strings "Group1" and "Group2" map to localized text. Any other
                ' value leaves the result empty.
                If str = "Group1" Then
                    strResult = GetResource("Ipsec_DiffieHellmanGroup1", "", "")
                ElseIf str = "Group2" Then
                    strResult = GetResource("Ipsec_DiffieHellmanGroup2", "", "")
                End If
            Case TypeAdminSetting.ctlIpsecScrapTime                                     ' IPsec廃棄時間
                ' The scrap time comes from the IpsecSa section, not the Ike section, and is shown
                ' as stored.
                strResult = myIpsec.IpsecSa.ScrapTime
            Case TypeAdminSetting.ctlIpsecIke1, TypeAdminSetting.ctlIpsecIke2, TypeAdminSetting.ctlIpsecIke3, TypeAdminSetting.ctlIpsecIke4     ' Ike1　～　Ike4 
                ' The IKE text has two parts, encryption then authentication. For example,
                ' "3Des_Cbc" and "Sha1" give the EncryptionAlgorithm format filled with the
                ' 3DesCbc name, then ", ", then the AuthenticationAlgorithm format filled with the
                ' Sha1 name.
                Dim str As String = myIpsec.Ike.IkeInfoList(indexIke).EncryptionAlgorithm
                If str = "Off" Then
                    strResult = String.Format(GetResource("EncryptionAlgorithm", "", ""), GetResource("Ike_EncryptionAlgorithm_Off", "", ""))
                ElseIf str = "Des_Cbc" Then
                    strResult = String.Format(GetResource("EncryptionAlgorithm", "", ""), GetResource("Ike_EncryptionAlgorithm_DesCbc", "", ""))
                ElseIf str = "3Des_Cbc" Then
                    strResult = String.Format(GetResource("EncryptionAlgorithm", "", ""), GetResource("Ike_EncryptionAlgorithm_3DesCbc", "", ""))
                End If
                ' The separator is added whatever the first part held. If the encryption value
                ' matches none of "Off", "Des_Cbc" or "3Des_Cbc", the text starts with ", ".
                strResult = strResult + ", "
                Dim str1 As String = myIpsec.Ike.IkeInfoList(indexIke).AuthenticationAlgorithm
                If str1 = "Off" Then
                    strResult = strResult + String.Format(GetResource("AuthenticationAlgorithm", "", ""), GetResource("Ike_AuthenticationAlgorithm_Off", "", ""))
                ElseIf str1 = "Md5" Then
                    strResult = strResult + String.Format(GetResource("AuthenticationAlgorithm", "", ""), GetResource("Ike_AuthenticationAlgorithm_Md5", "", ""))
                ElseIf str1 = "Sha1" Then
                    strResult = strResult + String.Format(GetResource("AuthenticationAlgorithm", "", ""), GetResource("Ike_AuthenticationAlgorithm_Sha1", "", ""))
                End If
            Case TypeAdminSetting.ctlIpsecSa1, TypeAdminSetting.ctlIpsecSa2, TypeAdminSetting.ctlIpsecSa3, TypeAdminSetting.ctlIpsecSa4, TypeAdminSetting.ctlIpsecSa5, TypeAdminSetting.ctlIpsecSa6, TypeAdminSetting.ctlIpsecSa7, TypeAdminSetting.ctlIpsecSa8     ' Sa1　～　Sa8
                ' The SA text has four parts in this order: security protocol, ESP encryption, ESP
                ' authentication and AH authentication, with ", " after each of the first three.
                ' Each part is filled only when its stored string matches one of the listed values
                ' exactly.
                Dim str As String = myIpsec.IpsecSa.IpsecSaInfoList(indexSA).SecurityProtocol
                If str = "Off" Then
                    strResult = String.Format(GetResource("SecurityProtocol", "", ""), GetResource("IpsecSa_SecurityProtocol_Off", "", ""))
                ElseIf str = "Ah" Then
                    strResult = String.Format(GetResource("SecurityProtocol", "", ""), GetResource("IpsecSa_SecurityProtocol_Ah", "", ""))
                ElseIf str = "Esp" Then
                    strResult = String.Format(GetResource("SecurityProtocol", "", ""), GetResource("IpsecSa_SecurityProtocol_Esp", "", ""))
                ElseIf str = "Esp_Ah" Then
                    strResult = String.Format(GetResource("SecurityProtocol", "", ""), GetResource("IpsecSa_SecurityProtocol_EspAh", "", ""))
                End If
                strResult = strResult + ", "
                ' ESP encryption accepts six stored values: "Off", "Des_Cbc", "3Des_Cbc",
                ' "Aes_Cbc", "Aes_Ctr" and "Esp_Null". Any other value adds nothing between the
                ' separators.
                Dim str1 As String = myIpsec.IpsecSa.IpsecSaInfoList(indexSA).EspEncryptionAlgorithm
                If str1 = "Off" Then
                    strResult = strResult + String.Format(GetResource("EspEncryptionAlgorithm", "", ""), GetResource("IpsecSa_EspEncryptionAlgorithm_Off", "", ""))
                ElseIf str1 = "Des_Cbc" Then
                    strResult = strResult + String.Format(GetResource("EspEncryptionAlgorithm", "", ""), GetResource("IpsecSa_EspEncryptionAlgorithm_DesCbc", "", ""))
                ElseIf str1 = "3Des_Cbc" Then
                    strResult = strResult + String.Format(GetResource("EspEncryptionAlgorithm", "", ""), GetResource("IpsecSa_EspEncryptionAlgorithm_3DesCbc", "", ""))
                ElseIf str1 = "Aes_Cbc" Then
                    strResult = strResult + String.Format(GetResource("EspEncryptionAlgorithm", "", ""), GetResource("IpsecSa_EspEncryptionAlgorithm_AesCbc", "", ""))
                ElseIf str1 = "Aes_Ctr" Then
                    strResult = strResult + String.Format(GetResource("EspEncryptionAlgorithm", "", ""), GetResource("IpsecSa_EspEncryptionAlgorithm_AesCtr", "", ""))
                ElseIf str1 = "Esp_Null" Then
                    strResult = strResult + String.Format(GetResource("EspEncryptionAlgorithm", "", ""), GetResource("IpsecSa_EspEncryptionAlgorithm_EspNull", "", ""))
                End If
                strResult = strResult + ", "
                Dim str2 As String = myIpsec.IpsecSa.IpsecSaInfoList(indexSA).EspAuthAlgorithm
                If str2 = "Off" Then
                    strResult = strResult + String.Format(GetResource("EspAuthAlgorithm", "", ""), GetResource("IpsecSa_EspAuthAlgorithm_Off", "", ""))
                ElseIf str2 = "Md5" Then
                    strResult = strResult + String.Format(GetResource("EspAuthAlgorithm", "", ""), GetResource("IpsecSa_EspAuthAlgorithm_Md5", "", ""))
                ElseIf str2 = "Sha1" Then
                    strResult = strResult + String.Format(GetResource("EspAuthAlgorithm", "", ""), GetResource("IpsecSa_EspAuthAlgorithm_Sha1", "", ""))
                End If
                strResult = strResult + ", "
                ' AH authentication is read as its own field, separate from ESP authentication,
                ' though the two accept the same three values.
                Dim str3 As String = myIpsec.IpsecSa.IpsecSaInfoList(indexSA).AhAuthAlgorithm
                If str3 = "Off" Then
                    strResult = strResult + String.Format(GetResource("AhAuthAlgorithm", "", ""), GetResource("IpsecSa_AhAuthAlgorithm_Off", "", ""))
                ElseIf str3 = "Md5" Then
                    strResult = strResult + String.Format(GetResource("AhAuthAlgorithm", "", ""), GetResource("IpsecSa_AhAuthAlgorithm_Md5", "", ""))
                ElseIf str3 = "Sha1" Then
                    strResult = strResult + String.Format(GetResource("AhAuthAlgorithm", "", ""), GetResource("IpsecSa_AhAuthAlgorithm_Sha1", "", ""))
                End If
            Case TypeAdminSetting.ctlIpsecPfs1, TypeAdminSetting.ctlIpsecPfs2, TypeAdminSetting.ctlIpsecPfs3, TypeAdminSetting.ctlIpsecPfs4, TypeAdminSetting.ctlIpsecPfs5, TypeAdminSetting.ctlIpsecPfs6, TypeAdminSetting.ctlIpsecPfs7, TypeAdminSetting.ctlIpsecPfs8, TypeAdminSetting.ctlIpsecPfs9, TypeAdminSetting.ctlIpsecPfs10       ' Pfs1　～　Pfs10   
                ' The PFS text has four parts: PFS use, peer address, pre-shared key and capsule
                ' mode. PFS use takes the parameter info's use or do-not-use message from
                ' IsPerfectForwardSecrecy.
                If myIpsec.CorrespondencePartAddress.PfsInfoList(pfsNumber).IsPerfectForwardSecrecy = True Then
                    strResult = String.Format(GetResource("PerfectForwardSecrecy", "", ""), m_ParameterInfo.DoUseMessage)
                Else
                    strResult = String.Format(GetResource("PerfectForwardSecrecy", "", ""), m_ParameterInfo.DoNotUseMessage)
                End If
                strResult = strResult + ", "
                ' The address is inserted as stored, without checking it.
                strResult = strResult + String.Format(GetResource("Address", "", ""), myIpsec.CorrespondencePartAddress.PfsInfoList(pfsNumber).Address)
                strResult = strResult + ", "
                ' The pre-shared key is inserted as stored into the visible row text.
                strResult = strResult + String.Format(GetResource("PreSharedKey", "", ""), myIpsec.CorrespondencePartAddress.PfsInfoList(pfsNumber).PreSharedKey)
                strResult = strResult + ", "
                Dim strPfs As String = myIpsec.CorrespondencePartAddress.PfsInfoList(pfsNumber).CapsuleMode
                ' Capsule mode matches exactly "Off", "Tunnel" and "TransPort", with that
                ' capitalization. Any other value leaves the text ending in ", ".
                If strPfs = "Off" Then
                    strResult = strResult + String.Format(GetResource("CapsuleMode", "", ""), GetResource("Pfs_CapsuleMode_Off", "", ""))
                ElseIf strPfs = "Tunnel" Then
                    strResult = strResult + String.Format(GetResource("CapsuleMode", "", ""), GetResource("Pfs_CapsuleMode_Tunnel", "", ""))
                ElseIf strPfs = "TransPort" Then
                    strResult = strResult + String.Format(GetResource("CapsuleMode", "", ""), GetResource("Pfs_CapsuleMode_TransPort", "", ""))
                End If
        End Select
        ' A member with no case in the second pass, or a general setting with an unrecognized
        ' value, returns the empty string set at the start.
        Return strResult
    End Function
#End Region

End Class
End Namespace
