Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlNetBiosName.txtData.lblSupplement に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNetBiosName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNetBiosName_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlNetBiosName.txtData.lblSupplement.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNetBiosName_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNetBiosName_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlNtlmSetting.lblDetail に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNtlmSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNtlmSetting_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlNtlmSetting.lblTitle.Acs に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNtlmSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNtlmSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlNtlmSetting.lblTitle.Acs.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNtlmSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNtlmSetting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlNtlmUserAuth.chkData.Acs に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNtlmUserAuth_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNtlmUserAuth_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlNtlmUserAuth.chkData.Acs.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNtlmUserAuth_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNtlmUserAuth_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlNtlmUserAuth.lblDetail に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNtlmUserAuth_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNtlmUserAuth_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlPrimaryWinsServerIpAddress.lblDetail に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrimaryWinsServerIpAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrimaryWinsServerIpAddress_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlPrimaryWinsServerIpAddress.lblTitle.Acs に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrimaryWinsServerIpAddress_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrimaryWinsServerIpAddress_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlPrimaryWinsServerIpAddress.lblTitle.Acs.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrimaryWinsServerIpAddress_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrimaryWinsServerIpAddress_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlPrimaryWinsServerIpAddress.txtData.lblSupplement に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrimaryWinsServerIpAddress_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrimaryWinsServerIpAddress_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlPrimaryWinsServerIpAddress.txtData.lblSupplement.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrimaryWinsServerIpAddress_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrimaryWinsServerIpAddress_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlPrintFunctionEnable.chkData.Acs に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintFunctionEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintFunctionEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlPrintFunctionEnable.chkData.Acs.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintFunctionEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintFunctionEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlPrintFunctionEnable.lblDetail に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintFunctionEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintFunctionEnable_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlPrintServiceName.lblDetail に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintServiceName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintServiceName_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlPrintServiceName.lblTitle.Acs に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintServiceName_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintServiceName_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlPrintServiceName.lblTitle.Acs.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintServiceName_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintServiceName_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlPrintServiceName.txtData.lblSupplement に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintServiceName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintServiceName_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlPrintServiceName.txtData.lblSupplement.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintServiceName_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlPrintServiceName_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlSecondaryWinsServerIpAddress.lblDetail に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSecondaryWinsServerIpAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSecondaryWinsServerIpAddress_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlSecondaryWinsServerIpAddress.lblTitle.Acs に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSecondaryWinsServerIpAddress_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSecondaryWinsServerIpAddress_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlSecondaryWinsServerIpAddress.lblTitle.Acs.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSecondaryWinsServerIpAddress_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSecondaryWinsServerIpAddress_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlSecondaryWinsServerIpAddress.txtData.lblSupplement に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSecondaryWinsServerIpAddress_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSecondaryWinsServerIpAddress_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlSecondaryWinsServerIpAddress.txtData.lblSupplement.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSecondaryWinsServerIpAddress_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSecondaryWinsServerIpAddress_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlSmbSendingEnable.chkData.Acs に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSmbSendingEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSmbSendingEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlSmbSendingEnable.chkData.Acs.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSmbSendingEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSmbSendingEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlSmbSendingEnable.lblDetail に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSmbSendingEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlSmbSendingEnable_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlWinsAutoObtainSetting.chkData.Acs に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsAutoObtainSetting_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsAutoObtainSetting_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlWinsAutoObtainSetting.chkData.Acs.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsAutoObtainSetting_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsAutoObtainSetting_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlWinsAutoObtainSetting.lblDetail に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsAutoObtainSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsAutoObtainSetting_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlWinsEnable.chkData.Acs に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlWinsEnable.chkData.Acs.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlWinsEnable.lblDetail に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsEnable_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlWinsNodeTypeSetting.lblDetail に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsNodeTypeSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsNodeTypeSetting_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlWinsNodeTypeSetting.lblTitle.Acs に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsNodeTypeSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWinsNodeTypeSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlWorkGroup.lblDetail に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWorkGroup_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWorkGroup_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlWorkGroup.lblTitle.Acs に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWorkGroup_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWorkGroup_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlWorkGroup.lblTitle.Acs.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWorkGroup_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWorkGroup_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlWorkGroup.txtData.lblSupplement に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWorkGroup_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWorkGroup_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.grpSetting.ctlWorkGroup.txtData.lblSupplement.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWorkGroup_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlWorkGroup_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.lblDetail に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlDetail.lblDetail.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlMode.lblName に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmbSetting.pnlMode.lblName.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmimeSetting.lblTitle.Acs に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmimeSetting.pnlDetail.grpSetting に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmimeSetting.pnlDetail.grpSetting.ctlSmimeAutomaticObtain.chkData.Acs に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting_ctlSmimeAutomaticObtain_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting_ctlSmimeAutomaticObtain_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmimeSetting.pnlDetail.grpSetting.ctlSmimeAutomaticObtain.chkData.Acs.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting_ctlSmimeAutomaticObtain_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting_ctlSmimeAutomaticObtain_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmimeSetting.pnlDetail.grpSetting.ctlSmimeAutomaticObtain.lblDetail に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting_ctlSmimeAutomaticObtain_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting_ctlSmimeAutomaticObtain_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmimeSetting.pnlDetail.grpSetting.ctlSmimeCheckCertificate.grpSetting に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting_ctlSmimeCheckCertificate_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting_ctlSmimeCheckCertificate_grpSetting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmimeSetting.pnlDetail.grpSetting.ctlSmimeCheckCertificate.grpSetting.chkChain に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting_ctlSmimeCheckCertificate_grpSetting_chkChain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting_ctlSmimeCheckCertificate_grpSetting_chkChain", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  再検索によって DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpSmimeSetting.pnlDetail.grpSetting.ctlSmimeCheckCertificate.grpSetting.chkChain.ToolTip に一致する型 System.String の
        '''  ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting_ctlSmimeCheckCertificate_grpSetting_chkChain_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmimeSetting_pnlDetail_grpSetting_ctlSmimeCheckCertificate_grpSetting_chkChain_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
