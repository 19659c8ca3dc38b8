Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort4_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort4_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort4_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort4_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort4_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort4_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort4_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort4_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort4_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort4_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort4_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort4_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort4_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort4_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort5_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort5_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort5_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort5_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort5_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort5_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort5_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort5_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort5_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort5_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort5_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort5_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort5_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort5_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort6_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort6_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort6_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort6_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort6_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort6_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort6_lblTitleName_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort6_lblTitleName_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort6_lblTitleName_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort6_lblTitleName_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort6_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort6_txtItem_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_grpSetting_ctlRawPort6_txtItem_lblSupplement_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpR"& _ 
                        "awSetting_pnlDetail_grpSetting_ctlRawPort6_txtItem_lblSupplement_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRa"& _ 
                        "wSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlDetail_lblDetail_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRa"& _ 
                        "wSetting_pnlDetail_lblDetail_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRa"& _ 
                        "wSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRawSetting_pnlMode_lblName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpRa"& _ 
                        "wSetting_pnlMode_lblName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServiceEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServiceEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServiceEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServiceEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServiceEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServiceEnable_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServicePlaceName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServicePlaceName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServicePlaceName_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServicePlaceName_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServicePlaceName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServicePlaceName_txtData_lblSuppl"& _ 
                        "ement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServiceScannerInfo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServiceScannerInfo_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServiceScannerInfo_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServiceScannerInfo_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServiceScannerInfo_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServiceScannerInfo_txtData_lblSupp"& _ 
                        "lement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServiceScannerName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServiceScannerName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServiceScannerName_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServiceScannerName_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServiceScannerName_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServiceScannerName_txtData_lblSupp"& _ 
                        "lement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServiceTimeOut_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServiceTimeOut_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServiceTimeOut_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServiceTimeOut_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_grpSetting_ctlScanServiceTimeOut_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_grpSetting_ctlScanServiceTimeOut_txtData_lblSupplem"& _ 
                        "ent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlMode_lblName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlMode_lblName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpScanServiceSetting_pnlMode_txtTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSc"& _ 
                        "anServiceSetting_pnlMode_txtTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSm"& _ 
                        "bSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSm"& _ 
                        "bSetting_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSm"& _ 
                        "bSetting_pnlDetail_grpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlDfsSetting_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSm"& _ 
                        "bSetting_pnlDetail_grpSetting_ctlDfsSetting_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlDfsSetting_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSm"& _ 
                        "bSetting_pnlDetail_grpSetting_ctlDfsSetting_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlDfsSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSm"& _ 
                        "bSetting_pnlDetail_grpSetting_ctlDfsSetting_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlDirectHosting_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSm"& _ 
                        "bSetting_pnlDetail_grpSetting_ctlDirectHosting_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlDirectHosting_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSm"& _ 
                        "bSetting_pnlDetail_grpSetting_ctlDirectHosting_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlDirectHosting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSm"& _ 
                        "bSetting_pnlDetail_grpSetting_ctlDirectHosting_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNetBiosName_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSm"& _ 
                        "bSetting_pnlDetail_grpSetting_ctlNetBiosName_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNetBiosName_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSm"& _ 
                        "bSetting_pnlDetail_grpSetting_ctlNetBiosName_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSmbSetting_pnlDetail_grpSetting_ctlNetBiosName_lblTitle_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_Network_MfpSm"& _ 
                        "bSetting_pnlDetail_grpSetting_ctlNetBiosName_lblTitle_Acs_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
