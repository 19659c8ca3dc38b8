Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlSmbName_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlSmbName_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlSmbName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlSmbName_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlSmbName_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlSmbName_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUandTColorManage_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlUandTColorManage_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUandTColorManage_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlUandTColorManage_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserCounter_lblData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlUserCounter_lblData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserCounter_lblData_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlUserCounter_lblData_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserCounter_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlUserCounter_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserCounter_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlUserCounter_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserCounter_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlUserCounter_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserList_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlUserList_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserList_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlUserList_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserList_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlUserList_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserMethod_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlUserMethod_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserMethod_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlUserMethod_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_grpSetting_ctlUserMethod_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_grpSetting_ctlUserMethod_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMiddle_ctlMiddleAuthServer_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlMiddle_ctlMiddleAuthServer_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMiddle_ctlMiddleAuthServer_lblMiddleAuth() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlMiddle_ctlMiddleAuthServer_lblMiddleAuth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMiddle_ctlMiddleAuthServer_lblMiddleAuthName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlMiddle_ctlMiddleAuthServer_lblMiddleAuthName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_lblMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlMode_lblMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_lblMode_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlMode_lblMode_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_lblSettingMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlMode_lblSettingMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_lblSettingMode_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlMode_lblSettingMode_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_pnlDispMode_lblMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlMode_pnlDispMode_lblMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_pnlModeButton_btnChangeMode_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlMode_pnlModeButton_btnChangeMode_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_pnlMode_pnlModeButton_btnChangeMode_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpAuthSetting_p" & _
                        "nlMode_pnlModeButton_btnChangeMode_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_MenuItem_0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_MenuItem_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_MenuItem_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_MenuItem_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_MenuItem_4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnDefaultSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_pnlButton_btnDefaultSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnDefaultSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_pnlButton_btnDefaultSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_pnlButton_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_pnlButton_btnDelete_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_pnlButton_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_pnlButton_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlTitle_lblText() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_pnlTitle_lblText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlTitle_lblTextDefault() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_pnlTitle_lblTextDefault", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlTitle_pnlList_pnlEnableSetting_grpEnableSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting" & _
                        "_pnlTitle_pnlList_pnlEnableSetting_grpEnableSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_M" & _
                        "enuItem_0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_M" & _
                        "enuItem_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_M" & _
                        "enuItem_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_M" & _
                        "enuItem_3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_MenuItem_4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_M" & _
                        "enuItem_4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_MenuItem_5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_M" & _
                        "enuItem_5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_MenuItem_6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_M" & _
                        "enuItem_6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_MenuItem_7() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_M" & _
                        "enuItem_7", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_pnlButton_btnAdd_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_p" & _
                        "nlButton_btnAdd_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_pnlButton_btnAdd_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_p" & _
                        "nlButton_btnAdd_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_pnlButton_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_p" & _
                        "nlButton_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_pnlButton_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_p" & _
                        "nlButton_btnDelete_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_pnlButton_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_p" & _
                        "nlButton_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_pnlButton_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_p" & _
                        "nlButton_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_pnlButton_btnListColumnSetting_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_p" & _
                        "nlButton_btnListColumnSetting_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_pnlButton_btnListColumnSetting_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_p" & _
                        "nlButton_btnListColumnSetting_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_pnlButton_txtTemp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_p" & _
                        "nlButton_txtTemp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_pnlTitle_lblTitleTrack() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_p" & _
                        "nlTitle_lblTitleTrack", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_pnlTitle_lblTitleTrack_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_p" & _
                        "nlTitle_lblTitleTrack_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_pnlTitle_lblTrackItemCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_p" & _
                        "nlTitle_lblTrackItemCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_pnlTitle_lblTrackItemCount_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_p" & _
                        "nlTitle_lblTrackItemCount_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpUserSetting_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AuthSetting_MfpUserSetting_Me" & _
                        "nuItem_0", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
