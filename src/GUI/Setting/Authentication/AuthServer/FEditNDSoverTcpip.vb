' Provides a modal dialog that edits one authentication server entry with its NDS over TCP/IP tree
' and context. The constructor stores the parameter and device info, styles the form and ties the
' three inputs to their parameter definitions. On Load the object from
' EditAuthenticationServerInfo is copied into the controls. On OK the controls are written back
' into that same object and validated against the device's server list, and the dialog closes with
' OK only if validation passes. Cancel and Alt+F4 close with Cancel.
Option Strict On
Option Explicit On 

Imports baseObjectV511s = DRADEVIO.bt.psa.v4.DataObjectV511s
Imports psaObjectsV511s = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

Imports device = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Device
Imports devAuth = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Device.Auth
Imports psaDefaultValue = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.ParameterRules.DefaultValue
Imports psaParameter = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports psaConst = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant
Imports psaObjects = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects


Namespace GUI.Setting.Authentication.AuthServer
Public Class FEditNDSoverTcpip

#Region "Private Members"

    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As baseObjectV511s.CDevice
    Private myEditAuthenticationServerInfo As baseObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo
    Private myOriginalAuthenticationServerInfo As baseObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo
    Private myMessageBox As Library.CMessageBox
#End Region

#Region "Public Properties"

    ''' <summary>
    ''' The caller must set this before the form loads, because ObjectToGUI reads it with no null
    ''' check. OK writes the edited values back into this same instance.
    ''' </summary>
    Public Property EditAuthenticationServerInfo() As psaObjectsV511s.CAuthenticationServerInfo
        Get
            Return myEditAuthenticationServerInfo
        End Get
        Set(ByVal value As psaObjectsV511s.CAuthenticationServerInfo)
            myEditAuthenticationServerInfo = value
        End Set
    End Property

    Public WriteOnly Property OriginalAuthenticationServerInfo() As psaObjectsV511s.CAuthenticationServerInfo
        Set(ByVal value As psaObjectsV511s.CAuthenticationServerInfo)
            myOriginalAuthenticationServerInfo = value
        End Set
    End Property

#End Region

#Region "Constructors"

    ''' <summary>
    ''' InitializeComponent has to run first, since myInit styles and binds controls that the
    ''' designer creates.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As baseObjectV511s.CDevice)
        InitializeComponent()

        myInit(_ParameterInfo, _DeviceInfo)
    End Sub

#End Region

#Region "Form Event"

    Private Sub FSingleEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ObjectToGUI()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' GUIToObject runs before validation, so the caller's object already holds the typed
        ' values even when validation fails and the dialog stays open. Index is a one-based string
        ' turned into a zero-based position, for example "03" becomes 2, so the validator can
        ' relate this entry to the device's server list.
        Dim strErrorParameter As String = ""

        'Set Data Convert
        GUIToObject(Me.myEditAuthenticationServerInfo)

        'Check validate
        If (Utility.CAuthServerSetting.Validator(myEditAuthenticationServerInfo, CInt(Me.myEditAuthenticationServerInfo.Index) - 1, myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList, strErrorParameter) = False) Then
            'Validate is error.
            'Focus Error Control
            SetFocusErrorControl(strErrorParameter)
            ' Leaving without setting DialogResult keeps the dialog open for correction.
            Exit Sub
        End If


        'Return
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = DialogResult.Cancel

    End Sub

    Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Alt+F4 goes through the Cancel button so a keyboard close also returns
        ' DialogResult.Cancel.
        If e.Alt AndAlso e.KeyCode = Windows.Forms.Keys.F4 Then

            Me.btnCancel.PerformClick()

        End If
    End Sub

#End Region

    ''' <summary>
    ''' Show help file
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
                                    Handles lnkHelp.LinkClicked
        Library.CFormUtility.DoShowHelp(Me, hlpHelp)
    End Sub

#Region "Private Method"

    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As baseObjectV511s.CDevice)
        Me.myParameterInfo = _ParameterInfo
        Me.myDeviceInfo = _DeviceInfo

        ' Every error box from this dialog uses the title taken from the parameter info.
        Me.myMessageBox = New Library.CMessageBox(Me.myParameterInfo.MessageBoxTitle)
        'Set form style
        Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_480_360, btnOK, btnCancel, Nothing, ttlToolTip, hlpHelp, _ParameterInfo.HelpFolderPath, True, False, True)
        'Init control
        InitControl()
    End Sub

    ''' <summary>
    ''' Each input gets its parameter definition, its access label, the required marker and the
    ''' shared tooltip. Tree and Context use group control types, and Context is marked as the last
    ''' of its group.
    ''' </summary>
    Private Sub InitControl()
        'NDS over TCP/IP 設定グループ
        txtServerName.InitControl(psaParameter.DefAuth_AuthSettingServerInfo.ServerName, GUI.UserComponent.PsaInputText.ControlType.TextBox, _
                            lblServerName_Acs, lblNecessary, ttlToolTip)

        'ツリー名
        'コンテキスト名
        txtTree.InitControl(psaParameter.DefAuth_AuthSettingServerInfo.NdsInfo.NdsTree, GUI.UserComponent.PsaInputText.ControlType.GroupTextBox, _
                            lblTree_Acs, lblNecessary, ttlToolTip)

        txtContext.InitControl(psaParameter.DefAuth_AuthSettingServerInfo.NdsInfo.NdsContext, GUI.UserComponent.PsaInputText.ControlType.GroupTextBoxLast, _
                            lblContext_Acs, lblNecessary, ttlToolTip)


    End Sub

    Private Sub ObjectToGUI()

        With Me.myEditAuthenticationServerInfo
            'No.
            Me.lblNumber.Text = .Index.PadLeft(2, CChar("0"))

            'External server name
            Me.txtServerName.Text = .ServerName

            With .NdsInfo
                'Tree name
                Me.txtTree.Text = .NdsTree

                'Context name
                Me.txtContext.Text = .NdsContext
            End With
        End With

    End Sub

    ''' <summary>
    ''' This writes straight into the object passed in rather than a copy, and it expects NdsInfo to
    ''' be non-null.
    ''' </summary>
    Private Sub GUIToObject(ByVal objAuthenticationServerInfo As psaObjectsV511s.CAuthenticationServerInfo)
        With objAuthenticationServerInfo
            'External server name
            .ServerName = Me.txtServerName.Text

            'NDS over TCP/IP設定グループ
            With .NdsInfo
                'ツリー名
                .NdsTree = Me.txtTree.Text
                'コンテキスト名
                .NdsContext = Me.txtContext.Text
            End With
        End With

    End Sub

    ''' <summary>
    ''' The focus target is chosen from
    ''' psaParameter.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO, not from the argument. The
    ''' argument is only passed on to the message box.
    ''' </summary>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

        Select Case psaParameter.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO

            Case psaConst.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ServerName
                Me.txtServerName.Focus()

            Case psaConst.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.NdsInfo_NdsTree
                Me.txtTree.Focus()

            Case psaConst.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.NdsInfo_NdsContext
                Me.txtContext.Focus()

            Case Else
                ' An error item that is not one of the three fields puts focus on OK.
                Me.btnOK.Focus()

        End Select


        ' The message box is shown after focus has moved, so the field to correct is already
        ' active when the box closes.
        Me.myMessageBox.ShowErrorMsgBackDetail(strErrorResource, psaParameter.ErrorFormatPatternValue)

    End Sub

#End Region

End Class
End Namespace
