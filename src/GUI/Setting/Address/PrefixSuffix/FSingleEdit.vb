Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Setting.Address.PrefixSuffix

    ''' <summary>
    ''' Edits the prefix and the suffix of one number, chosen by EditIndex, in the scan settings
    ''' held by EditScan.
    ''' </summary>
    Public Class FSingleEdit

        Private myParameterInfo As CParameterInfo
        Private myMessageBox As Library.CMessageBox
        Private myEditScan As DataObjectV511s.Device.AdminSetting.Permanent.CScan
        ''' <summary>
        ''' Zero-based row in both the prefix and the suffix lists of EditScan. It and EditScan must
        ''' be set before the form loads.
        ''' </summary>
        Private myEditIndex As Integer

        Public Sub New(ByVal _ParameterInfo As CParameterInfo)
            InitializeComponent()

            myParameterInfo = _ParameterInfo
            myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, _
                                      myParameterInfo.HelpFolderPath, True, False, True)
            With Define.Validater.DefDevicePermanentSetting_Scan
                ' Both boxes use the phone input type, with their rules taken from the scan
                ' setting definitions.
                txtPrefix.InitControl(.PrefixInfoList.PrefixInfo.Prefix, UserComponent.PsaInputText.ControlType.Phone, lblPrefix_Acs, lblNecessary, ToolTip1)
                txtSuffix.InitControl(.SuffixInfoList.SuffixInfo.Suffix, UserComponent.PsaInputText.ControlType.Phone, lblSuffix_Acs, lblNecessary, ToolTip1)
            End With
        End Sub

        Public Property EditScan() As DataObjectV511s.Device.AdminSetting.Permanent.CScan
            Get
                Return myEditScan
            End Get
            Set(ByVal value As DataObjectV511s.Device.AdminSetting.Permanent.CScan)
                myEditScan = value
            End Set
        End Property

        ''' <summary>修正行</summary>
        Public WriteOnly Property EditIndex() As Integer
            Set(ByVal value As Integer)
                ' The value must be a valid row of both lists, and it is first used when the form
                ' loads.
                myEditIndex = value
            End Set
        End Property

        Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
            ' Shows the row number one-based and padded to two digits: index 0 shows 01, and index
            ' 11 shows 12.
            lblNumber.Text = (myEditIndex + 1).ToString.PadLeft(2, "0"c)
            txtPrefix.Text = myEditScan.PrefixSettingList(myEditIndex).Prefix
            txtSuffix.Text = myEditScan.SuffixSettingList(myEditIndex).Suffix
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            Dim errCode As String = ""

            ' The entries are written into the scan object itself before checking, so the
            ' validator sees the whole scan with this row changed.
            myEditScan.PrefixSettingList(myEditIndex).Prefix = txtPrefix.Text
            myEditScan.SuffixSettingList(myEditIndex).Suffix = txtSuffix.Text
            If Not Utility.CPrefixSuffix.Validator(myEditScan, errCode) Then
                myMessageBox.ShowErrorMsg(errCode, "")
                ' Focus always returns to the prefix box, whichever field the error concerns.
                txtPrefix.Focus()
                Exit Sub
            End If
            ' Only a scan that passes closes the dialog with OK. Otherwise the dialog stays open
            ' with the edited values still shown.
            Me.DialogResult = DialogResult.OK
        End Sub

        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
            Me.DialogResult = DialogResult.Cancel
        End Sub

        Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
            ' Alt+F4 goes through Cancel, so closing this way also returns DialogResult.Cancel.
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then
                btnCancel.PerformClick()
            End If
        End Sub

        Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            CFormUtility.DoShowHelp(Me, HelpProvider1)
        End Sub

    End Class
End Namespace
