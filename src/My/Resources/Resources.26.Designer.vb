Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlNumberOfReceive_lblTitle() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlNumberOfReceive_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlNumberOfReceive_lblTitle_Acs() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlNumberOfReceive_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlNumberOfReceive_lblTitle_Acs_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlNumberOfReceive_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlNumberOfReceive_lblTitle_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlNumberOfReceive_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlNumberOfReceive_txtData_lblSupplement() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlNumberOfReceive_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlNumberOfReceive_txtData_lblSupplement_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlNumberOfReceive_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlNumberOfRedial_lblDetail() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlNumberOfRedial_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlNumberOfRedial_lblTitle() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlNumberOfRedial_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlNumberOfRedial_lblTitle_Acs() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlNumberOfRedial_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlNumberOfRedial_lblTitle_Acs_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlNumberOfRedial_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlNumberOfRedial_lblTitle_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlNumberOfRedial_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlNumberOfRedial_txtData_lblSupplement() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlNumberOfRedial_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlNumberOfRedial_txtData_lblSupplement_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlNumberOfRedial_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlPrintReceiversName_chkData_Acs() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlPrintReceiversName_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlPrintReceiversName_chkData_Acs_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlPrintReceiversName_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlPrintReceiversName_lblDetail() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlPrintReceiversName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlReceiveType_lblDetail() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlReceiveType_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlReceiveType_lblTitle_Acs() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlReceiveType_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlReceiveType_lblTitle_Acs_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlReceiveType_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlRtiInfo_lblDetail() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlRtiInfo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlRtiInfo_lblTitle_Acs() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlRtiInfo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlRtiInfo_lblTitle_Acs_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlRtiInfo_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlSoundEnable_chkData_Acs() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlSoundEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlSoundEnable_chkData_Acs_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlSoundEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlSoundEnable_lblDetail() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlSoundEnable_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlSoundVolume_lblDetail() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlSoundVolume_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlSoundVolume_lblTitle() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlSoundVolume_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlSoundVolume_lblTitle_Acs() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlSoundVolume_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlSoundVolume_lblTitle_Acs_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlSoundVolume_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlSoundVolume_lblTitle_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlSoundVolume_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlSoundVolume_txtData_lblSupplement() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlSoundVolume_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlSoundVolume_txtData_lblSupplement_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlSoundVolume_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlTtiInfo_lblDetail() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlTtiInfo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlTtiInfo_lblTitle_Acs() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlTtiInfo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_grpSetting_ctlTtiInfo_lblTitle_Acs_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_gr" & _
                        "pSetting_ctlTtiInfo_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_lblDetail() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_lb" & _
                        "lDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlDetail_lb" & _
                        "lDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlMode_lblName() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlMode_lbl" & _
                        "Name", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpFaxSetting_pnlMode_lbl" & _
                        "Name_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDetail_grpSetting_ctlFaxID_lblDetail() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDet" & _
                        "ail_grpSetting_ctlFaxID_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDetail_grpSetting_ctlFaxID_lblTitle() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDet" & _
                        "ail_grpSetting_ctlFaxID_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDetail_grpSetting_ctlFaxID_lblTitle_Acs() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDet" & _
                        "ail_grpSetting_ctlFaxID_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDetail_grpSetting_ctlFaxID_lblTitle_Acs_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDet" & _
                        "ail_grpSetting_ctlFaxID_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDetail_grpSetting_ctlFaxID_lblTitle_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDet" & _
                        "ail_grpSetting_ctlFaxID_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDetail_grpSetting_ctlFaxID_txtData_lblSupplement() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDet" & _
                        "ail_grpSetting_ctlFaxID_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDetail_grpSetting_ctlFaxID_txtData_lblSupplement_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpMultiLineSetting_pnlDet" & _
                        "ail_grpSetting_ctlFaxID_txtData_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpNetworkFaxInfo_lblTitle_Acs() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpNetworkFaxInfo_lblTitle" & _
                        "_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpNetworkFaxInfo_pnlMode_lblName() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpNetworkFaxInfo_pnlMode" & _
                        "_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpNetworkInfo_lblTitle_Acs() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpNetworkInfo_lblTitle_" & _
                        "Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpNetworkInfo_lblTitle_Acs_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpNetworkInfo_lblTitle_" & _
                        "Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpNetworkInfo_pnlMode_lblName() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpNetworkInfo_pnlMode_lb" & _
                        "lName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpNetworkInfo_pnlMode_lblName_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpNetworkInfo_pnlMode_lb" & _
                        "lName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpOnlineSupportSetting_lblTitle_Acs() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpOnlineSupportSetting_lb" & _
                        "lTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpOnlineSupportSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpOnlineSupportSetting_lb" & _
                        "lTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpOnlineSupportSetting_pnlDetail_grpSetting() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpOnlineSupportSetting_pn" & _
                        "lDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpOnlineSupportSetting_pnlDetail_grpSetting_ctlCorpURL_lblDetail() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpOnlineSupportSetting_pn" & _
                        "lDetail_grpSetting_ctlCorpURL_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpOnlineSupportSetting_pnlDetail_grpSetting_ctlCorpURL_lblTitle() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpOnlineSupportSetting_pn" & _
                        "lDetail_grpSetting_ctlCorpURL_lblTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpOnlineSupportSetting_pnlDetail_grpSetting_ctlCorpURL_lblTitle_Acs() As String
            Get
                Return Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpOnlineSupportSetting_pn" & _
                        "lDetail_grpSetting_ctlCorpURL_lblTitle_Acs", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
