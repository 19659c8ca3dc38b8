Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_lblUserName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_lblUserName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_lblUserName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_lblUserName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_txtPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_txtPassword_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_txtPassword_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_txtPassword_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_txtUserName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_txtUserName_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_txtUserName_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlPServerServerName_txtUserName_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlUserAuthenticationSetting_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlUserAuthenticationSetting_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlUserAuthenticationSetting_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlUserAuthenticationSetting_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlUserAuthenticationSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_grpSetting_ctlUserAuthenticationSetting_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpNetwereSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServiceEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServiceEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServiceEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServiceEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServiceEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServiceEnable_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePlaceName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePlaceName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePlaceName_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePlaceName_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePlaceName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePlaceName_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePrinterInfo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePrinterInfo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePrinterInfo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePrinterInfo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePrinterInfo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePrinterInfo_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePrinterName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePrinterName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePrinterName_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePrinterName_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePrinterName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_grpSetting_ctlPrintServicePrinterName_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlMode_txtTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpPrintServiceSetting_pnlMode_txtTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort1_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort2_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort3_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
