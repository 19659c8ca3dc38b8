Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlDetail_grpSetting_ctlScanToUSB_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSet" & _
                        "ting_pnlDetail_grpSetting_ctlScanToUSB_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlDetail_grpSetting_ctlScanToUSB_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSet" & _
                        "ting_pnlDetail_grpSetting_ctlScanToUSB_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlDetail_grpSetting_ctlTwainLockTime_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSet" & _
                        "ting_pnlDetail_grpSetting_ctlTwainLockTime_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlDetail_grpSetting_ctlTwainLockTime_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSet" & _
                        "ting_pnlDetail_grpSetting_ctlTwainLockTime_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlDetail_grpSetting_ctlTwainLockTime_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSet" & _
                        "ting_pnlDetail_grpSetting_ctlTwainLockTime_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlDetail_grpSetting_ctlTwainLockTime_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSet" & _
                        "ting_pnlDetail_grpSetting_ctlTwainLockTime_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlDetail_grpSetting_ctlTwainLockTime_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSet" & _
                        "ting_pnlDetail_grpSetting_ctlTwainLockTime_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlDetail_grpSetting_ctlTwainLockTime_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSet" & _
                        "ting_pnlDetail_grpSetting_ctlTwainLockTime_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlDetail_grpSetting_ctlTwainLockTime_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSet" & _
                        "ting_pnlDetail_grpSetting_ctlTwainLockTime_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSet" & _
                        "ting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSet" & _
                        "ting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSet" & _
                        "ting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpScannerSet" & _
                        "ting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInf" & _
                        "o_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInf" & _
                        "o_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInf" & _
                        "o_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInf" & _
                        "o_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInf" & _
                        "o_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInfo_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpSecurityInf" & _
                        "o_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_ch" & _
                        "kData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_ch" & _
                        "kData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionEnable_lb" & _
                        "lDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_bt" & _
                        "nClearSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_bt" & _
                        "nClearSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lb" & _
                        "lDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblStart_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lb" & _
                        "lStart_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblStart_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lb" & _
                        "lStart_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblEnd_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lb" & _
                        "lEnd_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lblEnd_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_lb" & _
                        "lEnd_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_tx" & _
                        "tDataFrom_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_tx" & _
                        "tDataFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_tx" & _
                        "tDataTill_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange1_tx" & _
                        "tDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_bt" & _
                        "nClearSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_bt" & _
                        "nClearSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lb" & _
                        "lDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblStart_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lb" & _
                        "lStart_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblStart_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lb" & _
                        "lStart_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblEnd_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lb" & _
                        "lEnd_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lblEnd_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_lb" & _
                        "lEnd_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDataFrom_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_tx" & _
                        "tDataFrom_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDataFrom_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_tx" & _
                        "tDataFrom_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_tx" & _
                        "tDataTill_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange2_tx" & _
                        "tDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_btnClearSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_bt" & _
                        "nClearSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_btnClearSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_bt" & _
                        "nClearSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lb" & _
                        "lDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblStart_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lb" & _
                        "lStart_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lblStart_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFilt" & _
                        "ering_MfpAdmissionSetting_pnlDetail_grpSetting_ctlIPFilteringAdmissionRange3_lb" & _
                        "lStart_Acs_ToolTip", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
