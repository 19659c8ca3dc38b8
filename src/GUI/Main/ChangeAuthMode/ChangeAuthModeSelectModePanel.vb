' Wizard step that shows the device's current authentication mode and lets the user pick a system
' template to replace it. On Load, myInit reads the current mode from DeviceDataB02, records
' whether it is server-based in m_AuthType, and fills the list with system templates only, tagging
' each row with its index in AuthTemplateList. Every selection change re-validates the choice and
' updates m_NextEnable, which DoNext uses to either pass or show the stored error message. Reading
' WizardSetting copies the selected template's settings into DeviceData's AuthSetting.
' WizardSetting must be assigned before the panel loads, because myInit and UpdateList dereference
' it.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v2.Library.GUI.ListViewLibrary
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports CNVConvert = DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity
Imports V20UserAuth = DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth

Namespace GUI.Main.ChangeAuthMode
    Public Class ChangeAuthModeSelectModePanel
        Implements IWizardPanel

#Region " Windows Form"

        ''' <summary>
        ''' InitControl must run after InitializeComponent, because it styles controls and ToolTip1,
        ''' which only exist once the designer code has created them.
        ''' </summary>
        Public Sub New()
            MyBase.New()

            InitializeComponent()
            InitControl()
        End Sub

#End Region


#Region "Member"
        Private myMessageBoxTitle As String
        ''' <summary>
        ''' Resource key of the most recent validation failure, set by
        ''' lstAuthTemplate_SelectedIndexChanged and shown by DoNext when Next is refused.
        ''' </summary>
        Private myErrorMessageRes As String
#End Region

#Region "IWizardPanelProperty"
        '-----------------------------------------------------------------------
        'ウィザードボタンのキャプション変更
        '-----------------------------------------------------------------------
        Public ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
            Get
                Return ""
            End Get
        End Property
        Public ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
            Get
                Return ""
            End Get
        End Property

        '-----------------------------------------------------------------------
        'ウィザードボタンの活性／非活性
        '-----------------------------------------------------------------------
        Public ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
            Get
                ' The wizard buttons are always reported as enabled; invalid choices are blocked
                ' later in DoNext through m_NextEnable instead.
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

        '-----------------------------------------------------------------------
        'Next押下後にメソッドが呼ばれる
        '-----------------------------------------------------------------------
        Public Event OnNextEvent As IWizardPanel.OnNextEventEventHandler Implements IWizardPanel.OnNextEvent

        '-----------------------------------------------------------------------
        'プロパティ設定時にメソッドが呼ばれる
        '-----------------------------------------------------------------------
        Private m_WizardSetting As CWizardSetting
        ''' <summary>
        ''' The getter has a side effect: it calls updateData first, so each read writes the current
        ''' list selection into the device's authentication setting before the object is returned.
        ''' </summary>
        Public Property WizardSetting() As CWizardSetting Implements IWizardPanel.WizardSetting
            Get
                Call updateData()
                Return m_WizardSetting
            End Get
            Set(ByVal Value As CWizardSetting)
                ' Only stores the reference; the list is not rebuilt here but when the panel
                ' loads.
                m_WizardSetting = Value
            End Set
        End Property

        Public Property AuthRestoreSetting As AuthRestore.AuthRestoreSetting
        Public Property SuperRestoreSetting As SuperRestore.CSuperRestoreSetting

        '-----------------------------------------------------------------------
        'ボタン状態変化
        '=無効時のNext押下不可
        '-----------------------------------------------------------------------
        Private m_AuthType As Boolean
        ''' <summary>
        ''' Raised from lstAuthTemplate_SelectedIndexChanged only when m_NextEnable actually flips,
        ''' not on every selection change.
        ''' </summary>
        Public Event OnButtonEnableChanged As IWizardPanel.OnButtonEnableChangedEventHandler Implements IWizardPanel.OnButtonEnableChanged

#End Region

#Region "Private Method"
        '-----------------------------------------------------------------------
        'Method :Private Sub InitControl()
        'Content:コントロール初期化処理
        '-----------------------------------------------------------------------
        Private Sub InitControl()
            ' Applies the shared control styling to this panel, with ToolTip1 passed in.
            Call CFormUtility.SetControlStyle(Me, ToolTip1)
        End Sub

        '-----------------------------------------------------------------------
        'Method :Public Sub InitParameter()
        'Content:パラメータの初期化
        '-----------------------------------------------------------------------
        Public Sub InitParameter(ByVal objParameterInfo As CParameterInfo)
            ' Only the message box title is taken from the parameters.
            myMessageBoxTitle = objParameterInfo.MessageBoxTitle
        End Sub
#End Region

#Region "UpdateList"
        Private Sub UpdateList()
            Dim liResult As ListViewItem
            Dim strDispName As String
            Dim lngSelectedIndex As Integer
            '-----------------------------------------------------------------------
            ' 選択状態取得
            '-----------------------------------------------------------------------
            lngSelectedIndex = -1
            If (lstAuthTemplate.SelectedIndices.Count > 0) Then
                lngSelectedIndex = lstAuthTemplate.SelectedIndices(0)
            End If

            '-----------------------------------------------------------------------
            ' リスト更新
            '-----------------------------------------------------------------------
            lstAuthTemplate.BeginUpdate()

            ' The list is rebuilt from scratch each call, so rows never accumulate across repeated
            ' calls.
            lstAuthTemplate.Items.Clear()

            Dim i As Integer
            'Template取得
            For i = 0 To m_WizardSetting.AuthTemplateList.Count - 1
                ' Templates rejected by isTargetTemplate get no row, so list positions and
                ' template indexes can differ.
                If isTargetTemplate(CType(m_WizardSetting.AuthTemplateList(i), CAuthSettingTemplate)) Then
                    '-----------------------------------------------------------------------
                    '表示文字列作成
                    '-----------------------------------------------------------------------
                    strDispName = CWizardResource.GetAuthModeDisplayExpression(CNVConvert.V20toV511s.UserAuth.CAuthSetting.ConvertItem(m_WizardSetting.AuthTemplateList(i).Template, Nothing), m_AuthType)

                    liResult = lstAuthTemplate.Items.Add(strDispName)
                    ' The tag holds the index in AuthTemplateList, not the row position; for
                    ' example, if only templates 0 and 2 are system templates, rows 0 and 1 carry
                    ' tags 0 and 2. updateData and the selection handler rely on this.
                    liResult.Tag = i
                End If
            Next i

            ' Paired with BeginUpdate above so the list repaints once after all rows are added.
            lstAuthTemplate.EndUpdate()
        End Sub
        '=========================================================================
        'Method :private function isTargetTemplate()
        'Content:コンテンツエリアで表示するテンプレートを判定する。
        '-----------------------------------------------------------------------
        'Parameters:
        'Return:Boolean 表示の場合True
        '-----------------------------------------------------------------------
        Private Function isTargetTemplate(ByVal _AuthSettingTemplate As CAuthSettingTemplate) As Boolean

            '-----------------------------------------------------------------------
            'チェック開始
            '-----------------------------------------------------------------------
            If _AuthSettingTemplate.IsSystemTemplate = False Then
                Return False
            End If

            Return True

        End Function
#End Region

#Region " Form Event"
        ''' <summary>
        ''' Shows the device's current mode and lists the system templates that can replace it.
        ''' m_AuthType records whether the device authenticates users on a server.
        ''' </summary>
        Private Sub myInit()
            m_AuthType = IsAuthTypeServer(m_WizardSetting.Device.DeviceDataB02)
            txtAuthModeValue.Text = CWizardResource.GetAuthModeDisplayExpression(m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting, m_AuthType)
            lstAuthTemplate.View = View.Details
            lstAuthTemplate.FullRowSelect = True
            lstAuthTemplate.MultiSelect = False
            lstAuthTemplate.HeaderStyle = ColumnHeaderStyle.None
            ' Headers are hidden and one column spans the client width, so each row reads as a
            ' single line of text; the count check stops a second column being added if myInit
            ' runs again.
            If lstAuthTemplate.Columns.Count = 0 Then lstAuthTemplate.Columns.Add("", lstAuthTemplate.ClientSize.Width)
            Call UpdateList()
        End Sub

        Private Sub ChangeAuthModeSelectModePanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            'Template取得
            Call myInit()

            Dim liItem As ListViewItem
            For Each liItem In lstAuthTemplate.Items
                ' Restores the previously chosen template by comparing each row's tag with
                ' SelectedIndex; if no tag matches, nothing is selected. Changing Selected raises
                ' SelectedIndexChanged, so the restored choice is validated too.
                If Convert.ToInt32(liItem.Tag) = m_WizardSetting.SelectedIndex Then
                    liItem.Selected = True
                Else
                    liItem.Selected = False
                End If
            Next
        End Sub

        '-----------------------------------------------------------------------
        'Method :private Sub updateData()
        'Content:選択されたテンプレートをデバイスの認証設定へセットする
        '-----------------------------------------------------------------------
        Private Sub updateData()

            Dim lngListIndex As Integer
            Dim objControl As CAuthSettingTemplate

            '-----------------------------------------------------------------------
            '未選択の場合はUPDATE処理を行わない
            '-----------------------------------------------------------------------
            If lstAuthTemplate.SelectedItems.Count = 0 Then
                ' With no selection, neither SelectedIndex nor the device setting is touched, so a
                ' read of WizardSetting returns the data unchanged.
                Return

            End If

            '-----------------------------------------------------------------------
            'List上の選択項目を取得する
            '-----------------------------------------------------------------------
            lngListIndex = Convert.ToInt32(lstAuthTemplate.SelectedItems(0).Tag)

            '-----------------------------------------------------------------------
            '選択された項目を設定する
            '-----------------------------------------------------------------------
            m_WizardSetting.SelectedIndex = lngListIndex

            '-----------------------------------------------------------------------
            'オブジェクト参照して取得
            '-----------------------------------------------------------------------
            objControl = CType(m_WizardSetting.AuthTemplateList(lngListIndex), CAuthSettingTemplate)

            '-----------------------------------------------------------------------
            'MFPの認証情報取得
            '-----------------------------------------------------------------------
            Dim objAuthSetting As CAuthSetting = m_WizardSetting.Device.DeviceData.Authentication.AuthSetting
            ' On a server-authenticating device, templates at AuthTemplateList index 0 or 1 are
            ' forced to the "Server" auth type before copying. This mirrors the same step in
            ' lstAuthTemplate_SelectedIndexChanged.
            If m_AuthType AndAlso lngListIndex < 2 Then
                objControl.Template.AuthMode.AuthType = "Server"
            End If
            objAuthSetting.AuthMode.AuthType = objControl.Template.AuthMode.AuthType

            '-----------------------------------------------------------------------
            'TrackIDモードを設定する
            '-----------------------------------------------------------------------
            objAuthSetting.TrackMode.TrackType = objControl.Template.TrackMode.TrackType

            '-----------------------------------------------------------------------
            '認証モードがPrivilegeの場合
            '-----------------------------------------------------------------------
            If objAuthSetting.SimpleAuthenticateMode = CAuthSetting.EAuthModeSimple.Privilege Then
                ' This test reads the device setting after the auth and track types above have
                ' been copied, not the template's own mode.
                objAuthSetting.AuthMode.AssignedAuthUser = objControl.Template.AuthMode.AssignedAuthUser
            End If

        End Sub
#End Region

#Region "Selected Template"
        Private Sub lstAuthTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAuthTemplate.SelectedIndexChanged
            Dim blEanbleNext As Boolean
            Dim lngListIndex As Integer
            Dim objControl As CAuthSettingTemplate

            If lstAuthTemplate.SelectedItems.Count > 0 Then
                blEanbleNext = True
            Else
                ' No selection disables Next with this message; the template checks below are
                ' skipped.
                myErrorMessageRes = "Message_SelectAddressItem"
                blEanbleNext = False
            End If
            '----------------------------------------------
            '選択チェック
            '----------------------------------------------
            If blEanbleNext = True Then
                lngListIndex = Convert.ToInt32(lstAuthTemplate.SelectedItems(0).Tag)
                objControl = CType(m_WizardSetting.AuthTemplateList(lngListIndex), CAuthSettingTemplate)
                ' The same index-0/1 rule as in updateData, applied here so the comparison below
                ' sees the auth type that will actually be written.
                If m_AuthType AndAlso lngListIndex < 2 Then
                    objControl.Template.AuthMode.AuthType = "Server"
                End If

                '----------------------------------------------
                '同一選択チェック
                '----------------------------------------------
                Dim objControlAuthCompare As CAuthSetting
                ' The template is converted to the same type as the device's setting so
                ' IsSameAuthMode can compare them directly.
                objControlAuthCompare = CNVConvert.V20toV511s.UserAuth.CAuthSetting.ConvertItem(objControl.Template, Nothing)
                If objControlAuthCompare.IsSameAuthMode(m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting) Then
                    myErrorMessageRes = "Message.Error.SelectSameAuthMode"
                    blEanbleNext = False
                Else

                    '----------------------------------------------------------------
                    '高セキュリティかチェック
                    '----------------------------------------------------------------
                    If m_WizardSetting.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsSerurityLevelHigh() Then
                        Select Case objControl.Template.SimpleAuthenticateMode
                            Case V20UserAuth.CAuthSetting.EAuthModeSimple.BasicUser
                                blEanbleNext = True
                            Case V20UserAuth.CAuthSetting.EAuthModeSimple.Privilege
                                blEanbleNext = True
                            Case Else
                                myErrorMessageRes = "Error_SecurityMode_ChangeMode"
                                blEanbleNext = False
                        End Select
                    End If

                End If

                '----------------------------------------------------------------
                '選択チェック
                ' MFP側ユーザ情報フルまたはデバイスフル
                '----------------------------------------------------------------
                If objControl.Template.SimpleAuthenticateMode = V20UserAuth.CAuthSetting.EAuthModeSimple.Privilege Then
                    ' フルチェック
                    If isFullEntry(m_WizardSetting.Device.DeviceDataB02) = True Then
                        myErrorMessageRes = "Message.Error.UnselectableAuthMode"
                        blEanbleNext = False
                    End If
                End If
            End If

            ' m_NextEnable starts True, so the event fires only when validation changes it, such
            ' as on the first failing selection.
            If blEanbleNext <> m_NextEnable Then
                m_NextEnable = blEanbleNext

                RaiseEvent OnButtonEnableChanged()
            End If
        End Sub
#End Region

#Region "Private"
        Private m_ListViewControl As CListViewControl
        ''' <summary>
        ''' Starts True, so DoNext passes if no selection event has run yet.
        ''' </summary>
        Private m_NextEnable As Boolean = True

#End Region

#Region " Private Method "
        ''' <summary>
        ''' Returns True when the device's current mode has no room for more entries. BasicUser
        ''' checks user entries and the two card modes check track entries; any other mode returns
        ''' False. For example, a maximum of 1000 with 1000 stored users gives True.
        ''' </summary>
        Private Function isFullEntry(ByVal _DeviceData As CDeviceData) As Boolean
            ' MFP側ユーザー数チェック
            If _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = CAuthSetting.EAuthModeSimple.BasicUser Then
                ' MFPがユーザー認証の場合
                Dim iMaxEntryCount As Integer = _DeviceData.Authentication.GetUserMaxEntryCount()
                Dim iCurrentEntryCount As Integer = _DeviceData.Authentication.UserCollection.GetEntryCount()
                ' Greater-or-equal also counts a collection that already exceeds the maximum as
                ' full.
                If iCurrentEntryCount >= iMaxEntryCount Then
                    Return True
                End If
            ElseIf _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = CAuthSetting.EAuthModeSimple.CardUser OrElse _
                _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = CAuthSetting.EAuthModeSimple.CardPrivilege Then
                ' MFPがカード認証の場合
                Dim iMaxEntryCount As Integer = _DeviceData.Authentication.GetTrackMaxEntryCount()
                Dim iCurrentEntryCount As Integer = _DeviceData.Authentication.TrackCollection.GetEntryCount()
                If iCurrentEntryCount >= iMaxEntryCount Then
                    Return True
                End If
            End If

            Return False
        End Function
#End Region

#Region "Define"
        ''' <summary>
        ''' DoNext does not re-validate; it relies on the result that
        ''' lstAuthTemplate_SelectedIndexChanged stored in m_NextEnable. The title comes from the
        ''' caller, not from myMessageBoxTitle.
        ''' </summary>
        Public Function DoNext(ByVal strMessageBoxTitle As String) As Boolean Implements IWizardPanel.DoNext

            Dim oMessage As CMessageBox

            If m_NextEnable Then
                Return True
            End If

            '-----------------------------------------------------------------------
            '入力されたデータのチェック
            '-----------------------------------------------------------------------
            oMessage = New CMessageBox(strMessageBoxTitle)
            ' Shows the resource key left by the last failed check in
            ' lstAuthTemplate_SelectedIndexChanged.
            oMessage.ShowErrorMsg(myErrorMessageRes, "")

            Return False

        End Function
#End Region

        ''' <summary>
        ''' Compares the device's current AuthType with the literal "Server", the same value that
        ''' updateData and the selection handler write into templates.
        ''' </summary>
        Private Function IsAuthTypeServer(ByVal objDeviceData As CDeviceData) As Boolean
            If objDeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
                Return True
            End If
            Return False
        End Function

    End Class
End Namespace
