Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_NotAscii() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_NotAscii", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_NotIpAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_NotIpAddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_NotYenZero() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_NotYenZero", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_NumericArea() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_NumericArea", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_OutofEnum() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_OutofEnum", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_OutSide() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_OutSide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_OverLength() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_OverLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_PasswordAgreement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_PasswordAgreement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_PasswordDuplicated() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_PasswordDuplicated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_PasswordNotMatch() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_PasswordNotMatch", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_ServerNameDuplicated() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_ServerNameDuplicated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_Tone() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_Tone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_TrackNameDuplicated() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_TrackNameDuplicated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_TrackNameNoEntry() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_TrackNameNoEntry", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_TrackNameWord() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_TrackNameWord", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_Unavailable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_Unavailable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_Unavailable_Used() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_Unavailable_Used", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_UnselectBool() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_UnselectBool", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_UnselectEnum() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_UnselectEnum", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_UnselectNumeric() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_UnselectNumeric", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_UserNameDuplicated() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_UserNameDuplicated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_UserNameWord() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ValidateError_UserNameWord", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WebDavServerSetting_SSL_Both() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WebDavServerSetting_SSL_Both", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WebDavServerSetting_SSL_None() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WebDavServerSetting_SSL_None", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WebDavServerSetting_SSL_Only() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WebDavServerSetting_SSL_Only", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Fri() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Fri", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Mon() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Mon", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Sat() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Sat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Sun() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Sun", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Thr() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Thr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Tue() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Tue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Wed() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WeekDay_Wed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WellUseON() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WellUseON", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WinsNodeType_B() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WinsNodeType_B", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WinsNodeType_H() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WinsNodeType_H", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WinsNodeType_M() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WinsNodeType_M", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WinsNodeType_P() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WinsNodeType_P", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WriteUserSecurityLevel_AuthPassword() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WriteUserSecurityLevel_AuthPassword", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WriteUserSecurityLevel_AuthPrivPassword() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WriteUserSecurityLevel_AuthPrivPassword", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WriteUserSecurityLevel_None() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_WriteUserSecurityLevel_None", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ZoomX() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ZoomX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ZoomY() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_ZoomY", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
