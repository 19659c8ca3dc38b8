Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ReceiveType_Manual() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ReceiveType_Manual", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Referlicence_Name_Group() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Referlicence_Name_Group", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Referlicence_Name_Group_Address() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Referlicence_Name_Group_Address", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Referlicence_Name_Group_Level() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Referlicence_Name_Group_Level", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Referlicence_Name_Level() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Referlicence_Name_Level", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Rti_InSide() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Rti_InSide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Rti_Off() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Rti_Off", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Rti_OutSide() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Rti_OutSide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SavePowerKey_LowPower() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SavePowerKey_LowPower", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SavePowerKey_SleepMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SavePowerKey_SleepMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanFaxType_Compact_Xps() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanFaxType_Compact_Xps", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanFaxType_Pdf() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanFaxType_Pdf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanFaxType_Xps() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanFaxType_Xps", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_CompactPdf() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_CompactPdf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_150_150() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_150_150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_200_100() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_200_100", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_200_100_Mosel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_200_100_Mosel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_200_200() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_200_200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_200_200_Mosel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_200_200_Mosel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_200_400() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_200_400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_300_300() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_300_300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_300_300_Mosel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_300_300_Mosel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_400_400() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_400_400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_400_400_Mosel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_400_400_Mosel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_600_600() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_600_600", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_600_600_Mosel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Dpi_600_600_Mosel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Jpeg() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Jpeg", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Other() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ScanType_Other", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Searchablepdf() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Searchablepdf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Aa() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Aa", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Abc() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Abc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ascii() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ascii", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Def() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Def", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ghi() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ghi", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ha() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ha", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Jkl() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Jkl", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_JpOther() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_JpOther", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ka() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ka", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ma() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ma", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Mno() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Mno", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Na() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Na", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_NoSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_NoSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Other() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Other", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Prqs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Prqs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_RaWa() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_RaWa", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Sa() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Sa", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ta() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ta", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Tuv() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Tuv", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Wxyz() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Wxyz", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ya() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SearchKey_Ya", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityLevel_High() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityLevel_High", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityLevel_Highest() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityLevel_Highest", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityLevel_Low() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityLevel_Low", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityLevel_Lowest() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityLevel_Lowest", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityLevel_Middle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityLevel_Middle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityNormal() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityNormal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityProtocol() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityProtocol", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityStrong() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SecurityStrong", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendGroup_DoNotCare() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendGroup_DoNotCare", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendGroup_Fax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendGroup_Fax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendGroup_Scan() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendGroup_Scan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Abbr() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Abbr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Both() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Both", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Box() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Box", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_BoxBody() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_BoxBody", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_BoxFiery() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_BoxFiery", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Email() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Email", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Fax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Fax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Ftp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Ftp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_GroupAbbr() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_GroupAbbr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Ifax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Ifax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_IPAddressFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_IPAddressFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_None() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_None", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_NoRegistered() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_NoRegistered", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Off() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Off", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_PopBeforeSmtp() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_PopBeforeSmtp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_SipFax() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_SipFax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Smb() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_Smb", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_SmtpAuthentication() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_SmtpAuthentication", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_UniversalSend() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_UniversalSend", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_WebDav() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SendMode_WebDav", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ServerAuthenticationMethod_DynamicAuth() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ServerAuthenticationMethod_DynamicAuth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ServerAuthenticationMethod_SetValue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ServerAuthenticationMethod_SetValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ServerAuthenticationMethod_UserAuth() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ServerAuthenticationMethod_UserAuth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ServerType_ActiveDirectory() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ServerType_ActiveDirectory", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ServerType_Nds() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ServerType_Nds", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ServerType_Ntlm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ServerType_Ntlm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M7() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M7", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M8() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M8", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M9() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_M9", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P2", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
