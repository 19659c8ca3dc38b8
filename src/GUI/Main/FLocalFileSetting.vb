' Shows a small dialog with three radio buttons for picking a fax setting: SIP fax, IP-address
' fax, or no setting. The caller builds it with a help folder path, which is passed into the
' shared form styling, and shows it. After OK, the caller reads SelectSipFaxType, which maps the
' checked radio button to the enum.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.Main
Public Class FLocalFileSetting
    Inherits System.Windows.Forms.Form
    Public Enum SipFaxType
        SipFax = 0
        IPAddressFax = 1
        NoSetting = 2
    End Enum


    '**********************************************
    '* init function
    '**********************************************
    Private Sub myInit(ByVal strHelpFolderPath As String)
        '**************  for me  ************************
        CFormUtility.SetFormStyle( _
        Me, CFormUtility.FormSizeType.Size_400_240, _
        Me.btnOK, Nothing, Nothing, _
        ToolTip1, HelpProvider1, _
        strHelpFolderPath, False, _
        False, True)
        CRadioButton.InitControl(Me.rdoSelectSIPFax_Acs, ToolTip1)
        CRadioButton.InitControl(Me.rdoSelectIPAddr_Acs, ToolTip1)
        CRadioButton.InitControl(Me.rdoSelectNothing_Acs, ToolTip1)


        ' Defaulting to the "nothing" option means SelectSipFaxType returns NoSetting unless the
        ' user picks another option.
        Me.rdoSelectNothing_Acs.Checked = True
    End Sub

    '***********************************************
    '*  Constructor
    '***********************************************
    Public Sub New(ByVal strHelpFolderPath As String)
        MyBase.New()
        InitializeComponent()

        Me.myInit(strHelpFolderPath)
    End Sub


    Public ReadOnly Property SelectSipFaxType() As SipFaxType

        Get
            ' The SIP button is tested first, then the IP button, and any other state falls
            ' through to NoSetting.
            If Me.rdoSelectSIPFax_Acs.Checked = True Then
                Return SipFaxType.SipFax
            ElseIf Me.rdoSelectIPAddr_Acs.Checked = True Then
                Return SipFaxType.IPAddressFax
            Else
                Return SipFaxType.NoSetting
            End If
        End Get
    End Property

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Setting DialogResult closes a form shown with ShowDialog and reports OK to the caller;
        ' no validation happens here.
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
End Namespace
