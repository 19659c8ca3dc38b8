' Lets the user choose the send group of the group abbreviation held in EditGroupAbbr, through a
' modal dialog. The caller must assign EditGroupAbbr before showing the form, because Load reads
' its SendGroup into the send-group user control. On a device without fax support, Load forces the
' scan group and disables the fax choice. OK copies the control's selection back into the same
' object and closes with DialogResult.OK, while Cancel or Alt+F4 close with DialogResult.Cancel
' and leave the object untouched. The mono and color target options start disabled and are
' re-evaluated on each send group change.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Setting.Address.Group
    Public Class FSelectMode
        '------------------------------------------------------------------------------------------------------------------------------------------
#Region "■ Member ■"

        Private myParameterInfo As CParameterInfo

        Private myDeviceInfo As CDevice
        Private myMessageBox As CMessageBox

        ''' <summary>
        ''' The object being edited: read on Load and written only when OK is clicked, so the caller
        ''' sees changes in it only after a DialogResult of OK.
        ''' </summary>
        Private myEditGroupAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr

#End Region '■ Member ■
        '------------------------------------------------------------------------------------------------------------------------------------------
#Region "■ Constructor ■"

        Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                    ByVal _DeviceInfo As CDevice)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit(_ParameterInfo, _DeviceInfo)

        End Sub

#End Region '■ Constructor ■
        '------------------------------------------------------------------------------------------------------------------------------------------
#Region "■ Methods ■"

        ''' <summary>
        ''' Keeps the settings and device for the later fax-support checks, applies the shared
        ''' 400x240 style with OK/Cancel buttons and the help folder, then prepares both child
        ''' controls with the shared tooltip.
        ''' </summary>
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                    ByVal _DeviceInfo As CDevice)
            Me.myParameterInfo = _ParameterInfo
            Me.myDeviceInfo = _DeviceInfo

            Me.myMessageBox = New CMessageBox(Me.myParameterInfo.MessageBoxTitle)

            'フォームのコントロールのスタイルを設定する-------------------------------------------------------------------------------------
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ToolTip1, Me.HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)
            'フォームのコントロールのスタイルを設定する-------------------------------------------------------------------------------------

            Me.InitControl()
        End Sub

        Public Property EditGroupAbbr() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr
            Get
                Return myEditGroupAbbr
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr)
                Me.myEditGroupAbbr = value
            End Set
        End Property

        Private Sub ObjectToGUI()
            ' The handler is attached before the send group is filled in, so a change event raised
            ' during filling may enable the target options; the last two statements of this method
            ' disable them again, so they always start disabled.
            AddHandler ctlSendGroup.SendGroupChanged, AddressOf SendGroupChanged

            With myEditGroupAbbr
                ctlSendGroup.ObjectToGUI(.SendGroup)

                ' Without fax support on this device, the scan group is selected and the fax
                ' option is disabled, whatever group was stored.
                If Not Me.myParameterInfo.IsSupportFax(myDeviceInfo, "") Then
                    ctlSendGroup.rdoScanGroup_Acs.Checked = True
                    ctlSendGroup.FaxGroupEnabled = False
                End If

                ' Sets the fax radio to the opposite of the scan radio, so exactly one of the two
                ' is checked.
                ctlSendGroup.rdoFaxGroup_Acs.Checked = Not ctlSendGroup.rdoScanGroup_Acs.Checked

                ctlTargetModel.MonoEnabled = False
                ctlTargetModel.ColorEnabled = False
            End With
        End Sub

        ''' <summary>
        ''' Only the send group is copied back; nothing is read from the target model control.
        ''' </summary>
        Private Sub GUIToObject(ByRef objEditGroupAbbr As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr)
            With objEditGroupAbbr
                '--------------------------------------------------------------
                ' User Control -> Object
                '--------------------------------------------------------------
                ctlSendGroup.GUIToObject(.SendGroup)
            End With
        End Sub

        Private Sub InitControl()
            ctlSendGroup.InitControl(ToolTip1)
            ctlTargetModel.InitControl(ToolTip1)
        End Sub

#End Region '■ Methods ■
        '------------------------------------------------------------------------------------------------------------------------------------------
#Region "■ Control Event ■"

        Private Sub FSelectMode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        Private Sub FSelectMode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            ' Alt+F4 is routed through the Cancel button, so closing this way gives
            ' DialogResult.Cancel and skips the write-back.
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then
                Call btnCancel.PerformClick()
            End If
        End Sub

        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' The object is updated before DialogResult is set, because setting DialogResult
            ' closes the modal dialog and returns control to the caller.
            GUIToObject(myEditGroupAbbr)
            Me.DialogResult = DialogResult.OK
        End Sub

        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            Me.DialogResult = DialogResult.Cancel
        End Sub

        ''' <summary>
        ''' On any send group change, both mono and color are enabled when the device supports IP
        ''' address fax or SIP fax, and both are disabled otherwise; the selected group type does
        ''' not affect the result.
        ''' </summary>
        Private Sub SendGroupChanged(ByVal sendGroupType As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendGroupType)
            'Multi Fax 01 start
            If myParameterInfo.IsSupportIPAddressFax(myDeviceInfo) Or myParameterInfo.IsSupportSipFax(myDeviceInfo) Then
                'Multi Fax 01 end
                ctlTargetModel.MonoEnabled = True
                ctlTargetModel.ColorEnabled = True
            Else
                ctlTargetModel.MonoEnabled = False
                ctlTargetModel.ColorEnabled = False
            End If
        End Sub

        Private Sub lnkHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkHelp.Click
            ' Any exception from showing help is caught and ignored, so the dialog stays open and
            ' usable.
            Try
                CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
            Catch ex As Exception

            End Try
        End Sub

#End Region '■ Control Event ■

    End Class

End Namespace
