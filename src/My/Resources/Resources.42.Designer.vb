Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  ctlMailSendServerLimit.lblTitleName_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblTitleName_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblTitleName"& _ 
                        "_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendServerLimit.lblTitleName_Acs のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblTitleName_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_lblTitleName"& _ 
                        "_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendServerLimit.txtItem_lblSupplement に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_txtItem_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_txtItem_lblSu"& _ 
                        "pplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendServerLimit.txtItem_lblSupplement のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_txtItem_lblSupplement_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendServerLimit_txtItem_lblSu"& _ 
                        "pplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendSslTslPortNo.lblDetail に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendSslTslPortNo_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendSslTslPortNo_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendStatusNotify.chkData_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendStatusNotify_chkData_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendStatusNotify_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendStatusNotify.chkData_Acs のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendStatusNotify_chkData_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendStatusNotify_chkData_Acs"& _ 
                        "_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendStatusNotify.lblDetail に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendStatusNotify_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendStatusNotify_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendTimeOut.lblDetail に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTimeOut_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTimeOut_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendTimeOut.lblTitle_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTimeOut_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTimeOut_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendTimeOut.lblTitle_Acs のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTimeOut_lblTitle_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTimeOut_lblTitle_Acs_Tool"& _ 
                        "Tip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendTotalCounterNotify.chkData_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTotalCounterNotify_chkData_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTotalCounterNotify_chkDat"& _ 
                        "a_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendTotalCounterNotify.chkData_Acs のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTotalCounterNotify_chkData_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTotalCounterNotify_chkDat"& _ 
                        "a_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendTotalCounterNotify.lblDetail に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTotalCounterNotify_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendTotalCounterNotify_lblDet"& _ 
                        "ail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendUserEncryption.chkData_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_chkData_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_chkData_Ac"& _ 
                        "s", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendUserEncryption.chkData_Acs のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_chkData_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_chkData_Ac"& _ 
                        "s_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendUserEncryption.lblDetail に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendUserEncryption.lblPortTitleName_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_lblPortTitleName_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_lblPortTit"& _ 
                        "leName_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendUserEncryption.lblTitleName_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_lblTitleName_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_lblTitleNa"& _ 
                        "me_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendUserEncryption.txtItem_lblSupplement に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_txtItem_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserEncryption_txtItem_lbl"& _ 
                        "Supplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendUserSslTsl.chkData_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_chkData_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendUserSslTsl.chkData_Acs のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_chkData_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_chkData_Acs_To"& _ 
                        "olTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendUserSslTsl.lblDetail に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendUserSslTsl.lblTitleName_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_lblTitleName_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_lblTitleName_A"& _ 
                        "cs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendUserSslTsl.lblTitleName_Acs のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_lblTitleName_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_lblTitleName_A"& _ 
                        "cs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendUserSslTsl.txtItem_lblSupplement に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_txtItem_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_txtItem_lblSup"& _ 
                        "plement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ctlMailSendUserSslTsl.txtItem_lblSupplement のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_txtItem_lblSupplement_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_grpSetting_ctlMailSendUserSslTsl_txtItem_lblSup"& _ 
                        "plement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  lblDetail に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  lblDetail のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  lblName に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlMode_lblName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  lblName のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpEmailSmtpSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpEmailSmtpSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  lblTitle_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  lblTitle_Acs のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpPortNo.lblDetail に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpPortNo.lblTitle に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_lblTitle() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_lblTitle", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpPortNo.lblTitle_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpPortNo.lblTitle_Acs のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_lblTitle_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpPortNo.lblTitle のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_lblTitle_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpPortNo.txtData_lblSupplement に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_txtData_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpPortNo.txtData_lblSupplement のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_txtData_lblSupplement_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpPortNo_txtData_lblSupplement_ToolTip"& _ 
                        "", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpSending.chkData_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpSending_chkData_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpSending_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpSending.chkData_Acs のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpSending_chkData_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpSending_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpSending.lblDetail に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpSending_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpSending_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpServer.chkData_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpServer_chkData_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpServer_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpServer.chkData_Acs のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpServer_chkData_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpServer_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpServer.lblDetail に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpServer_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpServer_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpTimeOut.lblDetail に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblDetail() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpTimeOut.lblTitle に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpTimeOut.lblTitle_Acs に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle_Acs() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpTimeOut.lblTitle_Acs のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle_Acs_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpTimeOut.lblTitle のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpTimeOut.txtData_lblSupplement に類似したローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_txtData_lblSupplement() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  pnlDetail.grpSetting.ctlFtpTimeOut.txtData_lblSupplement のヘルプ メッセージをローカライズした文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_txtData_lblSupplement_ToolTip() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Networ"& _ 
                        "k_MfpFtpSetting_pnlDetail_grpSetting_ctlFtpTimeOut_txtData_lblSupplement_ToolTi"& _ 
                        "p", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
