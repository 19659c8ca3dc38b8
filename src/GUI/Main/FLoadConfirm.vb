Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Main
''' <summary>
''' デバイスからの読込確認画面
''' Shows the device the settings will be read from (group, registration name, address);
''' DialogResult OK starts the load.
''' </summary>
Public Class FLoadConfirm
    Inherits Form

    Private m_ManagementInfo As CDeviceManagementInfo

    Public Sub New(ByVal strHelpFolderPath As String)
        MyBase.New()

        InitializeComponent()

        ' Runs after InitializeComponent, because it is handed the buttons, tooltip and help
        ' provider that InitializeComponent creates; the help folder path given to the constructor
        ' goes along with them.
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, _
                                  Me.btnLoad_Acs, Me.btnCancel, Nothing, _
                                  Me.ToolTip1, Me.HelpProvider1, _
                                  strHelpFolderPath, True, False, True)
    End Sub

    ''' <summary>
    ''' 読込対象のデバイス管理情報
    ''' </summary>
    Public Property ManagementInfo() As CDeviceManagementInfo
        Get
            Return m_ManagementInfo
        End Get
        Set(ByVal value As CDeviceManagementInfo)
            ' The value must not be Nothing: it is stored first, and its members are then read
            ' into the three labels.
            m_ManagementInfo = value
            Me.lblGroup.Text = value.GroupName
            Me.lblRegistname.Text = value.RegisterName
            Me.lblMfpAddress.Text = value.HostAddress
        End Set
    End Property

    Private Sub btnLoad_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad_Acs.Click
        ' Setting DialogResult on a form shown modally closes it, and ShowDialog returns OK to the
        ' caller, which then starts the load.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        ' Shows help through HelpProvider1, which SetFormStyle set up with the help folder path.
        CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub

End Class
End Namespace
