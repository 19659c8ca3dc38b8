' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): CEnumDefine.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine

   ''' <summary>
   ''' Enumerations shared by the host and its device plug-ins.
   ''' </summary>
   Public Class CEnumDefine

      ''' <summary>
      ''' The functions a host loads from and writes to a device. The plug-in's files name the
      ''' same function in several ways; those names are aliases with the same value, so a
      ''' LoadConfigList entry made under one name is found under all of them.
      ''' </summary>
      Public Enum EFunction
         All = 0
         ''' <summary>Device information (always read from a device)</summary>
         Device = 1
         ''' <summary>Address book</summary>
         Address = 2
         AddressSetting = Address
         eAbbreviation = Address
         USER_INFO = Address
         ''' <summary>Administrator (device) settings</summary>
         Admin = 3
         AdminSetting = Admin
         eAdmin = Admin
         ADMIN_SETTINGS = Admin
         DeviceSetting = Admin
         DeviceAdminSetting = Admin
         DeviceAdmin = Admin
         DEVICE_CONFIG_INFO = Admin
         Config = Admin
         ''' <summary>Authentication (users, tracks)</summary>
         Auth = 4
         AuthSetting = Auth
         eAuth = Auth
         ManagementFile = 5
         SecurityDetail = 6
         ImageOption = 7
         Box = 8
         OCRDictionary = 9
         UserAuthorization = 10
         UserAuthenticate = 11
         AccessRestriction = 12
         HistoryJob = 13
         TemplateBox = 14
      End Enum

      ''' <summary>
      ''' Where a function's data is taken from.
      ''' </summary>
      Public Enum ELoadOption
         LoadDevice = 0
      End Enum

   End Class

End Namespace
