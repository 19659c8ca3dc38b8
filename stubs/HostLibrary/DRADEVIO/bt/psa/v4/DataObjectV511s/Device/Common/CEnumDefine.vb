' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CEnumDefine.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

   <Serializable()>
   Public Class CEnumDefine

      ''' <summary>True for the flags that mark an item as failed validation.</summary>
      Friend Shared Function IsErrorFlag(ByVal flag As EEditFlag) As Boolean
         Select Case flag
            Case EEditFlag.Error, EEditFlag.Errors, EEditFlag.eError, EEditFlag.TrackingError, _
                 EEditFlag.RegExpError, EEditFlag.LoadFormatError, EEditFlag.Restore_Error, _
                 EEditFlag.DUPLICATE, EEditFlag.ChangeFaild, EEditFlag.項番エラー, EEditFlag.項目数不一致エラー
               Return True
         End Select
         Return False
      End Function

      ''' <summary>True for the flags that mark an item as deleted.</summary>
      Friend Shared Function IsDeleteFlag(ByVal flag As EEditFlag) As Boolean
         Select Case flag
            Case EEditFlag.Delete, EEditFlag.DELETED, EEditFlag.DEL, EEditFlag.eDEL, EEditFlag.eDelete, _
                 EEditFlag.EDIT_FLAG_DELETE, EEditFlag.ModifyDelete
               Return True
         End Select
         Return False
      End Function

      ''' <summary>True for the flags of a slot that holds no entry (empty, not used or deleted).</summary>
      Friend Shared Function IsEmptyFlag(ByVal flag As EEditFlag) As Boolean
         Select Case flag
            Case EEditFlag.AddDelete, EEditFlag.NoEntry, EEditFlag.EDIT_FLAG_NO_ENTRY, EEditFlag.Empty, _
                 EEditFlag.EmptyCanPaste, EEditFlag.eNotUse, _
                 EEditFlag.RestoreDelete, EEditFlag.NewDelete, EEditFlag.DeleteByCancel
               Return True
         End Select
         Return IsDeleteFlag(flag)
      End Function

      ''' <summary>True for the flags of an item that is as it was read (not added, edited or deleted).</summary>
      Friend Shared Function IsUnchangedFlag(ByVal flag As EEditFlag) As Boolean
         Select Case flag
            Case EEditFlag.None, EEditFlag.eNone, EEditFlag.EDIT_FLAG_NONE, EEditFlag.EDIT_FLAG_SHIFTED_NONE, _
                 EEditFlag.NoEdit, EEditFlag.NoChange, EEditFlag.NoModify, EEditFlag.Unchanged, EEditFlag.NOCHG, _
                 EEditFlag.REFER, EEditFlag.Entried, EEditFlag.DoNothing, EEditFlag.Exist, EEditFlag.INIT, EEditFlag.First, _
                 EEditFlag.CanNotEdit, EEditFlag.AddDelete, EEditFlag.NoEntry, EEditFlag.EDIT_FLAG_NO_ENTRY, _
                 EEditFlag.Empty, EEditFlag.EmptyCanPaste
               Return True
         End Select
         Return False
      End Function

      ''' <summary>The send mode a SendMode text names ("Email", "Fax", "Abbr" ...); None when it names none.</summary>
      Friend Shared Function ToSendModeType(ByVal strSendMode As String) As SendModeType
         Dim result As SendModeType
         If strSendMode <> "" AndAlso [Enum].TryParse(strSendMode, True, result) Then Return result
         Return SendModeType.None
      End Function

      ''' <summary>The send group a SendGroup text names ("Fax", "Scan" ...); All when it names none.</summary>
      Friend Shared Function ToSendGroupType(ByVal strSendGroup As String) As SendGroupType
         Dim result As SendGroupType
         If strSendGroup <> "" AndAlso [Enum].TryParse(strSendGroup, True, result) Then Return result
         Return SendGroupType.All
      End Function

      ''' <summary>The target model a Model text names ("Color", "Monochrome" ...); Common when it names none.</summary>
      Friend Shared Function ToTargetModelType(ByVal strModel As String) As TargetModelType
         Dim result As TargetModelType
         If strModel <> "" AndAlso [Enum].TryParse(strModel, True, result) Then Return result
         Return TargetModelType.Common
      End Function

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

      ''' <summary>Edit flags. The status names that the lists show (ADDED, MODIFIED, DELETED) are the values of
      ''' Add, Edit and Delete, and the program-key list's edited key (UnchangedEdit) is Edit; the user list's
      ''' unchanged user (REFER) is the value that the card imports offer as NoChange and Disuse, and its changed user (CHANGE) the one they set as Modify and ContentUpdate.
      ''' The admin panels' states (Original, Modify, NG) are the
      ''' administrator tree's Unchanged, Changed and ChangeFaild, which the error list gives as eNormal and
      ''' eReadOnly, the write button reads as Change and FieldError, and the status column shows as CURRENT;
      ''' a node the tree does not check keeps All (Unchecked). The speed-dial list's entry as read (Entried) and
      ''' empty slot (EmptyCanPaste) are the values a load and the local file give them: None and AddDelete; so are the
      ''' authentication server list's server as read (NoModify) and empty slot (NoEntry), and the servers it adds (New_)
      ''' and changes (Modify_) are the Add and Modify that the write reads. The title list's title as read (EDIT_FLAG_NONE)
      ''' and empty slot (EDIT_FLAG_NO_ENTRY) are None and AddDelete, and the page-name list's empty slot (MOD) is AddDelete
      ''' (a registered page name reads NOCHG); the titles and page names these lists add (EDIT_FLAG_ADD, NEW), edit
      ''' (EDIT_FLAG_MODIFIED, UNDEF) and delete (EDIT_FLAG_DELETE, DEL) are Add, Edit and Delete.</summary>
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
         NoEntry = AddDelete
         Empty = 10
         Unchanged = 11
         NoEdit = 12
         NoChange = 13
         eAdd = 14
         NoModify = None
         NOCHG = 16
         ChangeFaild = 17
         UnchangedEdit = Edit
         NG = ChangeFaild
         Modify_ = Modify
         [MOD] = AddDelete
         EDIT_FLAG_NO_ENTRY = AddDelete
         Changed = Modify
         eNONE = 24
         eDEL = 25
         RestoreDelete = 26
         Original = Unchanged
         New_ = Add
         NORMAL = 29
         Errors = 30
         Entried = None
         EmptyCanPaste = AddDelete
         Edited = 33
         DELETED = Delete
         ContentUpdate = Modify
         eNotUse = 36
         eError = 37
         Unchecked = all
         UNDEF = Edit
         [NEW] = Add
         EDIT_FLAG_NONE = None
         EDIT_FLAG_MODIFIED = Edit
         EDIT_FLAG_DELETE = Delete
         EDIT_FLAG_ADD = Add
         Disuse = NoChange
         DEL = Delete
         eUpdate = 47
         eReplace = 48
         eReadOnly = ChangeFaild
         eNormal = Unchanged
         eDelete = 51
         TrackingError = 52
         Template = 53
         [SET] = 54
         SELECTED = 55
         Restore_Error = 56
         RegExpError = 57
         REFER = NoChange
         NewDelete = 59
         ModifyDelete = 60
         MODIFIED = Edit
         LoadFormatError = 62
         IconImage = 63
         INIT = 64
         First = 65
         FieldError = ChangeFaild
         Exist = 67
         EditPhoto = 68
         EditFlag_InsAfDl = 69
         EDIT_FLAG_SHIFTED_NONE = 70
         EDIT_FLAG_SHIFTED_MODIFY = 71
         DoNothing = 72
         DeletePhoto = 73
         DeleteByCancel = 74
         DUPLICATE = 75
         Change = Modify
         CanNotEdit = 77
         CURRENT = Modify
         CREATED = 79
         CHG = 80
         AddPhoto = 81
         AddByCancel = 82
         ADDED = Add
         項番エラー = 84
         項目数不一致エラー = 85
      End Enum

      Public Enum FaxMarketAreaType
         Other = 0
         Australia = 1
         ChinaPRC = 2
         Cnada = 3
         NewZealand = 4
         NorthAmerica = 5
         NorthChina = 6
         Taiwan = 7
         TextGermany = 8
         TextGermanyS = 9
         TextNorthAmerica = 10
         TextNorthAmericaS = 11
         TextSwednish = 12
         Thailand = 13
         USA = 14
      End Enum

      Public Enum MarketAreaType
         mJapan = 0
         NonRestricted = 1
         North_America = 2
         Other = 3
      End Enum

      Public Enum NumericType
         INT = 0
      End Enum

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

      Public Enum SendModeType
         Email = 0
         Ftp = 1
         Smb = 2
         Fax = 3
         Box = 4
         Ifax = 5
         Abbr = 6
         GroupAbbr = 7
         NetworkFax = 8
         None = 9
         SCANSAVE = 10
         SendToScanToFax = 11
         SipFax = 13
         IPAddressFax = 14
         WebDav = 15
         BOXFOLDER = Box
         SCAN_TO_LOCAL_HDD = Box
         SCAN_To_NETWORK_FOLDER = Smb
         SCAN_TO_NETWORK_WebDAV = WebDav
         SpeedDial = Abbr
         Empty = None
         INVALID_JSFAX = SipFax
         INVALID_IPADDRESSFAX = IPAddressFax
         IP_FAX = IPAddressFax
      End Enum

      Public Enum TargetModelType
         Common = 0
         Color = 1
         Monochrome = 2
         bizhub = 3
         MediumSize = 4
         BW = Monochrome
      End Enum

      Public Enum UnitType
         INCH_DECIMAL = 0
         INCH_FRACTIONS = 1
         MILLI = 2
         UnitTypeMetric = 3
      End Enum
   End Class

End Namespace
