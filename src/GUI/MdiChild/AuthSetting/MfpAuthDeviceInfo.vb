Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.MdiChild.AuthSetting
    ''' <summary>
    ''' The authentication device of the device (finger-vein reader or card reader), shown read
    ''' only as item and value rows in the columns of CParameterInfo.FingerVeinColumn.
    ''' </summary>
    Public Class MfpAuthDeviceInfo
        Inherits AbstractMfpView

        Friend lblTitle_Acs As New Label()
        Friend lstInfo As New ListView()
        Private ToolTip1 As New ToolTip()

        Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            lblTitle_Acs.Name = "lblTitle_Acs"
            lblTitle_Acs.Dock = DockStyle.Top
            lblTitle_Acs.Height = 24
            lblTitle_Acs.Text = CResource.GetResource("TreeItem_AuthDeviceInfo", "", "")
            lstInfo.Dock = DockStyle.Fill
            lstInfo.View = View.Details
            lstInfo.FullRowSelect = True
            Me.Controls.AddRange(New Control() {lstInfo, lblTitle_Acs})
            CFormUtility.SetControlStyle(Me, ToolTip1)
            DispData()
        End Sub

        ''' <summary>
        ''' The auth method, then the reader: device type and security level for a finger-vein
        ''' reader, card type for a card reader.
        ''' </summary>
        Public Sub DispData()
            Utility.CDeviceBasicInfo.ResetListColumns(m_ParameterInfo.FingerVeinColumn, lstInfo)
            With m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
                AddRow("Message_DeviceOption_DeviceAuthMethod", Main.AuthRestore.CWizardResource.GetAuthMethod(.DeviceAuthMethod))
                Select Case .DeviceAuthMethod
                    Case "BiometricAuth"
                        AddRow("Message_DeviceOption_AuthDevice_Type", .BiometricAuthSetting.BiometricAuthDeviceType)
                        AddRow("Message_DeviceOption_SecurityLevel", .BiometricAuthSetting.SecurityLevel)
                    Case "CardAuth"
                        AddRow("Message_DeviceOption_AuthDevice_Type", .CardAuthSetting.CardType)
                End Select
            End With
        End Sub

        Private Sub AddRow(ByVal strItemResource As String, ByVal strValue As String)
            Dim item As New ListViewItem(CResource.GetResource(strItemResource, "", ""))
            item.SubItems.Add(strValue)
            lstInfo.Items.Add(item)
        End Sub

    End Class
End Namespace
