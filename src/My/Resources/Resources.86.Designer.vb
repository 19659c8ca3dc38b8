Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_grpRefer_rdoReferLevel_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_grpRefer_rdoReferLevel_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_grpRefer_rdoReferLevel_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_grpRefer_rdoReferLevel_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_grpSearchKey() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_grpSearchKey", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_grpSearchKey_chkWellUse_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_grpSearchKey_chkWellUse_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_grpSearchKey_chkWellUse_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_grpSearchKey_chkWellUse_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_grpSearchKey_lblSearchKey_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_grpSearchKey_lblSearchKey_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_lblSearchKey_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_lblSearchKey_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_lblSearchKey_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_lblSearchKey_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_lblSpeedDialMultiEditExplain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_lblSpeedDialMultiEditExplain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_lblSpeedDialMultiEditExplain_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_lblSpeedDialMultiEditExplain_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_pnlButtons_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_pnlButtons_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_pnlButtons_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_pnlButtons_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_pnlButtons_No_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_pnlButtons_No_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_pnlButtons_No_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_pnlButtons_No_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_pnlButtons_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_pnlButtons_No_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_pnlButtons_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FMultiEdit_pnlButtons_No_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoBox_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoBox_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoBox_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoBox_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoBoxFax_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoBoxFax_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoBoxFax_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoBoxFax_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoEmail_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoEmail_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoEmail_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoEmail_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoFax_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoFax_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoFax_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoFax_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoFtp_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoFtp_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoFtp_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoFtp_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoIfax_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoIfax_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoIfax_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoIfax_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoIPAddressFax_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoIPAddressFax_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoIPAddressFax_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoIPAddressFax_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoSipFax_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoSipFax_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoSipFax_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoSipFax_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoSmb_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoSmb_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoSmb_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoSmb_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoWebDav_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoWebDav_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoWebDav_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpSendMode_ctlSendMode_rdoWebDav_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpTargetModel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpTargetModel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpTargetModel_ctlTargetModel_rdoColor_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpTargetModel_ctlTargetModel_rdoColor_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpTargetModel_ctlTargetModel_rdoColor_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpTargetModel_ctlTargetModel_rdoColor_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpTargetModel_ctlTargetModel_rdoMono_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpTargetModel_ctlTargetModel_rdoMono_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpTargetModel_ctlTargetModel_rdoMono_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_grpTargetModel_ctlTargetModel_rdoMono_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSelectMode_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlButtons_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlButtons_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlButtons_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlButtons_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlButtons_No_btnOK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlButtons_No_btnOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlButtons_No_btnOK_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlButtons_No_btnOK_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlButtons_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlButtons_No_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlButtons_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlButtons_No_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_btnIconSet_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_btnIconSet_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_btnIconSet_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_btnIconSet_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_btnSetRefer_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_btnSetRefer_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_btnSetRefer_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_btnSetRefer_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_chkWellUse_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_chkWellUse_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_chkWellUse_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_chkWellUse_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_lblAbbrNo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_lblAbbrNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_lblAbbrNo_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_SpeedDial_FSingleEdit_pnlHeader_lblAbbrNo_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
