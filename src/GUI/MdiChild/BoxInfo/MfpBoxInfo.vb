Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.BoxInfo
''' <summary>
''' Box information page: the user boxes of the device, one row a box, in the columns that
''' Utility.CBox defines.
''' </summary>
Public Class MfpBoxInfo
    Inherits AbstractMfpView

    ''' <summary>
    ''' イニシャライズ処理
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
        ByVal _DeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, _
        ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        Me.InitializeComponent()

        ' フォームにスタイルを適用
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        UserComponent.CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Nothing)
        Utility.CBox.ResetListColumns(m_ParameterInfo.BoxListColumn, Me.lstSetting)
    End Sub

    ''' <summary>
    ''' ボックスの一覧を表示する
    ''' </summary>
    Public Sub DispListView()
        Me.lstSetting.BeginUpdate()
        Me.lstSetting.Items.Clear()
        For Each objBox In m_DeviceInfo.DeviceData.DeviceBox.UserBoxList
            ' Sub-items follow Utility.CBox: ID, name, attribute, owner.
            With Me.lstSetting.Items.Add(objBox.BoxID)
                .SubItems.Add(objBox.ComInf.BoxName)
                .SubItems.Add(m_ParameterInfo.GetBoxAttribute(objBox.ComInf.BoxAttribute.Attribute))
                .SubItems.Add(objBox.CreateInf.UserName)
            End With
        Next
        Me.lstSetting.EndUpdate()
    End Sub

    Private Sub MfpBoxInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DispListView()
    End Sub

End Class
End Namespace
