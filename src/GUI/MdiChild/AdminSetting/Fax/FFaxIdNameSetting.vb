' A dialog for editing the name of a single fax sender entry. The caller passes parameter info to
' the constructor and must assign EditFaxSenderInfo before the form loads. On load, the entry's
' index and name are copied into the controls. On OK, the typed name is written back into that
' same object and the entry is marked present only if the name is not empty. A validator then
' either lets the dialog close with OK or shows an error and keeps it open.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace GUI.MdiChild.AdminSetting.Fax

    Public Class FFaxIdNameSetting

        Public Sub New(ByVal _ParameterInfo As CParameterInfo)
            InitializeComponent()
            myInit(_ParameterInfo)
        End Sub

#Region "MenberVariables"
        Private myParameterInfo As CParameterInfo
        Private myMessageBox As CMessageBox
#End Region

#Region " Init "

        ''' <summary>
        ''' Keeps the parameter info and builds the message box with its title. It then applies the
        ''' shared dialog style, which wires OK, Cancel, tooltip and help, and sets up the name box.
        ''' </summary>
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)
            Me.myParameterInfo = _ParameterInfo
            Me.myMessageBox = New CMessageBox(Me.myParameterInfo.MessageBoxTitle)

            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Me.HelpProvider1, Me.myParameterInfo.HelpFolderPath, True, False, True)

            InitControl()
        End Sub

#End Region

#Region "Property"
        ''' <summary>
        ''' The entry being edited. It must not be Nothing when the form loads, because ObjectToGUI
        ''' reads its Index and Name.
        ''' </summary>
        Private myEditFaxSenderInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo
        Public Property EditFaxSenderInfo() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo
            Get
                Return Me.myEditFaxSenderInfo
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo)
                Me.myEditFaxSenderInfo = Value
            End Set
        End Property
#End Region

#Region " OK, Cancel, HELP "
        ''' <summary>
        ''' The text is copied into the object before validation so the validator checks what the
        ''' user typed. If validation fails, DialogResult is left unset, so the dialog stays open.
        ''' </summary>
        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
            GUIToObject()
            ' Passed to the validator and then on to the error message display.
            Dim strErrorResource As String = ""
            If Not CAdmin.FaxSenderInfoValidator(Me.myEditFaxSenderInfo, strErrorResource) Then
                SetFocusErrorControl(strErrorResource)
                Exit Sub
            End If

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End Sub

        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Sub

        Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
        End Sub

#End Region


#Region " Error "
        Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

            ' Only the fax name error item moves focus, to the name box. For any other item the
            ' message is still shown, but focus does not move.
            Select Case ErrorItem_FAX
                Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.FAX.FaxID_Name
                    txtName.Focus()
            End Select

            Me.myMessageBox.ShowErrorMsgBackDetail(strErrorResource, ErrorFormatPatternValue)
        End Sub

#End Region

#Region " GUI / Object "
        Private Sub ObjectToGUI()
            With Me.myEditFaxSenderInfo
                Me.lblNumber.Text = .Index
                Me.txtName.Text = .Name
            End With
        End Sub

        Private Sub GUIToObject()
            With Me.myEditFaxSenderInfo
                .Name = Me.txtName.Text
                ' An empty name unregisters the entry. For example, clearing the text sets IsEntry
                ' to False, while typing a name sets it to True.
                If .Name = "" Then
                    .IsEntry = False
                Else
                    .IsEntry = True
                End If
            End With
        End Sub

#End Region

#Region " Events "
        Private Sub FSmtpAuthSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Fills the controls once, when the form first loads.
            ObjectToGUI()
        End Sub

        Private Sub FSmtpAuthSetting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
            ' Alt+F4 goes through the Cancel button, so closing this way also returns Cancel.
            If (e.Alt AndAlso e.KeyCode = Keys.F4) Then
                ' Alt + F4 => close form
                btnCancel.PerformClick()
            End If
        End Sub

#End Region

#Region " InitControl "

        Private Sub InitControl()
            Me.txtName.InitControl(DefDevicePermanentSetting_Fax.FaxSender.FaxSenderInfoList.FaxSenderInfo.Name, PsaInputText.ControlType.BorderControl, Me.lblText_Acs, Me.lblNecessary, Me.ToolTip1)
            ' The required marker is hidden because an empty name is accepted and simply clears
            ' the entry.
            lblNecessary.Visible = False
        End Sub

#End Region

    End Class

End Namespace
