' A dialog for choosing a speed-dial entry's destination kind (send mode) and, for network fax or
' IP-address fax, a target model. The constructor stores the parameter and device info, styles the
' form, prepares the two user controls and enables only the destination kinds the device supports.
' The caller must set EditAbbr before the form loads, because Load copies that object's send mode
' and model into the controls. OK writes the controls back into the same object and closes with
' OK, while Cancel only sets the result. Each send-mode change, at load or from the control's
' event, turns the target-model control on or off.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

Namespace GUI.Setting.Address.SpeedDial

Public Class FSelectMode

#Region "変数宣言"

    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV511s.CDevice
    Private myMessageBox As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CMessageBox

    Private myEditAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr
    Private myOriginalAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr
#End Region

#Region "初期化"
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice)
        InitializeComponent()
        ' InitControl and the AddHandler inside myInit use the designer-created controls, so they
        ' must run after InitializeComponent.
        myInit(_ParameterInfo, _DeviceInfo)
    End Sub
#End Region

#Region "プロパティ"

#End Region

#Region "初期化"
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice)

        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo

        ' Every message box from this form gets its title from the parameter info.
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        CFormUtility.SetFormStyle(Me, _
        CFormUtility.FormSizeType.Size_400_240, _
        Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Me.HelpProvider1, _
        myParameterInfo.HelpFolderPath, True, False, True)

        InitControl()

        ' From here on, each change in the send-mode control re-runs the enable rule for the
        ' target-model control.
        AddHandler ctlSendMode.SendModeChanged, AddressOf mySendModeChanged

    End Sub
    ''' <summary>
    ''' Must be set before Load: ObjectToGUI reads members of this object without a Nothing check.
    ''' </summary>
    Public Property EditAbbr() As DataObjectV511s.Device.Address.CAbbr
        Get
            Return myEditAbbr
        End Get
        Set(ByVal value As DataObjectV511s.Device.Address.CAbbr)
            myEditAbbr = value
        End Set
    End Property
#End Region

#Region "オブジェクト⇒GUI"


    ''' <summary>
    ''' オブジェクト⇒GUI
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()

        With Me.myEditAbbr
            Me.ctlSendMode.ObjectToGUI(.SendConfiguration.AddressInfo.SendMode)
            Me.ctlTargetModel.ObjectToGUI(.FaxConfiguration.NetworkFaxMode.Model)
            ' Applies the enable rule once for the loaded entry, using the object's
            ' WhatIsMySendMode rather than waiting for a control event.
            mySendModeChanged(.WhatIsMySendMode)
        End With

    End Sub
#End Region

#Region "GUI⇒オブジェクト"


    ''' <summary>
    ''' GUI⇒オブジェクト
    ''' </summary>
    ''' <param name="objEditAbbr"></param>
    ''' <remarks></remarks>
    Private Sub GUIToObject(ByRef objEditAbbr As DataObjectV511s.Device.Address.CAbbr)

        With objEditAbbr
            ' Writes into the object passed in, which btnOK_Click gives as the EditAbbr instance
            ' itself, so the caller sees the edits through that reference.
            Me.ctlSendMode.GUIToObject(.SendConfiguration.AddressInfo.SendMode)
            Me.ctlTargetModel.GUIToObject(.FaxConfiguration.NetworkFaxMode.Model)
        End With

    End Sub
#End Region

#Region "GUI初期化"
    ''' <summary>
    ''' GUI初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitControl()

        Me.ctlSendMode.InitControl(Me.ToolTip1)
        Me.ctlTargetModel.InitControl(Me.ToolTip1)

        ctlSendGroup_SetEnable()

    End Sub
    ''' <summary>
    ''' Only the destination kinds the device supports can be chosen.
    ''' </summary>
    Private Sub ctlSendGroup_SetEnable()
        With Me.ctlSendMode
            ' The Fax, SMB and FTP checks take an extra argument, passed here as an empty string.
            .FaxEnabled = myParameterInfo.IsSupportFax(myDeviceInfo, "")
            .EmailEnabled = myParameterInfo.IsSupportEmail(myDeviceInfo)
            .SmbEnabled = myParameterInfo.IsSupportSmb(myDeviceInfo, "")
            .FtpEnabled = myParameterInfo.IsSupportFtp(myDeviceInfo, "")
            .WebDavEnabled = myParameterInfo.IsSupportWebDAV(myDeviceInfo)
            .BoxEnabled = myParameterInfo.IsSupportBox(myDeviceInfo)
            .IfaxEnabled = myParameterInfo.IsSupportIfax(myDeviceInfo)
            .SipFaxEnabled = myParameterInfo.IsSupportSipFax(myDeviceInfo)
            .IPAddressFaxEnabled = myParameterInfo.IsSupportIPAddressFax(myDeviceInfo)
        End With
    End Sub

#End Region

#Region "イベント"

    Private Sub FSelectMode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ObjectToGUI()

    End Sub

    Private Sub FSelectMode_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            ' Alt+F4 goes through the Cancel button, so the form ends with DialogResult Cancel and
            ' the entry is not written.
            btnCancel.PerformClick()
        End If

    End Sub

    'OKボタン
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Write-back happens before DialogResult is set, because setting it closes a modal dialog.
        GUIToObject(myEditAbbr)

        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    'Cancelボタン
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Nothing is written back, so the entry keeps the values it had before OK was pressed.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub
    ''' <summary>
    ''' 送信先区分が変更された場合に呼ばれる
    ''' </summary>
    ''' <param name="sendModeType"></param>
    ''' <remarks></remarks>
    Private Sub mySendModeChanged(ByVal sendModeType As CEnumDefine.SendModeType)

        ' For example, NetworkFax or IpAddressFax enables the target-model control, and any other
        ' mode, such as an email one, disables it.
        Select Case sendModeType
            Case CEnumDefine.SendModeType.NetworkFax, CEnumDefine.SendModeType.IpAddressFax
                Me.ctlTargetModel.Enabled = True
            Case Else
                Me.ctlTargetModel.Enabled = False
        End Select

    End Sub
    Private Sub lnkHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkHelp.Click
        ' Shows help for this form through its HelpProvider, which SetFormStyle set up with the
        ' help folder path.
        CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub
#End Region

End Class
End Namespace
