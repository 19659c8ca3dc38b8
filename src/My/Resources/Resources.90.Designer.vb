Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIfax_grpSetting_txtAddress_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlIfax_grpSetting_txtAddress_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlIpAddrFax_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting_lblHost_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlIpAddrFax_grpSetting_lblHost_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting_lblPortNumber_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlIpAddrFax_grpSetting_lblPortNumber_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting_txtHost_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlIpAddrFax_grpSetting_txtHost_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlIpAddrFax_grpSetting_txtPortNumber_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlIpAddrFax_grpSetting_txtPortNumber_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlNoSetting_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlNoSetting_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSipFax_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSipFax_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSipFax_grpSetting_lblPhoneNumber_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSipFax_grpSetting_lblPhoneNumber_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSipFax_grpSetting_txtPhoneNumber_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSipFax_grpSetting_txtPhoneNumber_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_btnBrowse_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_btnBrowse_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_btnBrowse_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_btnBrowse_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblFilePath_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblFilePath_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblFilePath_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblFilePath_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblFilePathHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblFilePathHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblHost_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblHost_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblHost_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblHost_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblHostHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblHostHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblMessage_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblMessage_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblPassword_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblPassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblPassword_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblPasswordHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblPasswordHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblUserID_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblUserID_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblUserID_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblUserID_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_lblUserIDHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_lblUserIDHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtFilePath_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_txtFilePath_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtFilePath_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_txtFilePath_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtHost_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_txtHost_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtHost_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_txtHost_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_txtPassword_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtPassword_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_txtPassword_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtUserID_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_txtUserID_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlSmb_grpSetting_txtUserID_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlSmb_grpSetting_txtUserID_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_chkProxy_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_chkProxy_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_chkProxy_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_chkProxy_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_chkSsl_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_chkSsl_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_chkSsl_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_chkSsl_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblFilePath_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_lblFilePath_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblHost_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_lblHost_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_lblPassword_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblPortNo_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_lblPortNo_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_lblUserID_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_lblUserID_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_txtFilePath_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_txtFilePath_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_txtHost_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_txtHost_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_txtPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_txtPassword_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_txtPortNo_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_txtPortNo_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlMain_ctlWebDav_grpSetting_txtUserID_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSing" & _
                        "leEdit_pnlMain_ctlWebDav_grpSetting_txtUserID_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext_FContentEdit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext" & _
                        "_FContentEdit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext_FContentEdit_lblMailNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext" & _
                        "_FContentEdit_lblMailNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext_FContentEdit_lblMailNo_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext" & _
                        "_FContentEdit_lblMailNo_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext_FContentEdit_lblNecessary() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext" & _
                        "_FContentEdit_lblNecessary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext_FContentEdit_lblNecessary_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext" & _
                        "_FContentEdit_lblNecessary_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext_FContentEdit_lblNumber() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext" & _
                        "_FContentEdit_lblNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext_FContentEdit_lblNumber_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext" & _
                        "_FContentEdit_lblNumber_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext_FContentEdit_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext" & _
                        "_FContentEdit_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext_FContentEdit_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext" & _
                        "_FContentEdit_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext_FContentEdit_pnlButtons_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SubjectContext" & _
                        "_FContentEdit_pnlButtons_btnCancel", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
