Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s


Namespace GUI.Setting.Address.UserControl
Public Class FSelectRefer
    Dim devInfo As CDevice
    Dim myRefer As CReferLicence
    Dim myParameterInfo As CParameterInfo
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="dev"></param>
    ''' <param name="refData"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal dev As CDevice, _
                   ByVal refData As CReferLicence, ByVal _ParameterInfo As CParameterInfo, ByVal helpKeyWord As String)
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' HelpProvider1 exists only after InitializeComponent. The designer already sets Topic
        ' navigation and ShowHelp, so the caller's keyword is the only part added here.
        HelpProvider1.SetHelpKeyword(Me, helpKeyWord)

        devInfo = dev
        myRefer = refData
        myParameterInfo = _ParameterInfo
        ' myInit runs last, after all three fields are assigned.
        myInit()
    End Sub

    ''' <summary>
    ''' Public accessor
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ReferData() As CReferLicence
        Get
            Return myRefer
        End Get
        Set(ByVal Value As CReferLicence)
            myRefer = Value
        End Set
    End Property

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel reports No rather than Cancel, so callers test for No.
        Me.DialogResult = System.Windows.Forms.DialogResult.No
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

    Private Sub FSelectRefer_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Alt+F4 goes through Cancel so the result is No, the same as the button.
        If e.Alt AndAlso (e.KeyCode = System.Windows.Forms.Keys.F4) Then
            Me.btnCancel.PerformClick()
        End If
    End Sub
End Class

End Namespace
