Option Strict On
Option Explicit On


Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPassword_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPassword_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPassword_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPassword_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPasswordOld_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPasswordOld_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPasswordRe_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_lblPrivPasswordRe_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblSecurityLevel_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_lblSecurityLevel_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblSecurityLevel_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_lblSecurityLevel_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblUserName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_lblUserName_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_lblUserName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_lblUserName_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_txtAuthPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_txtAuthPassword_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_txtAuthPassword_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_txtAuthPassword_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_txtPrivPassword_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_txtPrivPassword_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_txtPrivPassword_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_txtPrivPassword_lblSupplement_Tool" &
                        "Tip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_txtUserName_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_txtUserName_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlSnmpWriteUserName_txtUserName_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlSnmpWriteUserName_txtUserName_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlV3AuthType_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlV3AuthType_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlV3AuthType_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlV3AuthType_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlV3Encryption_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlV3Encryption_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_grpSetting_ctlV3Encryption_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_grpSetting_ctlV3Encryption_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlMode_lblName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSnmpSetting_" &
                        "pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_" &
                        "lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_" &
                        "lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_" &
                        "pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_lblTitleName_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketAsciiMode_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_lblTitle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_lblTitle_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_lblTitle_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_txtData_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketAsciiModePortNo_txtData_lblSupplement_Too" &
                        "lTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkChain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkChain", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkChain_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkChain_Tool" &
                        "Tip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkCN() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkCN", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkCN_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkCN_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkExpirationDate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkExpiration" &
                        "Date", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkExpirationDate_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkExpiration" &
                        "Date_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkKeyDirections() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkKeyDirecti" &
                        "ons", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkKeyDirections_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkKeyDirecti" &
                        "ons_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkLapseConfirmation() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkLapseConfi" &
                        "rmation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkLapseConfirmation_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_grpSetting_chkLapseConfi" &
                        "rmation_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketCheckCertificate_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketEnable_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  指定リソースにローカルライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetting_pnlDetail_grpSetting_ctlTcpSocketEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpTcpSocketSetti" &
                        "ng_pnlDetail_grpSetting_ctlTcpSocketEnable_lblDetail", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
