Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_txtDataTill_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_txtDataTill_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_txtDataTill_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_grpSetting_ctlIPFilteringRejectionRange5_txtDataTill_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_bntAddTemplate_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_IPFiltering_MfpRejectionSetting_pnlTemplate_grpTemplate_btnSelectTemplate_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "tting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "tting_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "tting_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "tting_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "tting_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblAuthenticationAlgorithm_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "tting_lblAuthenticationAlgorithm_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblEncryptionAlgorithm_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "tting_lblEncryptionAlgorithm_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "tting_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "tting_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSetting_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "tting_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpAuthAlgorithm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm_rdoAuthAlgorithmMd5_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpAuthAlgorithm_rdoAuthAlgorithmMd5_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm_rdoAuthAlgorithmMd5_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpAuthAlgorithm_rdoAuthAlgorithmMd5_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm_rdoAuthAlgorithmOff_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpAuthAlgorithm_rdoAuthAlgorithmOff_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm_rdoAuthAlgorithmOff_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpAuthAlgorithm_rdoAuthAlgorithmOff_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm_rdoAuthAlgorithmSha1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpAuthAlgorithm_rdoAuthAlgorithmSha1_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpAuthAlgorithm_rdoAuthAlgorithmSha1_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpAuthAlgorithm_rdoAuthAlgorithmSha1_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpEncryptionAlgorithm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithm3DesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithm3DesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithm3DesCbc_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithm3DesCbc_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmDesCbc_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmDesCbc_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmDesCbc_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmDesCbc_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmOff_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmOff_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmOff_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_grpEncryptionAlgorithm_rdoEncryptionAlgorithmOff_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSettingRdo_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIkeSe" &
                        "ttingRdo_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSetting_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSetting_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSetting_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSetting_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_lblAhAuthAlgorithm_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSetting_lblAhAuthAlgorithm_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_lblEspAuthAlgorithm_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSetting_lblEspAuthAlgorithm_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_lblEspEncryptionAlgorithm_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSetting_lblEspEncryptionAlgorithm_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSetting_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_lblSecurityProtocol_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSetting_lblSecurityProtocol_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSetting_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSetting_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSetting_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSettingRdo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSettingRdo_grpAhAuthAlgorithm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmMd5_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecS" &
                        "aSettingRdo_grpAhAuthAlgorithm_rdoAhAuthAlgorithmMd5_Acs", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
