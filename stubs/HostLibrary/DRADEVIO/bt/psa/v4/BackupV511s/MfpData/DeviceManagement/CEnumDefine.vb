' Stand-in for the host library DRADEVIO.bt.psa.v4.BackupV511s (encrypted device files): MfpData.DeviceManagement.CEnumDefine.
Namespace DRADEVIO.bt.psa.v4.BackupV511s.MfpData.DeviceManagement

   ''' <summary>
   ''' The enumerations of the device information kept in a file. They carry the same names as
   ''' InterfaceDefine.CEnumDefine, since values are carried over by name.
   ''' </summary>
   Public Class CEnumDefine

      Public Enum EFunction
         All = 0
         Device = 1
         Address = 2
         AddressSetting = Address
         eAbbreviation = Address
         USER_INFO = Address
         Admin = 3
         AdminSetting = Admin
         eAdmin = Admin
         ADMIN_SETTINGS = Admin
         DeviceSetting = Admin
         DeviceAdminSetting = Admin
         DeviceAdmin = Admin
         DEVICE_CONFIG_INFO = Admin
         Config = Admin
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

      Public Enum ELoadOption
         LoadDevice = 0
      End Enum

   End Class

End Namespace
