Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeUserAssignPanel_lblUserMinValue_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeU" & _
                        "serAssignPanel_lblUserMinValue_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_btnLog_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteCompletePanel_btnLog_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_btnLog_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteCompletePanel_btnLog_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_lblResult_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteCompletePanel_lblResult_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_lblResult_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteCompletePanel_lblResult_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_pnlResult_Label3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteCompletePanel_pnlResult_Label3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_pnlResult_Label3_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteCompletePanel_pnlResult_Label3_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_pnlResult_lblAuthMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteCompletePanel_pnlResult_lblAuthMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteCompletePanel_pnlResult_lblAuthMode_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteCompletePanel_pnlResult_lblAuthMode_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteProgressPanel_lblDescription() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteProgressPanel_lblDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteProgressPanel_lblDescription_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteProgressPanel_lblDescription_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteStartPanel_Label1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteStartPanel_Label1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteStartPanel_Label1_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteStartPanel_Label1_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteStartPanel_Label3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteStartPanel_Label3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteStartPanel_Label3_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteStartPanel_Label3_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteStartPanel_lblAuthMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteStartPanel_lblAuthMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeWriteStartPanel_lblAuthMode_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ChangeAuthModeW" & _
                        "riteStartPanel_lblAuthMode_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ColTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_ColTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_btnBack_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlF" & _
                        "ooter_No_btnBack_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_btnBack_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlF" & _
                        "ooter_No_btnBack_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_btnCancel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlF" & _
                        "ooter_No_btnCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_btnCancel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlF" & _
                        "ooter_No_btnCancel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_btnNext_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlF" & _
                        "ooter_No_btnNext_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_btnNext_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlF" & _
                        "ooter_No_btnNext_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_lnkHelp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlF" & _
                        "ooter_No_lnkHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlFooter_No_lnkHelp_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlF" & _
                        "ooter_No_lnkHelp_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlHeader_No_lblProcess_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlH" & _
                        "eader_No_lblProcess_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlHeader_No_lblProcess_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlH" & _
                        "eader_No_lblProcess_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlHeader_No_lblTitle_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlH" & _
                        "eader_No_lblTitle_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlHeader_No_lblTitle_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_FWizardMain_pnlH" & _
                        "eader_No_lblTitle_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_Title_SelectNewMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_Title_SelectNewMo" & _
                        "de", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_Title_SettingValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_Title_SettingValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_Title_WizardComplete() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_Title_WizardComplete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_Title_WizardStart() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_Title_WizardStart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_Title_WriteStart() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_Title_WriteStart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_Title_Writting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeAuthMode_Title_Writting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_btnBack_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_btnBack_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_btnCancel_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_btnCancel_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_btnNext_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_btnNext_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_btnLog_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_btnLog_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_btnLog_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_btnLog_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_lblResult_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_lblResult_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_lblResult_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_lblResult_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpTrack", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack_lblTrackAfter() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpTrack_lblTrackAfter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack_lblTrackAfter_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpTrack_lblTrackAfter_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack_lblTrackAfterCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpTrack_lblTrackAfterCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack_lblTrackAfterCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpTrack_lblTrackAfterCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack_lblTrackBefore() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpTrack_lblTrackBefore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack_lblTrackBefore_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpTrack_lblTrackBefore_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack_lblTrackBeforeCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpTrack_lblTrackBeforeCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack_lblTrackBeforeCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpTrack_lblTrackBeforeCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack_lblTrackCountRange_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpTrack_lblTrackCountRange_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpTrack_lblTrackCountRange_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpTrack_lblTrackCountRange_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpUser() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpUser", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpUser_lblUserAfter() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpUser_lblUserAfter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpUser_lblUserAfter_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpUser_lblUserAfter_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpUser_lblUserAfterCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpUser_lblUserAfterCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpUser_lblUserAfterCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpUser_lblUserAfterCount_No_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpUser_lblUserBefore() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpUser_lblUserBefore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpUser_lblUserBefore_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpUser_lblUserBefore_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpUser_lblUserBeforeCount_No() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpUser_lblUserBeforeCount_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterAreaCompletePanel_pnlResult_grpUser_lblUserBeforeCount_No_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_Main_ChangeCounterArea_ChangeCounterA" & _
                        "reaCompletePanel_pnlResult_grpUser_lblUserBeforeCount_No_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
