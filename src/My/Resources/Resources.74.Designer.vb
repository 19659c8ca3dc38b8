Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.chkEnabled.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.ctlCenter.grpTitle.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_lblCenter_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_lblCenter_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.ctlCenter.grpTitle.Acs.chkSetting.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_ctlCenter_grpTitle_Acs_chkSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_ctlCenter_grpTitle_Acs_chkSetting_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.ctlCenter.grpTitle.Acs.chkSetting.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_ctlCenter_grpTitle_Acs_chkSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_ctlCenter_grpTitle_Acs_chkSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.ctlCenter.grpTitle.Acs.ctlSize.lblUnit&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_ctlCenter_grpTitle_Acs_ctlSize_lblUnit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_ctlCenter_grpTitle_Acs_ctlSize_lblUnit", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.ctlCenter.grpTitle.Acs.ctlSize.lblUnit.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_ctlCenter_grpTitle_Acs_ctlSize_lblUnit_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_ctlCenter_grpTitle_Acs_ctlSize_lblUnit_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpKind&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpKind.rdoFrontBackCover.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoFrontBackCover_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoFrontBackCover_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpKind.rdoFrontBackCover.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoFrontBackCover_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoFrontBackCover_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpKind.rdoFrontCover.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoFrontCover_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoFrontCover_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpKind.rdoFrontCover.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoFrontCover_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoFrontCover_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpKind.rdoSeparation.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoSeparation_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoSeparation_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpKind.rdoSeparation.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoSeparation_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoSeparation_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpKind.rdoSpread.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoSpread_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoSpread_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpKind.rdoSpread.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoSpread_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpKind_rdoSpread_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpMode&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpMode", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpMode.rdoLeft.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpMode_rdoLeft_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpMode_rdoLeft_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpMode.rdoLeft.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpMode_rdoLeft_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpMode_rdoLeft_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpMode.rdoRight.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpMode_rdoRight_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpMode_rdoRight_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.grpMode.rdoRight.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpMode_rdoRight_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_grpMode_rdoRight_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.lblDetail&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.lblTitle1.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_lblTitle1_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_lblTitle1_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBookCopy.lblTitle2.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_lblTitle2_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBookCopy_lblTitle2_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBrightness.lblDetail&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBrightness_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBrightness_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBrightness.lblTitle.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBrightness_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBrightness_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlBrightness.lblTitle.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBrightness_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlBrightness_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlDensity.lblDetail&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDensity_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDensity_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlDensity.lblTitle.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDensity_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDensity_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlDensity.lblTitle.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDensity_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDensity_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlDividedReading.chkData.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDividedReading_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDividedReading_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlDividedReading.chkData.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDividedReading_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDividedReading_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlDividedReading.lblDetail&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDividedReading_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDividedReading_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlDuplexMode.lblDetail&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlDuplexMode.rdoCoverDuplex.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoCoverDuplex_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoCoverDuplex_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlDuplexMode.rdoCoverDuplex.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoCoverDuplex_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoCoverDuplex_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlDuplexMode.rdoDuplex.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoDuplex_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoDuplex_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlDuplexMode.rdoDuplex.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoDuplex_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoDuplex_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlDuplexMode.rdoSingle.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoSingle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoSingle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlDuplexMode.rdoSingle.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoSingle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlDuplexMode_rdoSingle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptAuthDoc.lblDetail&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptAuthDoc_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptAuthDoc_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptAuthDoc.lblTitle&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptAuthDoc_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptAuthDoc_lblTitle", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptAuthDoc.txtData.lblSupplement&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptAuthDoc_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptAuthDoc_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptChgPermissionLv.lblDetail&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptChgPermissionLv_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptChgPermissionLv_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptChgPermissionLv.lblTitle.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptChgPermissionLv_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptChgPermissionLv_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptExtractDocPic.chkData.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptExtractDocPic_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptExtractDocPic_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptExtractDocPic.chkData.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptExtractDocPic_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptExtractDocPic_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptExtractDocPic.lblDetail&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptExtractDocPic_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptExtractDocPic_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptLv.lblDetail&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptLv_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptLv_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptLv.lblTitle.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptLv_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptLv_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptPasswd.lblDetail&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPasswd_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPasswd_lblDetail", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptPasswd.lblTitle&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPasswd_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPasswd_lblTitle", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptPasswd.txtData.lblSupplement&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPasswd_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPasswd_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptPrintLv.chkData.Acs&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPrintLv_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPrintLv_chkData_Acs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  キーを検索します
        '''  &apos;DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlEncryptPrintLv.chkData.Acs.ToolTip&apos; に一致するローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPrintLv_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlEncryptPrintLv_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
