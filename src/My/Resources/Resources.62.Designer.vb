Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOffTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOffTim" & _
                        "e_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOffTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOffTim" & _
                        "e_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOnTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOnTime" & _
                        "_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOnTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_lblOnTime" & _
                        "_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOffTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOffTim" & _
                        "e_lblSep", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOffTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOffTim" & _
                        "e_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOnTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOnTim" & _
                        "e_lblSep", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOnTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_ctlTimeRange_numOnTim" & _
                        "e_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOffTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOffTime", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOffTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOffTime_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOnTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOnTime", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOnTime_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblOnTime_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblWeekDay() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblWeekDay", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblWeekDay_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerMon_lblWeekDay_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkData_Acs_ToolT" & _
                        "ip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkEnable_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkEnable_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkEnable_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkEnable_Acs_Too" & _
                        "lTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkSetting_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_chkSetting_Acs_To" & _
                        "olTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblPassword_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblPassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblPassword_Acs_T" & _
                        "oolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblTitleName_Acs" & _
                        "", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_lblTitleName_Acs" & _
                        "_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtItem_lblSupple" & _
                        "ment", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtItem_lblSupple" & _
                        "ment_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtPassword_lblSu" & _
                        "pplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtPassword_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTime_txtPassword_lblSu" & _
                        "pplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimeEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimeEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimeEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimeEnable_chkData_Acs" & _
                        "_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimeEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimeEnable_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_lblTitleName_Acs_" & _
                        "ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_txtData_l" & _
                        "blSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerOverTimePassword_txtData_l" & _
                        "blSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOffTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOffTim" & _
                        "e_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOffTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOffTim" & _
                        "e_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOnTime_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOnTime" & _
                        "_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOnTime_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_lblOnTime" & _
                        "_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOffTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOffTim" & _
                        "e_lblSep", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOffTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOffTim" & _
                        "e_lblSep_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOnTime_lblSep() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOnTim" & _
                        "e_lblSep", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  ローカライズされた文字列と一致する文字列を探します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpWeeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOnTime_lblSep_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_PowerManage_MfpW" & _
                        "eeklyTimerSetting_pnlDetail_grpSetting_ctlWeeklyTimerSat_ctlTimeRange_numOnTim" & _
                        "e_lblSep_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
