' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CEnumDefine.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

   ''' <summary>Device.Common.CEnumDefine</summary>
   <Serializable()>
   Public Class CEnumDefine


      <Serializable()>
      Public Enum AuthServerType
         ActiveDirectory = 0
         LDAP_ACTIVE_DIRECTORY = 1
         LDAP_OPEN_ICONICS = 2
         NDS = 3
         NTLMv1 = 4
         NTLMv2 = 5
         Ldap = 6
         NdsOverTcpIp = 7
      End Enum

      <Serializable()>
      Public Enum EEditFlag
         None = 0
         Add = 1
         Edit = 2
         Delete = 3
         Update = 4
         Modify = 5
         [Error] = 6
         AddDelete = 7
         all = 8
         NoEntry = 9
         Empty = 10
         Unchanged = 11
         NoEdit = 12
         NoChange = 13
         eAdd = 14
         NoModify = 15
         NOCHG = 16
         ChangeFaild = 17
         UnchangedEdit = 18
         NG = 19
         Modify_ = 20
         [MOD] = 21
         EDIT_FLAG_NO_ENTRY = 22
         Changed = 23
         eNONE = 24
         eDEL = 25
         RestoreDelete = 26
         Original = 27
         New_ = 28
         NORMAL = 29
         Errors = 30
         Entried = 31
         EmptyCanPaste = 32
         Edited = 33
         DELETED = 34
         ContentUpdate = 35
         eNotUse = 36
         eError = 37
         Unchecked = 38
         UNDEF = 39
         [NEW] = 40
         EDIT_FLAG_NONE = 41
         EDIT_FLAG_MODIFIED = 42
         EDIT_FLAG_DELETE = 43
         EDIT_FLAG_ADD = 44
         Disuse = 45
         DEL = 46
         eUpdate = 47
         eReplace = 48
         eReadOnly = 49
         eNormal = 50
         eDelete = 51
         TrackingError = 52
         Template = 53
         [SET] = 54
         SELECTED = 55
         Restore_Error = 56
         RegExpError = 57
         REFER = 58
         NewDelete = 59
         ModifyDelete = 60
         MODIFIED = 61
         LoadFormatError = 62
         IconImage = 63
         INIT = 64
         First = 65
         FieldError = 66
         Exist = 67
         EditPhoto = 68
         EditFlag_InsAfDl = 69
         EDIT_FLAG_SHIFTED_NONE = 70
         EDIT_FLAG_SHIFTED_MODIFY = 71
         DoNothing = 72
         DeletePhoto = 73
         DeleteByCancel = 74
         DUPLICATE = 75
         Change = 76
         CanNotEdit = 77
         CURRENT = 78
         CREATED = 79
         CHG = 80
         AddPhoto = 81
         AddByCancel = 82
         ADDED = 83
         項番エラー = 84
         項目数不一致エラー = 85
      End Enum

      <Serializable()>
      Public Enum FaxMarketAreaType
         Australia = 0
         ChinaPRC = 1
         Cnada = 2
         NewZealand = 3
         NorthAmerica = 4
         NorthChina = 5
         Taiwan = 6
         TextGermany = 7
         TextGermanyS = 8
         TextNorthAmerica = 9
         TextNorthAmericaS = 10
         TextSwednish = 11
         Thailand = 12
         USA = 13
      End Enum

      <Serializable()>
      Public Enum MarketAreaType
         mJapan = 0
         NonRestricted = 1
         North_America = 2
         Other = 3
      End Enum

      <Serializable()>
      Public Enum NumericType
         INT = 0
      End Enum

      <Serializable()>
      Public Enum SendGroupType
         All = 0
         Email = 1
         Fax = 2
         FaxGroup = 3
         File = 4
         INTERNET_FAX_SEND = 5
         Scan = 6
         SCAN_TO_SEND = 7
         ScanGroup = 8
      End Enum

      <Serializable()>
      Public Enum SendModeType
         Abbr = 0
         Box = 1
         BOXFOLDER = 2
         Email = 3
         Empty = 4
         Fax = 5
         Ftp = 6
         GroupAbbr = 7
         Ifax = 8
         INVALID_IPADDRESSFAX = 9
         INVALID_JSFAX = 10
         IP_FAX = 11
         IPAddressFax = 12
         NetworkFax = 13
         None = 14
         SCAN_TO_LOCAL_HDD = 15
         SCAN_To_NETWORK_FOLDER = 16
         SCAN_TO_NETWORK_WebDAV = 17
         SCANSAVE = 18
         SendToScanToFax = 19
         SipFax = 20
         Smb = 21
         SpeedDial = 22
         WebDav = 23
      End Enum

      <Serializable()>
      Public Enum TargetModelType
         Common = 0
         Color = 1
         bizhub = 2
         BW = 3
         MediumSize = 4
         Monochrome = 5
      End Enum

      <Serializable()>
      Public Enum UnitType
         INCH_DECIMAL = 0
         INCH_FRACTIONS = 1
         MILLI = 2
         UnitTypeMetric = 3
      End Enum
   End Class

End Namespace
