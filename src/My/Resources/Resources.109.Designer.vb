Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P7() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P8() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P8", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P9() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Sharpness_P9", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_10x15() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_10x15", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_11_17() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_11_17", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_11x14() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_11x14", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_11x15() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_11x15", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_13x18() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_13x18", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_13x18cm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_13x18cm", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_16K() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_16K", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_16K_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_16K_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_16K_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_16K_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_16K_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_16K_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_16K_4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_16K_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_16K_5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_16K_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_512_812() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_512_812", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_714_1012() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_714_1012", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8_13() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8_13", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_812_11() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_812_11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_812_14() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_812_14", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8K() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8K", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8K_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8K_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8K_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8K_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8K_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8K_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8K_4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8K_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8K_5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_8K_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_9x13() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_9x13", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_9x13cm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_9x13cm", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A3Index() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A3Index", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A3Wide() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A3Wide", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A4Index() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A4Index", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A4Wide() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A4Wide", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A5Wide() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A5Wide", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_A6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B4Index() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B4Index", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B4Wide() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B4Wide", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B5_ISO() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B5_ISO", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B5Index() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B5Index", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B5Wide() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B5Wide", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_B6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Custom() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Custom", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_EnvB5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_EnvB5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_EnvC5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_EnvC5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_EnvCom10() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_EnvCom10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_EnvDL() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_EnvDL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_EnvMonarch() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_EnvMonarch", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_eSize() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_eSize", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Fls1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Fls1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Fls2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Fls2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Fls3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Fls3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Fls4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Fls4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Fls5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Fls5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Fls6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Fls6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Folio() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Folio", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Foolscap() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Foolscap", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_GovermentLegal() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_GovermentLegal", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_GovermentLetter() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_GovermentLetter", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In11x17() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In11x17", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In11x17Wide() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In11x17Wide", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In12x18() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In12x18", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In225x325() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In225x325", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In3x5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In3x5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In4x6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In4x6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In4x6_Inch() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In4x6_Inch", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In4x6_mm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In4x6_mm", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In5_1_2x8_1_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In5_1_2x8_1_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In5_1_2x8_1_2Wide() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In5_1_2x8_1_2Wide", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In7_1_4x10_1_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In7_1_4x10_1_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_2x11() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_2x11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_2x11Index() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_2x11Index", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_2x11Wide() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_2x11Wide", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_2x13_1_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_2x13_1_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_2x14() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_2x14", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_2x14Index() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_2x14Index", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_8x13_1_4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_In8_1_8x13_1_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_JapanesePostCard() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_JapanesePostCard", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_JapanesePostCard_D() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_JapanesePostCard_D", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_JpPostCard() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_JpPostCard", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_kai16() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_kai16", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_kai32() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_kai32", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Letter_Legal() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Letter_Legal", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_lSize() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_lSize", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_PhotoE() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_PhotoE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_PhotoL() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_PhotoL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_PostCard4x6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_PostCard4x6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_SPFolio() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_SPFolio", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_UKQuarto() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_UKQuarto", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Unknown() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SizeCode_Unknown", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SmimeEncryption_AES_128() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_SmimeEncryption_AES_128", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
