Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Shows, read only, how many users and departments the device can hold ("users / departments").
''' </summary>
Public Class UCtlDispCounter
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The title is also used by InitControl to find the item name for the tooltip.
    ''' </summary>
    Friend lblTitle As New Label()
    Friend lblData As New Label()
    Friend lblDetail As New TextBox()

    Public Sub New()
        lblTitle.Name = "lblTitle"
        lblData.Name = "lblData"
        lblDetail.Name = "lblDetail"
        lblTitle.SetBounds(16, 12, 200, 20)
        lblData.SetBounds(220, 12, 260, 20)
        lblDetail.SetBounds(16, 48, 464, 140)
        ' Only the help text is anchored on every side. The title and the counter text keep their
        ' fixed bounds.
        lblDetail.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        lblDetail.Multiline = True
        lblDetail.ReadOnly = True
        lblDetail.BorderStyle = BorderStyle.None
        lblDetail.BackColor = SystemColors.Control
        Me.Controls.AddRange(New Control() {lblTitle, lblData, lblDetail})
        Me.Size = New Size(496, 204)
    End Sub

    ''' <summary>タイトル</summary>
    Public Property TitleText() As String
        Get
            Return lblTitle.Text
        End Get
        Set(ByVal value As String)
            lblTitle.Text = value
        End Set
    End Property

    ''' <summary>説明文</summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal value As String)
            lblDetail.Text = value
        End Set
    End Property

    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        ' The item name is taken from lblTitle.Text, so TitleText must be set before InitControl
        ' for the tooltip on lblData to carry it.
        CTitle.DispToolTip(lblData, objToolTip, CTitle.GetItemName(lblTitle.Text), "")
    End Sub

    Public Sub SetData(ByVal objAuthentication As DataObjectV511s.Device.CAuthentication)
        ' The whole text comes from GetUSerCounter, and the control keeps no other copy of the
        ' counts.
        lblData.Text = Main.AuthRestore.CWizardResource.GetUSerCounter(objAuthentication)
    End Sub

    Public Function GetText() As String
        ' No disabled branch: this returns whatever SetData last wrote, or the label's initial
        ' text before any SetData.
        Return lblData.Text
    End Function
End Class
End Namespace
