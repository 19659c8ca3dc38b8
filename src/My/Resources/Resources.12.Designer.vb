Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnBack_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnBack_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnBack_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnBack_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnNext_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnNext_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnNext_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_btnNext_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_LinkLabel1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_LinkLabel1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_LinkLabel1_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlFooter_No_LinkLabel1_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlHeader_No_lblProcess_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlHeader_No_lblProcess_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlHeader_No_lblTitle_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_AuthRestoreWizard_pnlHeader_No_lblTitle_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_btnBack_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_btnBack_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_btnCancel_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_btnCancel_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_btnComplete_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_btnComplete_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_btnNext_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_btnNext_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_Title_ErrorPosition() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_Title_ErrorPosition", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_Title_Restore() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_Title_Restore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_Title_Restoring() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_Title_Restoring", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_Title_WizardComplete() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_Title_WizardComplete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_TrackCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_TrackCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_UserCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_UserCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_WarningMsg_CanRestoreAuthDevice() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_WarningMsg_CanRestoreAuthDevice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_WarningMsg_CanRestoreReferLicence() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_WarningMsg_CanRestoreReferLicence", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_WarningMsg_CanRestoreUserAuthData() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_WarningMsg_CanRestoreUserAuthData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_WarningMsg_DeviceAuthMethod() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_WarningMsg_DeviceAuthMethod", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_WarningMsg_SecurityLevel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_AuthRestore_WarningMsg_SecurityLevel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_btnBack_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_btnBack_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_btnCancel_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_btnCancel_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_btnNext_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_btnNext_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_lblAuthMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_lblAuthMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_lblAuthMode_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_lblAuthMode_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_lblListView_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_lblListView_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_lblListView_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeSelectModePanel_lblListView_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeStartPanel_lblDescription() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeStartPanel_lblDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeStartPanel_lblDescription_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeStartPanel_lblDescription_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackAfter() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackAfter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackAfter_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackAfter_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackAfterCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackAfterCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackAfterCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackAfterCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackBefore() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackBefore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackBefore_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackBefore_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackBeforeCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackBeforeCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackBeforeCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackBeforeCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackCountRange_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackCountRange_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackCountRange_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpTrack_lblTrackCountRange_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserAfter() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserAfter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserAfter_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserAfter_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserAfterCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserAfterCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserAfterCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserAfterCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserBefore() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserBefore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserBefore_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserBefore_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserBeforeCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserBeforeCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserBeforeCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserBeforeCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserCountRange_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserCountRange_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserCountRange_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_grpUser_lblUserCountRange_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_Label1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_Label1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_Label1_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_Label1_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblMaxEntry() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblMaxEntry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblMaxEntry_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblMaxEntry_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblMaxEntryCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblMaxEntryCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblMaxEntryCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblMaxEntryCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserCountSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserCountSetting_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserCountSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserCountSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMaxValue_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMaxValue_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMaxValue_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMaxValue_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMinValue_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMinValue_No", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
