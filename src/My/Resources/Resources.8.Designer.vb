Option Strict On
Option Explicit On


Namespace My.Resources
	
	Partial Friend Module Resources
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavEnable() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavEnable", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavHost() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavHost", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavPort() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavPort", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavServerEnable() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavServerEnable", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavServerPassword() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavServerPassword", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavServerSSL() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavServerSSL", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavTimeout() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavTimeout", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavUser() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebDavUser", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebServiceFriendlyName() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebServiceFriendlyName", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebServicePublicationService() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebServicePublicationService", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebServiceSSLEnable() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WebServiceSSLEnable", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerEnable() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerEnable", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerFri() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerFri", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerLunchTimeOff() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerLunchTimeOff", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerMon() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerMon", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerOverTimeEnable() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerOverTimeEnable", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerOverTimePassword() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerOverTimePassword", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerSat() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerSat", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerSetting() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerSetting", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerSun() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerSun", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerThu() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerThu", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerTue() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerTue", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerWed() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WeeklyTimerWed", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WinsAutoObtainSetting() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WinsAutoObtainSetting", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WinsEnable() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WinsEnable", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WinsNodeTypeSetting() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WinsNodeTypeSetting", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WithPrint() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WithPrint", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WorkGroup() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WorkGroup", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WorkingDaySetting() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_WorkingDaySetting", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_Zoom() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnName_Zoom", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnTitleName_Basic() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnTitleName_Basic", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnTitleName_Common() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnTitleName_Common", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnTitleName_Fax() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnTitleName_Fax", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnTitleName_Original() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnTitleName_Original", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnTitleName_Other() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ColumnTitleName_Other", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Combination_Ng() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Combination_Ng", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Combination_Ok() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Combination_Ok", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CommLine_1() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CommLine_1", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CommLine_2() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CommLine_2", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CommLine_None() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CommLine_None", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompactPdfQuality_High() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompactPdfQuality_High", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompactPdfQuality_Low() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompactPdfQuality_Low", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompactPdfQuality_Standard() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompactPdfQuality_Standard", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompatibleSetting_CiajMode() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompatibleSetting_CiajMode", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompatibleSetting_NecMode() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompatibleSetting_NecMode", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Complete_Write_NewAuthMode() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Complete_Write_NewAuthMode", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompleteExport() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompleteExport", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompleteImport() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompleteImport", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompressJpeg_High() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompressJpeg_High", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompressJpeg_Low() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompressJpeg_Low", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompressJpeg_Standard() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompressJpeg_Standard", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompressMono_Mh() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompressMono_Mh", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompressMono_Mmr() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompressMono_Mmr", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompressMono_Mr() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_CompressMono_Mr", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ConnectDisabled() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ConnectDisabled", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ConnectEnabled() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ConnectEnabled", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ContinuationOperation() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ContinuationOperation", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ctlOverLay_D_AmountAdjustLR_DispItem() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ctlOverLay_D_AmountAdjustLR_DispItem", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ctlOverLay_D_AmountAdjustTB_DispItem() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ctlOverLay_D_AmountAdjustTB_DispItem", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ctlOverLay_P_AmountAdjustLR_DispItem() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ctlOverLay_P_AmountAdjustLR_DispItem", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ctlOverLay_P_AmountAdjustTB_DispItem() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ctlOverLay_P_AmountAdjustTB_DispItem", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ctlOverLay_S_AmountAdjustLR_DispItem() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ctlOverLay_S_AmountAdjustLR_DispItem", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ctlOverLay_S_AmountAdjustTB_DispItem() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ctlOverLay_S_AmountAdjustTB_DispItem", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComCharacterSizePoint10() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComCharacterSizePoint10", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComCharacterSizePoint12() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComCharacterSizePoint12", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComCharacterSizePoint14() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComCharacterSizePoint14", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComCharacterSizePoint8() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComCharacterSizePoint8", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorBlack() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorBlack", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorBlue() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorBlue", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorCyan() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorCyan", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorGreen() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorGreen", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorMagenta() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorMagenta", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorRed() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorRed", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorYellow() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComColorYellow", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComDateType1() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComDateType1", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComDateType2() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComDateType2", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComDateType3() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComDateType3", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComDateType4() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComDateType4", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComDateType5() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComDateType5", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComHorizontalDirectionBottom() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComHorizontalDirectionBottom", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComHorizontalDirectionLeft() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComHorizontalDirectionLeft", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComHorizontalDirectionNone() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComHorizontalDirectionNone", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComHorizontalDirectionRight() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComHorizontalDirectionRight", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionCenterBottom() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionCenterBottom", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionCenterCenter() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionCenterCenter", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionCenterTop() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionCenterTop", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionLeftBottom() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionLeftBottom", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionLeftCenter() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionLeftCenter", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionLeftTop() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionLeftTop", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionRightBottom() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionRightBottom", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionRightCenter() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionRightCenter", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionRightTop() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComPositionRightTop", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComTimeType1() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComTimeType1", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComTimeType2() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComTimeType2", resourceCulture)
			End Get
		End Property
		
		Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComTimeTypeOff() As String
			Get
				Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_DateStampComTimeTypeOff", resourceCulture)
			End Get
		End Property
	End Module
End Namespace
