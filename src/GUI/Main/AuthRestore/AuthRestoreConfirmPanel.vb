' Confirmation page shown before the restore runs. On Load it fills a two-column list view (item,
' value) from the shared AuthRestoreSetting. The rows are the backup's authentication mode, its
' user and track counts, and the choices recorded on the start page. The setting must therefore be
' assigned before the panel loads. Through IWizardPanel it enables Back, Cancel and Next, with
' Next captioned as process start. DoUserSetting and DoTrackSetting map the simple authentication
' mode to whether user setup and card reading take place.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Main.AuthRestore

'確認パネル
Partial Public Class AuthRestoreConfirmPanel
    Implements IWizardPanel

    ''' <summary>
    ''' Assigned by the wizard with no side effects, unlike the complete panel. It is only read when
    ''' the list is built on Load.
    ''' </summary>
    Private m_AuthRestoreSetting As AuthRestoreSetting

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' 初期化処理はここから
        initControl()

    End Sub

    Private Sub AuthRestoreConfirmPanel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The list is built on Load rather than in the property setter. A later reassignment of
        ' AuthRestoreSetting does not refresh it unless Load fires again.
        setListView()

    End Sub

    Public Property AuthRestoreSetting() As AuthRestoreSetting Implements IWizardPanel.AuthRestoreSetting
        Get
            Return m_AuthRestoreSetting
        End Get
        Set(ByVal value As AuthRestoreSetting)
            m_AuthRestoreSetting = value
        End Set
    End Property

    Public ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    Public ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            Return CResource.GetResource("btnProcessStart_AcsD", "", "")
        End Get
    End Property

    Public ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

    Private Sub initControl()
        'コントロールの設定
        ' リソースへのアクセスを共通化
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub

    Public Event OnNextEvent As IWizardPanel.OnNextEventEventHandler Implements IWizardPanel.OnNextEvent

    ''' <summary>
    ''' Lists what the restore writes: the backup's authentication mode, its users and departments,
    ''' and the choices made on the start page.
    ''' </summary>
    Private Sub setListView()
        ' Columns are cleared along with items, so a second call does not append duplicate
        ' columns.
        lstRestoreData.Items.Clear()
        lstRestoreData.Columns.Clear()
        ' Column widths are in pixels: 240 for the item name and 300 for the value.
        lstRestoreData.Columns.Add(CResource.GetResource("ColumnName_Item", "", ""), 240)
        lstRestoreData.Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), 300)
        With m_AuthRestoreSetting
            ' Everything listed comes from the device data held in the setting, that is, the
            ' backup being restored.
            Dim objAuthentication As DataObjectV511s.Device.CAuthentication = .Device.DeviceData.Authentication
            addListItem("ColumnName_UserAuthenticationSetting", CWizardResource.GetAuthModeDisplayExpression(objAuthentication.AuthSetting))
            ' User and track counts appear only when the mode is not BODY, which IsAuthSettingNone
            ' treats as having no authentication.
            If Not IsAuthSettingNone(objAuthentication.AuthSetting) Then
                addListItem("GUI.Main.AuthRestore.UserCount", CStr(objAuthentication.UserCollection.GetEntryCount()))
                addListItem("GUI.Main.AuthRestore.TrackCount", CStr(objAuthentication.TrackCollection.GetEntryCount()))
            End If
            ' Each start-page Boolean chooses between two radio-button caption resources. For
            ' example, CanRestoreAuthCounter = False shows the rdoZero caption.
            addListItem("GUI.Main.AuthRestore.AuthRestoreStartPanel.grpCounter", CResource.GetResource(If(.CanRestoreAuthCounter, "GUI.Main.AuthRestore.AuthRestoreStartPanel.grpCounter.rdoBackup", "GUI.Main.AuthRestore.AuthRestoreStartPanel.grpCounter.rdoZero"), "", ""))
            addListItem("GUI.Main.AuthRestore.AuthRestoreStartPanel.grpReferGroup", CResource.GetResource(If(.CanRestoreReferLicence, "GUI.Main.AuthRestore.AuthRestoreStartPanel.grpReferGroup.rdoDoRestore", "GUI.Main.AuthRestore.AuthRestoreStartPanel.grpReferGroup.rdoNotRestore"), "", ""))
            addListItem("GUI.Main.AuthRestore.AuthRestoreStartPanel.grpAuthDevice", CResource.GetResource(If(.CanRestoreAuthDevice, "GUI.Main.AuthRestore.AuthRestoreStartPanel.grpAuthDevice.rdoDoRestoreAuthDevice", "GUI.Main.AuthRestore.AuthRestoreStartPanel.grpAuthDevice.rdoNotRestoreAuthDevice"), "", ""))
            ' Adds a second row under the same grpAuthDevice label, holding the auth method and
            ' card type. An unrecognised card type yields the method followed by a trailing space.
            If .CanRestoreAuthDevice Then
                With .Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                    addListItem("GUI.Main.AuthRestore.AuthRestoreStartPanel.grpAuthDevice", CWizardResource.GetAuthMethod(.DeviceAuthMethod) & " " & GetResourceCardTypeName(.CardAuthSetting.CardType))
                End With
            End If
        End With
    End Sub

    ''' <summary>
    ''' The first argument is a resource key resolved here, while strValue is written as
    ''' already-resolved text.
    ''' </summary>
    Private Sub addListItem(ByVal strItemResource As String, ByVal strValue As String)
        Dim item As New ListViewItem(CResource.GetResource(strItemResource, "", ""))
        item.SubItems.Add(strValue)
        lstRestoreData.Items.Add(item)
    End Sub


    '「認証情報に対しユーザー設定を行う」か？（flase の場合は、処理をスキップする）
    Public Function DoUserSetting(ByVal objAuthSetting As CAuthSetting) As Boolean

        ' Only Advanced and AD1 return True. BODY, COOPERATION, LDAP, KCN and any unlisted mode
        ' return False.
        Select Case objAuthSetting.SimpleAuthenticateMode

            '本体認証　：ユーザー設定処理をスキップする
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.BODY
                Return False

                '本体認証連携　：ユーザー設定処理をスキップする　2011/03/03 追加
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.COOPERATION
                Return False

                'LDAP認証　：ユーザー設定処理をスキップする 2011/03/03 追加
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.LDAP
                Return False

                'Advanced　：ユーザー設定処理を行う
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.Advanced
                Return True

                'AD1　：ユーザー設定処理を行う
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.AD1
                Return True

                'KCN　：ユーザー設定処理をスキップする
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.KCN
                Return False

            Case Else
                Return False
        End Select
    End Function

    '「カードを読み取る」か？（flase の場合は、処理をスキップする）
    Public Function DoTrackSetting(ByVal objAuthSetting As CAuthSetting) As Boolean

        ' COOPERATION, LDAP and AD1 return True. BODY, Advanced, KCN and any unlisted mode return
        ' False. AD1 is the only mode that is True in both this function and DoUserSetting.
        Select Case objAuthSetting.SimpleAuthenticateMode

            '本体認証　：カードを読み取った処理をスキップする 2011/04/18
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.BODY
                Return False

                '本体認証連携　：カードを読み取った処理を行う
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.COOPERATION
                Return True

                'LDAP認証　：カードを読み取った処理を行う
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.LDAP
                Return True

                'Advanced　：カードを読み取った処理をスキップする 2011/04/18
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.Advanced
                Return False

                'AD1　：カードを読み取った処理を行う
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.AD1
                Return True

                'KCN　：カードを読み取った処理をスキップする 2011/04/18
            Case DataObjectV511s.Device.UserAuth.CAuthSetting.EAuthModeSimple.KCN
                Return False

            Case Else
                Return False
        End Select
    End Function

    '認証機能なしか？
    Private Function IsAuthSettingNone(ByVal objAuthSetting As CAuthSetting) As Boolean
        ' Only BODY counts as no authentication; the match is made on the enum member names.
        If (objAuthSetting.SimpleAuthenticateMode.ToString.Equals(CAuthSetting.EAuthModeSimple.BODY.ToString)) Then
            Return True
        End If

        Return False
    End Function

    Private Function GetResourceCardTypeName(ByVal sCardType As String) As String
        Dim sTypeResult As String = String.Empty
        ' Matching is case-sensitive and exact. Any other value, including an empty string,
        ' returns String.Empty.
        Select Case sCardType
            Case "Felica"
                sTypeResult = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "")
            Case "Mifare"
                sTypeResult = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "")
            Case "Hid"
                sTypeResult = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "")
        End Select
        Return sTypeResult
    End Function

End Class

End Namespace
