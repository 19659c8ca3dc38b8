' Turns the validation errors found in a device's administrator settings into error entries for
' the settings screen. setErrorItems walks a two-level list of ErrorListItem objects. For each
' item it reads the category, then the field within that category, and picks a
' CConst.TypeAdminSetting control for it. For list fields the control may instead depend on the
' item's array position, or on a day name, operation type, access right or access type read from
' the matching entry in the device settings. setErrorItem and setErrorItemIpSecEnableSetting build
' CErrorItem records and append them to the AdminErrorList of the shared CParameterInfo, so
' entries pile up in the order items are visited. GetDuplicateItemName supplies the localized
' names that those builders join into a bracketed detail list, and fields with no chosen control
' leave no entry at all.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed

Namespace GUI.MdiChild.AdminSetting.Common.ErrorList
    ''' <summary>List of class for Message on Screen (ErrorList).</summary>
    Public Class CErrorControl
        ''' <summary>Set Error Item.</summary>
        Public Shared Sub setErrorItems(ByVal objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, _
                                        ByVal objErrorCategoryList As ArrayList, _
                                        ByVal objParameterInfo As CParameterInfo)
            ' Entry point for the whole file. objErrorCategoryList must hold ArrayList groups
            ' whose elements are ErrorListItem objects. objParameterInfo must expose an
            ' AdminErrorList to append to. objDeviceAdminSetting is read only in the weekly timer,
            ' IPP operation and SNMP community and user branches, where a list entry's text
            ' decides the control. Nothing is cleared before the loops, so calling this twice with
            ' the same objParameterInfo leaves the entries of both calls in AdminErrorList.
            Dim intCnt1 As Integer
            ' Holds the current group of items; it is replaced on each outer pass and never
            ' written to.
            Dim objCategoryList As ArrayList
            Dim intCnt2 As Integer
            ' The item being routed. The same object is handed to the builders, which take its
            ' array position, status, format pattern value and duplicate list from it.
            Dim objErrorListItem As ErrorListItem

            ' Outer pass over the groups. An empty outer list or an empty group adds nothing,
            ' since a For running from 0 To -1 executes no pass.
            For intCnt1 = 0 To objErrorCategoryList.Count - 1
                ' A group that is not an ArrayList makes this cast throw. That ends the run, and
                ' entries already appended for earlier items stay in AdminErrorList.
                objCategoryList = CType(objErrorCategoryList(intCnt1), ArrayList)
                ' Only the item's own category and field decide its control; the group it sits in
                ' is never consulted, so how items are split into groups affects only the order of
                ' the resulting entries.
                For intCnt2 = 0 To objCategoryList.Count - 1
                    ' Inside the With block below, bare members such as .ErrorCatecory and
                    ' .ErrorArrayPoint refer to this item until a nested With switches the context
                    ' to a device setting entry.
                    objErrorListItem = CType(objCategoryList.Item(intCnt2), ErrorListItem)
                    With objErrorListItem
                        ' Two-level dispatch: the category decides which per-category field
                        ' property is read, and the field decides the control. A category with no
                        ' Case here, a field with no Case in its category, and every field listed
                        ' with only a Nothing remark all fall through without a call, so they add
                        ' no entry to AdminErrorList.
                        Select Case .ErrorCatecory
                            Case CATEGORY.SYSTEM
                                Select Case .ErrorItem_SYSTEM
                                    ' SYSTEM category. Only the corporate URL, info, online help
                                    ' URL, product help URL, site name, supply info, serial
                                    ' number, location and contact name fields reach a control.
                                    ' E-mail address, phone number, driver URL, utility link,
                                    ' every clock and time-zone field, and the contact and
                                    ' internal number are listed with no action.
                                    Case Fixed.SYSTEM.GeneralContact_CorpUrl
                                        ' Each call in these branches appends exactly one entry,
                                        ' whose AdminType is the control passed here and whose
                                        ' ItemIndex is the item's ErrorArrayPoint.
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlCorpURL)
                                    Case Fixed.SYSTEM.GeneralContact_EmailAddress
                                        ' Nothing.
                                    Case Fixed.SYSTEM.GeneralContact_Info
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSiteInfo)
                                    Case Fixed.SYSTEM.GeneralContact_OnlineHelpUrl
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlOnlineURL)
                                    Case Fixed.SYSTEM.GeneralContact_PhoneNumber
                                        ' Nothing.
                                    Case Fixed.SYSTEM.GeneralContact_DriverUrl
                                        ' Nothing.
                                    Case Fixed.SYSTEM.GeneralContact_ProductHelpUrl
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlProductURL)
                                    Case Fixed.SYSTEM.GeneralContact_SiteName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSiteName)
                                    Case Fixed.SYSTEM.GeneralContact_SupplyInfo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSupplyInfo)
                                    Case Fixed.SYSTEM.GeneralContact_UtilityLink
                                        ' Nothing.
                                    Case Fixed.SYSTEM.SerialNumber
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSerialNumber)
                                    ' The date, clock and time-zone fields of this category are
                                    ' matched only so that they do nothing, so an error on any of
                                    ' them is dropped at this point.
                                    Case Fixed.SYSTEM.Time_Day
                                        ' Nothing.
                                    Case Fixed.SYSTEM.Time_Hour
                                        ' Nothing.
                                    Case Fixed.SYSTEM.Time_Minute
                                        ' Nothing.
                                    Case Fixed.SYSTEM.Time_Month
                                        ' Nothing.
                                    Case Fixed.SYSTEM.Time_Second
                                        ' Nothing.
                                    Case Fixed.SYSTEM.Time_TimeZone2_GmtDirection
                                        ' Nothing.
                                    Case Fixed.SYSTEM.Time_TimeZone2_Hour
                                        ' Nothing.
                                    Case Fixed.SYSTEM.Time_TimeZone2_Minute
                                        ' Nothing.
                                    Case Fixed.SYSTEM.Time_Year
                                        ' Nothing.
                                    Case Fixed.SYSTEM.UserContact_Contact
                                        ' Nothing.
                                    Case Fixed.SYSTEM.UserContact_InternalNumber
                                        ' Nothing.
                                    Case Fixed.SYSTEM.UserContact_Location
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLocation)
                                    Case Fixed.SYSTEM.UserContact_Name
                                        ' A contact name error is shown on the device name
                                        ' control, while the location error just above goes to the
                                        ' location control.
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDeviceName)
                                End Select
                            ' ADMIN category: name, e-mail address and internal telephone each map
                            ' one-to-one onto an administrator control, and any other ADMIN field
                            ' adds nothing.
                            Case CATEGORY.ADMIN
                                Select Case .ErrorItem_ADMIN
                                    Case ADMIN.Address
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlAdminEmail)
                                    Case ADMIN.InternalTelephone
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlAdminPhone)
                                    Case ADMIN.Name
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlAdminName)
                                End Select
                            ' SCAN category: only the JPEG, mono and compact PDF compression
                            ' settings and the TWAIN panel lock timeout have controls. Every
                            ' content, prefix, subject and suffix list field, including each
                            ' list's ArraySize and index entries, and the e-mail default content
                            ' and subject numbers are listed with no action.
                            Case CATEGORY.SCAN
                                Select Case .ErrorItem_SCAN
                                    Case SCAN.CompressJpeg
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlCompressJPEG)
                                    Case SCAN.CompressMono
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlCompressMono)
                                    Case SCAN.CompactPdfQuality
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlCompressCompactPDF)
                                    Case SCAN.ContentInfoList_ArraySize
                                        ' Nothing.
                                    Case SCAN.ContentInfoList_ContentInfo_Content
                                        ' Nothing.
                                    Case SCAN.ContentInfoList_ContentInfo_ContentNo
                                        ' Nothing.
                                    Case SCAN.ContentInfoList_ContentInfo_Entry
                                        ' Nothing.
                                    Case SCAN.Function_RealTwainDefault_PanelLockTimeOut
                                        ' The TWAIN default panel lock timeout is the only field
                                        ' from the scan function group that reaches the screen.
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlTwainLockTime)
                                    Case SCAN.PrefixInfoList_ArraySize
                                        ' Nothing.
                                    Case SCAN.PrefixInfoList_PrefixInfo_Index
                                        ' Nothing.
                                    Case SCAN.PrefixInfoList_PrefixInfo_Prefix
                                        ' Nothing.
                                    Case SCAN.ScanDefault_SendDetailMode_Email_ContentNo
                                        ' Nothing.
                                    Case SCAN.ScanDefault_SendDetailMode_Email_SubjectNo
                                        ' Nothing.
                                    Case SCAN.SubjectInfoList_ArraySize
                                        ' Nothing.
                                    Case SCAN.SubjectInfoList_SubjectInfo_Entry
                                        ' Nothing.
                                    Case SCAN.SubjectInfoList_SubjectInfo_SubjectNo
                                        ' Nothing.
                                    Case SCAN.SubjectInfoList_SubjectInfo_SubjectTitle
                                        ' Nothing.
                                    Case SCAN.SuffixInfoList_ArraySize
                                        ' Nothing.
                                    Case SCAN.SuffixInfoList_SuffixInfo_Index
                                        ' Nothing.
                                    Case SCAN.SuffixInfoList_SuffixInfo_Suffix
                                        ' Nothing.
                                End Select
                            ' FAX category: AutoCircuitChange, OuterTelephone_CallTime and
                            ' OuterTelephone_Sound all go to ctlAutoCircuitChange. Three failing
                            ' fields therefore give three entries with the same AdminType, each
                            ' carrying its own resource code and detail from its own item.
                            Case CATEGORY.FAX
                                Select Case .ErrorItem_FAX
                                    Case Fixed.FAX.CircuitParameter_AnsweringDevice
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlAnsweringDevice)
                                    Case Fixed.FAX.CircuitParameter_AutoCircuitChange
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlAutoCircuitChange)
                                    Case Fixed.FAX.CircuitParameter_CircuitMonitorSound_Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSoundEnable)
                                    Case Fixed.FAX.CircuitParameter_CircuitMonitorSound_Volume
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSoundVolume)
                                    Case Fixed.FAX.CircuitParameter_DialType
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDialType)
                                    Case Fixed.FAX.CircuitParameter_IntervalOfReDial
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIntervalOfRedial)
                                    Case Fixed.FAX.CircuitParameter_NumberOfReceive
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNumberOfReceive)
                                    Case Fixed.FAX.CircuitParameter_NumberOfReDial
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNumberOfRedial)
                                    ' The outside telephone call time and sound errors have no
                                    ' control of their own and are shown on the automatic circuit
                                    ' change control.
                                    Case Fixed.FAX.CircuitParameter_OuterTelephone_CallTime
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlAutoCircuitChange)
                                    Case Fixed.FAX.CircuitParameter_OuterTelephone_Sound
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlAutoCircuitChange)
                                    Case Fixed.FAX.CircuitParameter_ReceiveType
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReceiveType)
                                    ' From here on, the closed-receive, dial-in, forwarding,
                                    ' function, PBX, remote, report, resend and send/receive mode
                                    ' fields are listed with no action. Their validation errors
                                    ' never reach AdminErrorList through this method.
                                    Case Fixed.FAX.CloseReceive_CloseOn
                                        ' Nothing.
                                    Case Fixed.FAX.CloseReceive_Password
                                        ' Nothing.
                                    Case Fixed.FAX.DialIn_Enable
                                        ' Nothing.
                                    Case Fixed.FAX.DialIn_FaxNo
                                        ' Nothing.
                                    Case Fixed.FAX.DialIn_PcFaxNo
                                        ' Nothing.
                                    Case Fixed.FAX.DialIn_TelNo
                                        ' Nothing.
                                    Case Fixed.FAX.FaxID_ID
                                        ' The fax ID and the fax ID name go to separate controls.
                                        ' The multi-line fax ID further down uses its own control,
                                        ' ctlFaxIDMulti.
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlFaxID)
                                    Case Fixed.FAX.FaxID_Name
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlFaxIdName)
                                    Case Fixed.FAX.Forwarding_Condition
                                        ' Nothing.
                                    Case Fixed.FAX.Forwarding_LineType
                                        ' Nothing.
                                    Case Fixed.FAX.Forwarding_To
                                        ' Nothing.
                                    Case Fixed.FAX.Function_Bind
                                        ' Nothing.
                                    Case Fixed.FAX.Function_FCode
                                        ' Nothing.
                                    Case Fixed.FAX.Function_NameDisplay
                                        ' Nothing.
                                    Case Fixed.FAX.Function_NumberDisplay
                                        ' Nothing.
                                    Case Fixed.FAX.Information_Rti
                                        ' The RTI and TTI information fields each have a control.
                                        ' The print receivers name field of the same information
                                        ' group is among those ignored at the end of this
                                        ' category.
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlRtiInfo)
                                    Case Fixed.FAX.Information_Tti
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlTtiInfo)
                                    Case Fixed.FAX.MemoryReceive_ReceiveOn
                                        ' Nothing.
                                    Case Fixed.FAX.MultiLinesSetting_CircuitParameter_CircuitMonitorSound_Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSoundEnable2nd)
                                    Case Fixed.FAX.MultiLinesSetting_CircuitParameter_DialType
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDialType2nd)
                                    Case Fixed.FAX.MultiLinesSetting_CircuitParameter_NumberOfReceive
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNumberOfReceive2nd)
                                    Case Fixed.FAX.MultiLinesSetting_Function_NameDisplay
                                        ' Nothing.
                                    Case Fixed.FAX.MultiLinesSetting_Function_NumberDisplay
                                        ' Nothing.
                                    Case Fixed.FAX.MultiLinesSetting_Function_PcFaxSetting
                                        ' Nothing.
                                    Case Fixed.FAX.MultiLinesSetting_LineSetting_Line2Setting
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLine2Setting)
                                    Case Fixed.FAX.MultiLinesSetting_MultiLinesFaxID
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlFaxIDMulti)
                                    ' PBX, remote, report, resend and the many send/receive mode
                                    ' fields that follow produce no entry.
                                    Case Fixed.FAX.Pbx_Enable
                                        ' Nothing.
                                    Case Fixed.FAX.Pbx_OutlineAccessCode
                                        ' Nothing.
                                    Case Fixed.FAX.RemoteOn_Enable
                                        ' Nothing.
                                    Case Fixed.FAX.RemoteOn_No
                                        ' Nothing.
                                    Case Fixed.FAX.Report_Board
                                        ' Nothing.
                                    Case Fixed.FAX.Report_Broadcast
                                        ' Nothing.
                                    Case Fixed.FAX.Report_CommunicationList
                                        ' Nothing.
                                    Case Fixed.FAX.Report_Confidential
                                        ' Nothing.
                                    Case Fixed.FAX.Report_PcFaxError
                                        ' Nothing.
                                    Case Fixed.FAX.Report_RelayAccept
                                        ' Nothing.
                                    Case Fixed.FAX.Report_RelayResult
                                        ' Nothing.
                                    Case Fixed.FAX.Report_Result
                                        ' Nothing.
                                    Case Fixed.FAX.Report_Sequential
                                        ' Nothing.
                                    Case Fixed.FAX.Report_ShowSendResult
                                        ' Nothing.
                                    Case Fixed.FAX.Report_TimerReserve
                                        ' Nothing.
                                    Case Fixed.FAX.Resend_Enable
                                        ' Nothing.
                                    Case Fixed.FAX.Resend_KeepTime
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_AddressCheckDisplay
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_BoxError_Over4Digit
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_BoxError_UnregisteredBox
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_Copies
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_DeleteAfterPolling
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_DuplexPrint
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_FeedTray
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_InchPaper
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_MinimumMagnification
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_OutputTray
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_PageSplit
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_PaperSelect_SizeCode
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_PaperSelect_Type
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_PowerSave
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_ProhibitMultiSend
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_ReceiveMode
                                        ' Nothing.
                                    Case Fixed.FAX.SendReceiveMode_Refuse
                                        ' Nothing.
                                    Case Fixed.FAX.Information_PrintReceiversName,
                                         Fixed.FAX.SendReceiveMode_SendMode,
                                         Fixed.FAX.Forwarding_Kind,
                                         Fixed.FAX.Forwarding_TargetNo,
                                         Fixed.FAX.RemoteOn_NoEx
                                        ' Nothing.
                                End Select
                            ' POWER category: the low power value and the power save key map
                            ' one-to-one. The sleep mode enable flag and its value share
                            ' ctlSleepMode, so a sleep mode problem yields one entry per failing
                            ' field under that control.
                            Case CATEGORY.POWER
                                Select Case .ErrorItem_POWER
                                    Case POWER.LowPower_Value
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLowPowerValue)
                                    Case POWER.SavePowerKey
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSavePowerKey)
                                    Case POWER.SleepMode_Enable,
                                         POWER.SleepMode_Value
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSleepMode)
                                End Select
                            ' WEEKLY_TIMER category: lunch-time fields collapse onto one control,
                            ' both overtime fields onto another, and weekly timer list fields are
                            ' routed by the day name stored in the device settings rather than by
                            ' position.
                            Case CATEGORY.WEEKLY_TIMER
                                Select Case .ErrorItem_WEEKLY_TIMER
                                    Case WEEKLY_TIMER.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWeeklyTimerEnable)
                                    ' The lunch-time enable flag and its on and off hour and
                                    ' minute all report on ctlWeeklyTimerLunchTimeOff. An invalid
                                    ' lunch time therefore appears as one entry per failing field,
                                    ' all under that control.
                                    Case WEEKLY_TIMER.LunchTime_Enable,
                                         WEEKLY_TIMER.LunchTime_OnTime_Hour,
                                         WEEKLY_TIMER.LunchTime_OnTime_Minute,
                                         WEEKLY_TIMER.LunchTime_OffTime_Hour,
                                         WEEKLY_TIMER.LunchTime_OffTime_Minute
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff)
                                    ' The overtime enable flag and the overtime password share one
                                    ' control but remain separate entries.
                                    Case WEEKLY_TIMER.OverTime_Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWeeklyTimerOverTime)
                                    Case WEEKLY_TIMER.OverTime_Password
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWeeklyTimerOverTime)
                                    ' All seven list field variants, ArraySize included, go
                                    ' through the day lookup. An ArraySize error is thus also
                                    ' filed under whichever day its ErrorArrayPoint points at.
                                    Case WEEKLY_TIMER.WeeklyTimerSettingList_ArraySize,
                                         WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_Enable,
                                         WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_Week,
                                         WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_OnTime_Hour,
                                         WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_OnTime_Minute,
                                         WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_OffTime_Hour,
                                         WEEKLY_TIMER.WeeklyTimerSettingList_WeeklyTimerSetting_OffTime_Minute
                                        ' The With expression is evaluated in the outer context,
                                        ' so .ErrorArrayPoint here still comes from the
                                        ' ErrorListItem and selects the entry in the permanent
                                        ' weekly timer list. Inside the block, bare members refer
                                        ' to that entry, which is why objErrorListItem is passed
                                        ' by name. The position must be a valid index into that
                                        ' list. Example: ErrorArrayPoint 2 on an entry whose Week
                                        ' is "Wed" files the error under ctlWeeklyTimerWed.
                                        With objDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.Item(.ErrorArrayPoint)
                                            ' Only the seven texts "Mon" to "Sun" are matched. An
                                            ' entry whose Week holds any other text adds no error
                                            ' entry.
                                            Select Case .Week
                                                Case "Mon"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWeeklyTimerMon)
                                                Case "Tue"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWeeklyTimerTue)
                                                Case "Wed"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWeeklyTimerWed)
                                                Case "Thu"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWeeklyTimerThu)
                                                Case "Fri"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWeeklyTimerFri)
                                                Case "Sat"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWeeklyTimerSat)
                                                Case "Sun"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWeeklyTimerSun)
                                            End Select
                                        End With
                                End Select
                            ' WORKING_DAY_SETTING category: only the per-day enable flag maps to a
                            ' control. Year, month, day and list size errors are dropped.
                            Case CATEGORY.WORKING_DAY_SETTING
                                Select Case .ErrorItem_WORKING_DAY_SETTING
                                    Case WORKING_DAY_SETTING.Month
                                        ' Nothing.
                                    Case WORKING_DAY_SETTING.WorkingDaySettingList_ArraySize
                                        ' Nothing.
                                    Case WORKING_DAY_SETTING.WorkingDaySettingList_WorkingDay_Day
                                        ' Nothing.
                                    Case WORKING_DAY_SETTING.WorkingDaySettingList_WorkingDay_Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWorkingDaySettingEnable)
                                    Case WORKING_DAY_SETTING.Year
                                        ' Nothing.
                                End Select
                            ' TCPIP_GENERAL category: IPv4 address, gateway, subnet mask,
                            ' definition method and auto-config fields have no control here, so
                            ' their errors do not appear. The DNS fields are routed below, some by
                            ' field and the server list by position.
                            Case CATEGORY.TCPIP_GENERAL
                                Select Case .ErrorItem_TCPIP_GENERAL
                                    Case TCPIP_GENERAL.Address_AutoConfigList_ArraySize
                                        ' Nothing.
                                    Case TCPIP_GENERAL.Address_AutoConfigList_AutoConfig_Enable
                                        ' Nothing.
                                    Case TCPIP_GENERAL.Address_AutoConfigList_AutoConfig_Index
                                        ' Nothing.
                                    Case TCPIP_GENERAL.Address_Gateway
                                        ' Nothing.
                                    Case TCPIP_GENERAL.Address_IpAddress
                                        ' Nothing.
                                    Case TCPIP_GENERAL.Address_IpDefinitionMethod
                                        ' Nothing.
                                    Case TCPIP_GENERAL.Address_Subnetmask
                                        ' Nothing.
                                    Case TCPIP_GENERAL.Dns_DnsDomainAutoObtain
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDnsDomainAutoObtain)
                                    ' DNS search domain list errors are shown on the host name
                                    ' control. That control also receives domain name and host
                                    ' name errors, so three different fields can stack entries on
                                    ' it.
                                    Case TCPIP_GENERAL.Dns_DnsSearchDomainList_ArraySize,
                                         TCPIP_GENERAL.Dns_DnsSearchDomainList_DnsSearchDomain_Index,
                                         TCPIP_GENERAL.Dns_DnsSearchDomainList_DnsSearchDomain_DomainName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDnsHostName)
                                    Case TCPIP_GENERAL.Dns_DnsServerAutoObtain
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDnsServerAutoObtain)
                                    Case TCPIP_GENERAL.Dns_DomainName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDnsHostName)
                                    Case TCPIP_GENERAL.Dns_DynamicDnsSetting
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDynamicDnsSetting)
                                    Case TCPIP_GENERAL.Dns_HostName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDnsHostName)
                                    ' The server list's size, index and address fields are all
                                    ' placed by position. Server priority is handled separately
                                    ' and ignored.
                                    Case TCPIP_GENERAL.Dns_ServerList_ArraySize,
                                         TCPIP_GENERAL.Dns_ServerList_Server_Index,
                                         TCPIP_GENERAL.Dns_ServerList_Server_IpAddress
                                        ' DNS server fields are matched by position:
                                        ' ErrorArrayPoint 0, 1 and 2 select the first, second and
                                        ' third server controls. Example: an address error with
                                        ' ErrorArrayPoint 1 goes to ctlDNSServerSetting2, while
                                        ' position 3 or above adds nothing.
                                        Select Case .ErrorArrayPoint
                                            Case 0
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDNSServerSetting1)
                                            Case 1
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDNSServerSetting2)
                                            Case 2
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDNSServerSetting3)
                                        End Select
                                    ' Server priority errors and the TCP/IP and IPv6 enable flags
                                    ' are listed with no action.
                                    Case TCPIP_GENERAL.Dns_ServerList_Server_Priority
                                        ' Nothing.
                                    Case TCPIP_GENERAL.Enable,
                                         TCPIP_GENERAL.Ipv6Enable
                                        ' Nothing.
                                End Select
                            ' ROW_PORT category: port list fields are placed by array position
                            ' onto six raw port controls. The per-port print settings (binding,
                            ' duplex, enable, count, punch and staple) are ignored.
                            Case CATEGORY.ROW_PORT
                                Select Case .ErrorItem_ROW_PORT
                                    ' All four port list fields, ArraySize included, share the
                                    ' position routing below.
                                    Case ROW_PORT.PortInfoList_ArraySize,
                                         ROW_PORT.PortInfoList_PortInfo_Index,
                                         ROW_PORT.PortInfoList_PortInfo_Enable,
                                         ROW_PORT.PortInfoList_PortInfo_PortNo
                                        ' Position n from 0 to 5 maps to ctlRawPort(n+1). Example:
                                        ' a port number error with ErrorArrayPoint 4 lands on
                                        ' ctlRawPort5, while a position of 6 falls outside the
                                        ' cases and leaves no entry.
                                        Select Case .ErrorArrayPoint
                                            Case 0
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlRawPort1)
                                            Case 1
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlRawPort2)
                                            Case 2
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlRawPort3)
                                            Case 3
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlRawPort4)
                                            Case 4
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlRawPort5)
                                            Case 5
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlRawPort6)
                                        End Select
                                    ' The per-port print settings are listed with no action, so
                                    ' their errors are dropped.
                                    Case ROW_PORT.PortInfoList_PortInfo_PrintSetting_Binding
                                        ' Nothing.
                                    Case ROW_PORT.PortInfoList_PortInfo_PrintSetting_Duplex
                                        ' Nothing.
                                    Case ROW_PORT.PortInfoList_PortInfo_PrintSetting_Enable
                                        ' Nothing.
                                    Case ROW_PORT.PortInfoList_PortInfo_PrintSetting_PrintNumber
                                        ' Nothing.
                                    Case ROW_PORT.PortInfoList_PortInfo_PrintSetting_Punch
                                        ' Nothing.
                                    Case ROW_PORT.PortInfoList_PortInfo_PrintSetting_Staple
                                        ' Nothing.
                                End Select
                            ' FILTERING category: admission and rejection address ranges each
                            ' offer five range controls chosen by position, and each side's enable
                            ' flag has a control of its own. A start or end address error is
                            ' reported against the whole range row.
                            Case CATEGORY.FILTERING
                                Select Case .ErrorItem_FILTERING
                                    Case FILTERING.Admission_AddressRangeList_ArraySize,
                                         FILTERING.Admission_AddressRangeList_AddressRange_Index,
                                         FILTERING.Admission_AddressRangeList_AddressRange_StartAddress,
                                         FILTERING.Admission_AddressRangeList_AddressRange_EndAddress
                                        ' Example: an end address error with ErrorArrayPoint 0
                                        ' produces ctlIPFilteringAdmissionRange1. Position 5 or
                                        ' above adds nothing.
                                        Select Case .ErrorArrayPoint
                                            Case 0
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1)
                                            Case 1
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2)
                                            Case 2
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3)
                                            Case 3
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4)
                                            Case 4
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5)
                                        End Select
                                    ' The admission enable flag is routed independently of the
                                    ' ranges, so an enable error and a range error give two
                                    ' entries on two controls.
                                    Case FILTERING.Admission_Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable)
                                    Case FILTERING.Rejection_AddressRangeList_ArraySize,
                                         FILTERING.Rejection_AddressRangeList_AddressRange_Index,
                                         FILTERING.Rejection_AddressRangeList_AddressRange_StartAddress,
                                         FILTERING.Rejection_AddressRangeList_AddressRange_EndAddress
                                        ' Rejection ranges follow the same layout as admission
                                        ' ranges: position n from 0 to 4 goes to
                                        ' ctlIPFilteringRejectionRange(n+1), and other positions
                                        ' add nothing.
                                        Select Case .ErrorArrayPoint
                                            Case 0
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1)
                                            Case 1
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2)
                                            Case 2
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3)
                                            Case 3
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4)
                                            Case 4
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5)
                                        End Select
                                    Case FILTERING.Rejection_Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable)
                                End Select
                            ' NETWARE category: the global enable flag and the list ArraySize and
                            ' Index fields are ignored, while the authentication, IPX, frame type,
                            ' print mode, printer and print server fields map to controls.
                            Case CATEGORY.NETWARE
                                Select Case .ErrorItem_NETWARE
                                    Case NETWARE.Enable
                                        ' Nothing.
                                    Case NETWARE.EnableAuthenticationSystem
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlUserAuthenticationSetting)
                                    Case NETWARE.EnableIpx
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIPXSettingEnable)
                                    Case NETWARE.FrameType
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNetworkSettingFrameType)
                                    Case NETWARE.NPrinterList_ArraySize
                                        ' Nothing.
                                    Case NETWARE.NPrinterList_NPrinter_Index
                                        ' Nothing.
                                    Case NETWARE.NPrinterList_NPrinter_Name
                                        ' The printer name and number of NPrinter list entries are
                                        ' not split by position. Every entry's errors go to the
                                        ' same two controls, with ItemIndex still carrying the
                                        ' entry's position.
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNPrinterPrinterName)
                                    Case NETWARE.NPrinterList_NPrinter_Number
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNPrinterPrinterNo)
                                    Case NETWARE.PrintMode
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNetWarePrintMode)
                                    Case NETWARE.PServerList_ArraySize
                                        ' Nothing.
                                    Case NETWARE.PServerList_PServer_Context
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPServerNdsContext)
                                    Case NETWARE.PServerList_PServer_FileServer
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPServerFileServer)
                                    Case NETWARE.PServerList_PServer_Index
                                        ' Nothing.
                                    Case NETWARE.PServerList_PServer_Mode
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPServerMode)
                                    Case NETWARE.PServerList_PServer_Name
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPServerServerName)
                                    ' A print server password error is shown on the server name
                                    ' control, the same control used for the server name.
                                    Case NETWARE.PServerList_PServer_Password
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPServerServerName)
                                    Case NETWARE.PServerList_PServer_QueueScanRate
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPServerQueueScanRate)
                                    Case NETWARE.PServerList_PServer_Tree
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPServerNdsTree)
                                End Select
                            ' IPP category: the accepting-job, enable, info, location and printer
                            ' name fields map directly. The per-operation settings are reached
                            ' only through the ArraySize field below.
                            Case CATEGORY.IPP
                                Select Case .ErrorItem_IPP
                                    Case IPP.AcceptingJob
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIppAcceptingJob)
                                    Case IPP.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIppSetting)
                                    Case IPP.Info
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIppInfo)
                                    ' All five authentication fields, from the enable flag to the
                                    ' realm, go to ctlIppAuthSetting, one entry per failing field.
                                    Case IPP.IppAuthentication_Enable,
                                         IPP.IppAuthentication_AuthenticationType,
                                         IPP.IppAuthentication_UserName,
                                         IPP.IppAuthentication_Password,
                                         IPP.IppAuthentication_Realm
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIppAuthSetting)
                                    Case IPP.Location
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIppLocation)
                                    ' Only an error reported on OperationList_ArraySize is routed
                                    ' per operation. Errors on the operation fields Enable, Index
                                    ' and Type are ignored further down.
                                    Case IPP.OperationList_ArraySize
                                        ' ErrorArrayPoint picks the entry in the device's IPP
                                        ' operation list, and that entry's Type text decides the
                                        ' control. Example: position 3 with Type
                                        ' "GetJobAttributes" yields ctlIppJobAttribute. The
                                        ' position must be a valid index into the operation list.
                                        With objDeviceAdminSetting.NetworkSetting.Ipp.OperationList.Item(.ErrorArrayPoint)
                                            ' Six operation types are recognized. An entry with
                                            ' any other Type text adds no error entry.
                                            Select Case .Type
                                                Case "PrintJob"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIppPrintJob)
                                                Case "ValidateJob"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIppJobEnable)
                                                Case "CancelJob"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIppJobCancel)
                                                Case "GetJobAttributes"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIppJobAttribute)
                                                Case "GetJobs"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIppJobOperation)
                                                Case "GetPrinterAttributes"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIppPrinterAttribute)
                                            End Select
                                        End With
                                    ' Errors on an operation's own enable, index or type fields
                                    ' produce no entry.
                                    Case IPP.OperationList_Operation_Enable
                                        ' Nothing.
                                    Case IPP.OperationList_Operation_Index
                                        ' Nothing.
                                    Case IPP.OperationList_Operation_Type
                                        ' Nothing.
                                    Case IPP.PrinterName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIppPrinterName)
                                End Select
                            ' FTP_CLIENT category: the enable flag, FTP port, proxy port, proxy
                            ' address and timeout each have their own control, so the proxy port
                            ' stays apart from the FTP port.
                            Case CATEGORY.FTP_CLIENT
                                Select Case .ErrorItem_FTP_CLIENT
                                    Case FTP_CLIENT.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlFtpSending)
                                    Case FTP_CLIENT.PortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlFtpPortNo)
                                    Case FTP_CLIENT.Proxy_PortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlProxyPortNo)
                                    Case FTP_CLIENT.Proxy_ServerAddress
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlProxyServerAddress)
                                    Case FTP_CLIENT.TimeOut
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlFtpTimeOut)
                                End Select
                            ' SNMP category: community and user list errors are routed by the role
                            ' recorded in the device's SNMP settings rather than by position,
                            ' while the scalar fields map directly to controls.
                            Case CATEGORY.SNMP
                                Select Case .ErrorItem_SNMP
                                    ' All four community fields, ArraySize included, go through
                                    ' the lookup by access right.
                                    Case SNMP.CommunityList_ArraySize,
                                         SNMP.CommunityList_Community_Index,
                                         SNMP.CommunityList_Community_CommunityName,
                                         SNMP.CommunityList_Community_AccessRight
                                        ' The community entry is found through the item's
                                        ' ErrorArrayPoint. Its AccessRight text then picks the
                                        ' read or the write community name control. Any
                                        ' AccessRight other than "ReadOnly" or "ReadWrite" adds
                                        ' nothing.
                                        With objDeviceAdminSetting.NetworkSetting.Snmp.CommunityList.Item(.ErrorArrayPoint)
                                            Select Case .AccessRight
                                                Case "ReadOnly"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpReadCommunityName)
                                                Case "ReadWrite"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpWriteCommunityName)
                                            End Select
                                        End With
                                    ' The context name and the enable flags map one-to-one.
                                    ' EnableDiscoveryUser goes to the same discovery user control
                                    ' that discovery user names reach further down.
                                    Case SNMP.ContextName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpContextName)
                                    Case SNMP.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpEnable)
                                    Case SNMP.EnableDiscoveryUser
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpDiscoveryUser)
                                    Case SNMP.EnableSnmpV1
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpV1)
                                    Case SNMP.EnableSnmpV1V2
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpV1V2)
                                    Case SNMP.EnableSnmpV3
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpV3)
                                    ' The read and write security levels are shown on the read and
                                    ' write user name controls, not on controls of their own.
                                    Case SNMP.ReadUserSecurityLevel
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpReadUserName)
                                    Case SNMP.UdpPortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpUdpPortNo)
                                    ' User list size and access type errors are listed with no
                                    ' action.
                                    Case SNMP.UserList_ArraySize
                                        ' Nothing.
                                    Case SNMP.UserList_User_AccessType
                                        ' Nothing.
                                    Case SNMP.UserList_User_AuthPassword,
                                         SNMP.UserList_User_AuthPasswordOld,
                                         SNMP.UserList_User_AuthPasswordRe
                                        ' Errors on the current, old and retyped authentication
                                        ' password go to the read-only or read-write user name
                                        ' control by the user's AccessType. "Discovery" is not
                                        ' among the cases, so a password error on the discovery
                                        ' user adds no entry.
                                        With objDeviceAdminSetting.NetworkSetting.Snmp.UserList.Item(.ErrorArrayPoint)
                                            Select Case .AccessType
                                                Case "ReadOnly"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpReadUserName)
                                                Case "ReadWrite"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpWriteUserName)
                                            End Select
                                        End With
                                    ' User index errors produce no entry.
                                    Case SNMP.UserList_User_Index
                                        ' Nothing.
                                    Case SNMP.UserList_User_PrivacyPassword,
                                         SNMP.UserList_User_PrivacyPasswordOld,
                                         SNMP.UserList_User_PrivacyPasswordRe
                                        ' Privacy password errors (current, old and retyped) use
                                        ' the same AccessType routing as the authentication
                                        ' passwords, again with no Discovery case.
                                        With objDeviceAdminSetting.NetworkSetting.Snmp.UserList.Item(.ErrorArrayPoint)
                                            Select Case .AccessType
                                                Case "ReadOnly"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpReadUserName)
                                                Case "ReadWrite"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpWriteUserName)
                                            End Select
                                        End With
                                    ' User name errors also recognize a "Discovery" user. For that
                                    ' user, this is the only user list field that reaches a
                                    ' control.
                                    Case SNMP.UserList_User_UserName
                                        ' The user entry comes from the item's ErrorArrayPoint, so
                                        ' the position must be valid for the device's SNMP user
                                        ' list.
                                        With objDeviceAdminSetting.NetworkSetting.Snmp.UserList.Item(.ErrorArrayPoint)
                                            Select Case .AccessType
                                                Case "Discovery"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpDiscoveryUser)
                                                Case "ReadOnly"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpReadUserName)
                                                Case "ReadWrite"
                                                    setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpWriteUserName)
                                            End Select
                                        End With
                                    Case SNMP.WriteCommunityPermission
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpWriteCommunityPermission)
                                    Case SNMP.WriteUserSecurityLevel
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSnmpWriteUserName)
                                    ' The SNMPv3 authentication type and encryption fields are
                                    ' listed with no action.
                                    Case SNMP.Snmpv3AuthType,
                                         SNMP.Snmpv3Encryption
                                        ' Nothing.
                                End Select
                            ' WINDOWS_NETWORK category: the comment field and WINS server priority
                            ' are ignored. The host, work group, print, scan, DFS, direct hosting
                            ' and node type fields map to controls.
                            Case CATEGORY.WINDOWS_NETWORK
                                Select Case .ErrorItem_WINDOWS_NETWORK
                                    Case WINDOWS_NETWORK.Comment
                                        ' Nothing.
                                    Case WINDOWS_NETWORK.Host
                                        ' The host field is shown on the NetBIOS name control.
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNetBiosName)
                                    Case WINDOWS_NETWORK.PrintFunction_Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPrintFunctionEnable)
                                    ' All three SMB printer list fields share ctlPrintServiceName,
                                    ' whatever the entry's position.
                                    Case WINDOWS_NETWORK.PrintFunction_SmbPrinterList_ArraySize,
                                         WINDOWS_NETWORK.PrintFunction_SmbPrinterList_SmbPrinter_Index,
                                         WINDOWS_NETWORK.PrintFunction_SmbPrinterList_SmbPrinter_Name
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPrintServiceName)
                                    Case WINDOWS_NETWORK.ScanFunction_Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSmbSendingEnable)
                                    Case WINDOWS_NETWORK.ScanFunction_NtlmSetting
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNtlmSetting)
                                    Case WINDOWS_NETWORK.ScanFunction_NtlmUserAuthentication
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNtlmUserAuth)
                                    Case WINDOWS_NETWORK.Wins_AutoObtainSetting
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWinsAutoObtainSetting)
                                    Case WINDOWS_NETWORK.Wins_Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWinsEnable)
                                    ' WINS server list size, index and address fields are placed
                                    ' by position.
                                    Case WINDOWS_NETWORK.Wins_ServerList_ArraySize,
                                         WINDOWS_NETWORK.Wins_ServerList_Server_Index,
                                         WINDOWS_NETWORK.Wins_ServerList_Server_IpAddress
                                        ' Position 0 is the primary WINS server control and
                                        ' position 1 the secondary one. Any other position adds
                                        ' nothing.
                                        Select Case .ErrorArrayPoint
                                            Case 0
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress)
                                            Case 1
                                                setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress)
                                        End Select
                                    Case WINDOWS_NETWORK.Wins_ServerList_Server_Priority
                                        ' Nothing.
                                    Case WINDOWS_NETWORK.WorkGroup
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWorkGroup)
                                    Case WINDOWS_NETWORK.ScanFunction_DfsSetting
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDfsSetting)
                                    Case WINDOWS_NETWORK.Wins_DirectHosting
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlDirectHosting)
                                    Case WINDOWS_NETWORK.Wins_NodeType
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWinsNodeTypeSetting)
                                End Select
                            ' APPLE_TALK category: the enable flag, printer name and desired zone
                            ' each have one control, and any other field adds nothing.
                            Case CATEGORY.APPLE_TALK
                                Select Case .ErrorItem_APPLE_TALK
                                    Case APPLE_TALK.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlAppleTalkEnable)
                                    Case APPLE_TALK.PrinterName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlAppleTalkPrinterName)
                                    Case APPLE_TALK.Zone_Desired
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlAppleTalkZone)
                                End Select
                            ' BONJOUR category: the name and enable flag map one-to-one.
                            Case CATEGORY.BONJOUR
                                Select Case .ErrorItem_BONJOUR
                                    Case BONJOUR.BonjourName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlBonjourName)
                                    Case BONJOUR.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlBonjourEnable)
                                End Select
                            ' LDAP category: the server list is not split by position, so every
                            ' server's errors go to the same controls. setErrorItem still copies
                            ' ErrorArrayPoint into ItemIndex, so each entry keeps which server it
                            ' came from.
                            Case CATEGORY.LDAP
                                Select Case .ErrorItem_LDAP
                                    ' The default server and enable flag are not part of the
                                    ' server list and map directly.
                                    Case LDAP.DefaultServer
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapDefaultServer)
                                    Case LDAP.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapEnable)
                                    Case LDAP.ServerList_ArraySize
                                        ' Nothing.
                                    Case LDAP.ServerList_Server_AuthenticationMethod
                                        ' The authentication method and the domain, password and
                                        ' user of each authentication user all share
                                        ' ctlLdapAuthSetting. The authentication user list size
                                        ' and index are ignored.
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapAuthSetting)
                                    Case LDAP.ServerList_Server_AuthenticationUserList_ArraySize
                                        ' Nothing.
                                    Case LDAP.ServerList_Server_AuthenticationUserList_AuthenticationUser_DomainName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapAuthSetting)
                                    Case LDAP.ServerList_Server_AuthenticationUserList_AuthenticationUser_Index
                                        ' Nothing.
                                    Case LDAP.ServerList_Server_AuthenticationUserList_AuthenticationUser_Password
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapAuthSetting)
                                    Case LDAP.ServerList_Server_AuthenticationUserList_AuthenticationUser_User
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapAuthSetting)
                                    ' The default search conditions (city, fax, names, mail
                                    ' address, organization and unit) and the server index are
                                    ' listed with no action.
                                    Case LDAP.ServerList_Server_DefaultSearchCondition_CityName
                                        ' Nothing.
                                    Case LDAP.ServerList_Server_DefaultSearchCondition_FaxNo
                                        ' Nothing.
                                    Case LDAP.ServerList_Server_DefaultSearchCondition_FirstName
                                        ' Nothing.
                                    Case LDAP.ServerList_Server_DefaultSearchCondition_LastName
                                        ' Nothing.
                                    Case LDAP.ServerList_Server_DefaultSearchCondition_MailAddress
                                        ' Nothing.
                                    Case LDAP.ServerList_Server_DefaultSearchCondition_Name
                                        ' Nothing.
                                    Case LDAP.ServerList_Server_DefaultSearchCondition_Organization
                                        ' Nothing.
                                    Case LDAP.ServerList_Server_DefaultSearchCondition_OrganizationUnit
                                        ' Nothing.
                                    Case LDAP.ServerList_Server_Index
                                        ' Nothing.
                                    Case LDAP.ServerList_Server_MaxResult
                                        ' Result limit, port, referral, search base, address,
                                        ' server authentication method, server name, search flag,
                                        ' SSL, certificate check and timeout each reach their own
                                        ' control.
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapMaxResult)
                                    Case LDAP.ServerList_Server_PortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapPortNo)
                                    Case LDAP.ServerList_Server_Referral
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapReferral)
                                    Case LDAP.ServerList_Server_SearchBase
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapSearchBase)
                                    Case LDAP.ServerList_Server_ServerAddress
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapServerAddress)
                                    Case LDAP.ServerList_Server_ServerAuthenticationMethod
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapServerAuthMethod)
                                    Case LDAP.ServerList_Server_ServerName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapServerName)
                                    Case LDAP.ServerList_Server_LdapSearch
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapSearch)
                                    Case LDAP.ServerList_Server_SslOn
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapSslOn)
                                    Case LDAP.ServerList_Server_CheckCertificate
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapCheckCertificate)
                                    ' The SSL port number error is shown on the SSL on/off
                                    ' control, the same control that SslOn uses.
                                    Case LDAP.ServerList_Server_SslPortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapSslOn)
                                    Case LDAP.ServerList_Server_TimeOut
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlLdapTimeOut)
                                    ' The certificate detail fields (expiry, CN, key directions,
                                    ' chain and lapse confirmation) produce no entry.
                                    Case LDAP.ServerList_Server_ExpirationDate,
                                         LDAP.ServerList_Server_CN,
                                         LDAP.ServerList_Server_KeyDirections,
                                         LDAP.ServerList_Server_Chain,
                                         LDAP.ServerList_Server_LapseConfirmation
                                        ' Nothing.
                                End Select
                            ' MAIL_SEND category: several fields are grouped onto shared controls.
                            ' Others map one-to-one, and the reply-to address and certificate
                            ' details are ignored.
                            Case CATEGORY.MAIL_SEND
                                Select Case .ErrorItem_MAIL_SEND
                                    ' The POP-before-SMTP setting, the SMTP AUTH password, realm
                                    ' and user, and the authentication type all go to
                                    ' ctlMailSendAuthSetting, one entry per failing field.
                                    Case MAIL_SEND.Authentication_PopBeforeSmtpSetting
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendAuthSetting)
                                    Case MAIL_SEND.Authentication_SmtpAuthSetting_Password
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendAuthSetting)
                                    Case MAIL_SEND.Authentication_SmtpAuthSetting_Realm
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendAuthSetting)
                                    Case MAIL_SEND.Authentication_SmtpAuthSetting_User
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendAuthSetting)
                                    Case MAIL_SEND.Authentication_Type
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendAuthSetting)
                                    ' The binary division enable flag and the division size share
                                    ' one control.
                                    Case MAIL_SEND.BinaryDivision_Enable,
                                         MAIL_SEND.BinaryDivision_DivisionSize
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendBinaryDivision)
                                    Case MAIL_SEND.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendEnable)
                                    Case MAIL_SEND.From
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendFrom)
                                    Case MAIL_SEND.PortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendPortNo)
                                    Case MAIL_SEND.ReplyTo
                                        ' Nothing.
                                    Case MAIL_SEND.ScanSending
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendScanSending)
                                    Case MAIL_SEND.ServerAddress
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendServerAddress)
                                    ' The server limit enable flag and the limit size share one
                                    ' control.
                                    Case MAIL_SEND.ServerLimit_Enable,
                                         MAIL_SEND.ServerLimit_LimitSize
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendServerLimit)
                                    ' The SSL/TLS port error is shown on the user encryption
                                    ' control rather than on the plain port number control.
                                    Case MAIL_SEND.SslTslPortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendUserEncryption)
                                    Case MAIL_SEND.CheckCertificate
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendCheckCertificate)
                                    Case MAIL_SEND.StatusNotify
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendStatusNotify)
                                    Case MAIL_SEND.TimeOut
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendTimeOut)
                                    Case MAIL_SEND.TotalCounterNotify
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify)
                                    Case MAIL_SEND.UserSslTsl
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailSendUserSslTsl)
                                    ' The encryption setting, certificate details,
                                    ' use-user-authentication flag and from-select field are
                                    ' listed with no action.
                                    Case MAIL_SEND.EncryptionSetting,
                                         MAIL_SEND.ExpirationDate,
                                         MAIL_SEND.CN,
                                         MAIL_SEND.KeyDirections,
                                         MAIL_SEND.Chain,
                                         MAIL_SEND.LapseConfirmation,
                                         MAIL_SEND.Authentication_SmtpAuthSetting_UseUserAuthentication,
                                         MAIL_SEND.FromSelect
                                        ' Nothing.
                                End Select
                            ' MAIL_RECEIVE category: APOP, enable, port, server address,
                            ' certificate check and timeout map directly. Some fields share a
                            ' control, and the remaining fields are dropped below.
                            Case CATEGORY.MAIL_RECEIVE
                                Select Case .ErrorItem_MAIL_RECEIVE
                                    Case MAIL_RECEIVE.Apop
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailReceiveApop)
                                    Case MAIL_RECEIVE.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailReceiveEnable)
                                    ' A password error is shown on the user name control, which
                                    ' also receives User errors.
                                    Case MAIL_RECEIVE.Password
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailReceiveUserName)
                                    Case MAIL_RECEIVE.PortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailReceivePortNo)
                                    Case MAIL_RECEIVE.ServerAddress
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailReceiveServerAddress)
                                    ' The SSL/TLS port error shares the SSL/TLS use control with
                                    ' UserSslTsl.
                                    Case MAIL_RECEIVE.SslTslPortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl)
                                    Case MAIL_RECEIVE.CheckCertificate
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate)
                                    Case MAIL_RECEIVE.TimeOut
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailReceiveTimeOut)
                                    Case MAIL_RECEIVE.User
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailReceiveUserName)
                                    Case MAIL_RECEIVE.UserSslTsl
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl)
                                    ' The polling interval reaches the screen only through
                                    ' AutoReceiveCheck_PollingInterval. The plain PollingInterval
                                    ' field is among those ignored just below.
                                    Case MAIL_RECEIVE.AutoReceiveCheck_PollingInterval
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMailReceiveAutoReceive)
                                    ' Server type, auto receive, MDN, certificate fields and the
                                    ' auto receive check enable flag produce no entry.
                                    Case MAIL_RECEIVE.ServerType,
                                         MAIL_RECEIVE.AutoReceive,
                                         MAIL_RECEIVE.PollingInterval,
                                         MAIL_RECEIVE.ReplayMdn,
                                         MAIL_RECEIVE.ExpirationDate,
                                         MAIL_RECEIVE.CN,
                                         MAIL_RECEIVE.KeyDirections,
                                         MAIL_RECEIVE.Chain,
                                         MAIL_RECEIVE.LapseConfirmation,
                                         MAIL_RECEIVE.MdnResult,
                                         MAIL_RECEIVE.AutoReceiveCheck_Enable
                                        ' Nothing.
                                End Select
                            ' TCP_SOCKET category: the enable flag, port and certificate check map
                            ' directly. The certificate detail fields are ignored.
                            Case CATEGORY.TCP_SOCKET
                                Select Case .ErrorItem_TCP_SOCKET
                                    ' ASCII mode and its port number share one control, so a port
                                    ' error in ASCII mode is shown on the mode control.
                                    Case TCP_SOCKET.AsciiMode
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlTcpSocketAsciiMode)
                                    Case TCP_SOCKET.AsciiModePortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlTcpSocketAsciiMode)
                                    Case TCP_SOCKET.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlTcpSocketEnable)
                                    Case TCP_SOCKET.PortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlTcpSocketPortNo)
                                    ' The SSL port and the SSL/TLS use flag share
                                    ' ctlTcpSocketUserSslTsl.
                                    Case TCP_SOCKET.SslPortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl)
                                    Case TCP_SOCKET.UserSslTsl
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlTcpSocketUserSslTsl)
                                    Case TCP_SOCKET.CheckCertificate
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlTcpSocketCheckCertificate)
                                    ' The certificate detail fields produce no entry.
                                    Case TCP_SOCKET.ExpirationDate,
                                         TCP_SOCKET.CN,
                                         TCP_SOCKET.KeyDirections,
                                         TCP_SOCKET.Chain,
                                         TCP_SOCKET.LapseConfirmation
                                        ' Nothing.
                                End Select
                            ' NTP category: the enable flag, IPv6 server auto-obtain, port and
                            ' server address each have their own control.
                            Case CATEGORY.NTP
                                Select Case .ErrorItem_NTP
                                    Case NTP.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNtpEnable)
                                    Case NTP.Ipv6ServerAddressAutoObtain
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain)
                                    Case NTP.PortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNtpPortNo)
                                    Case NTP.ServerAddress
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNtpServerAddress)
                                    ' The automatic time setting and the polling time share
                                    ' ctlNtpAutoTimeSetting.
                                    Case NTP.AutoTimeSetting
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNtpAutoTimeSetting)
                                    Case NTP.PollingTime
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlNtpAutoTimeSetting)
                                End Select
                            ' DATE_TIME category: every listed field is matched with no action.
                            ' Summer time, date, clock and time-zone errors of this category never
                            ' enter AdminErrorList.
                            Case CATEGORY.DATE_TIME
                                Select Case .ErrorItem_DATE_TIME
                                    Case DATE_TIME.SummerTime_Enable
                                        ' Nothing.
                                    Case DATE_TIME.SummerTime_Value
                                        ' Nothing.
                                    Case DATE_TIME.Time_Day
                                        ' Nothing.
                                    Case DATE_TIME.Time_Hour
                                        ' Nothing.
                                    Case DATE_TIME.Time_Minute
                                        ' Nothing.
                                    Case DATE_TIME.Time_Month
                                        ' Nothing.
                                    Case DATE_TIME.Time_TimeZone2_GmtDirection
                                        ' Nothing.
                                    Case DATE_TIME.Time_TimeZone2_Hour
                                        ' Nothing.
                                    Case DATE_TIME.Time_TimeZone2_Minute
                                        ' Nothing.
                                    Case DATE_TIME.Time_Year
                                        ' Nothing.
                                End Select
                            ' TCPIP_GENERAL_IPV6 category: auto, gateway, global, link-local and
                            ' prefix length each have their own control.
                            Case CATEGORY.TCPIP_GENERAL_IPV6
                                Select Case .ErrorItem_TCPIP_GENERAL_IPV6
                                    Case TCPIP_GENERAL_IPV6.TcpipIpv6Address_Auto
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIpv6Auto)
                                    Case TCPIP_GENERAL_IPV6.TcpipIpv6Address_GatewayAddress
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIpv6GatewayAddress)
                                    Case TCPIP_GENERAL_IPV6.TcpipIpv6Address_GlobalAddress
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIpv6GlobalAddress)
                                    Case TCPIP_GENERAL_IPV6.TcpipIpv6Address_LinkLocalAddress
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress)
                                    Case TCPIP_GENERAL_IPV6.TcpipIpv6Address_PrefixLength
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIpv6PrefixLength)
                                End Select
                            ' TCPIP_GENERAL_IPSEC category: only the enable flag uses the
                            ' IPsec-specific builder. The IKE, SA and PFS list fields each
                            ' collapse onto one control per list, and the IKE lifetime,
                            ' Diffie-Hellman group and SA scrap time have their own controls.
                            Case CATEGORY.TCPIP_GENERAL_IPSEC
                                Select Case .ErrorItem_TCPIP_GENERAL_IPSEC
                                    Case TCPIP_GENERAL_IPSEC.TcpipIpsec_Enable
                                        ' Enable errors go through setErrorItemIpSecEnableSetting.
                                        ' That builder uses a fixed resource code and adds one
                                        ' extra entry for each related control named in the item's
                                        ' ErrorDuplicateItem list.
                                        setErrorItemIpSecEnableSetting(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIpsecEnable)

                                    ' Every IKE list field, from the list size to the
                                    ' authentication algorithm, is shown on ctlIpsecIke regardless
                                    ' of position.
                                    Case TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_ArraySize,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_Index,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_Entry,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_EncryptionAlgorithm,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_AuthenticationAlgorithm
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIpsecIke)

                                    ' The IKE effective time and the Diffie-Hellman group are not
                                    ' list fields and get controls of their own.
                                    Case TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_EffectiveTime
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIpsecEffectiveTime)

                                    Case TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_DiffieHellmanGroup
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIpsecDiffieHellmanGroup)

                                    ' Every SA list field, including protocol and ESP and AH
                                    ' algorithms, goes to ctlIpsecSa.
                                    Case TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_ArraySize,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_Index,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_Entry,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_SecurityProtocol,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspEncryptionAlgorithm,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspAuthAlgorithm,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_AhAuthAlgorithm
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIpsecSa)

                                    Case TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_ScrapTime
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIpsecScrapTime)

                                    ' Every PFS list field, including peer address, pre-shared key
                                    ' and capsule mode, goes to ctlIpsecPfs.
                                    Case TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_ArraySize,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Index,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Entry,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PerfectForwardSecrecy,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PreSharedKey,
                                         TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_CapsuleMode
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlIpsecPfs)
                                End Select
                            ' SMIME category: each of the eight listed fields maps to its own
                            ' control, and any other field adds nothing.
                            Case CATEGORY.SMIME
                                Select Case .ErrorItem_SMIME
                                    Case SMIME.Condition
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSmimeCondition)
                                    Case SMIME.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSmimeEnable)
                                    Case SMIME.Signature
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSmimeSignature)
                                    Case SMIME.Encryption
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSmimeEncryption)
                                    Case SMIME.UntrustedMail
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSmimeUntrustedMail)
                                    Case SMIME.AutomaticObtain
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSmimeAutomaticObtain)
                                    Case SMIME.PrintInfomation
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSmimePrintInfomation)
                                    Case SMIME.CheckCertificate
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlSmimeCheckCertificate)
                                End Select
                            ' MAIL_RECEIVE_SMTP category: the scalar fields and the four
                            ' authentication method flags map one-to-one. The auth setting list
                            ' and each domain filter side collapse onto one control apiece.
                            Case CATEGORY.MAIL_RECEIVE_SMTP
                                Select Case .ErrorItem_MAIL_RECEIVE_SMTP
                                    Case MAIL_RECEIVE_SMTP.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpEnable)
                                    Case MAIL_RECEIVE_SMTP.SslType
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpSslType)
                                    Case MAIL_RECEIVE_SMTP.PortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpPortNo)
                                    Case MAIL_RECEIVE_SMTP.SslPortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpSslPortNo)
                                    Case MAIL_RECEIVE_SMTP.TimeOut
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpTimeOut)
                                    Case MAIL_RECEIVE_SMTP.Authentication_Type
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpAuthType)
                                    ' All fields of the authentication setting list, from the list
                                    ' size to the password, share ctlMlRcvSmtpAuthSetting.
                                    Case MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_ArraySize,
                                         MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Index,
                                         MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Entry,
                                         MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_User,
                                         MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Password
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpAuthSetting)
                                    Case MAIL_RECEIVE_SMTP.Authentication_AuthenticationMethod_Login
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpLoginUse)
                                    Case MAIL_RECEIVE_SMTP.Authentication_AuthenticationMethod_Plain
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpPlainUse)
                                    Case MAIL_RECEIVE_SMTP.Authentication_AuthenticationMethod_CramMd5
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpCramMd5Use)
                                    Case MAIL_RECEIVE_SMTP.Authentication_AuthenticationMethod_DigestMd5
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpDigestMd5Use)
                                    ' The admission domain filter's enable flag and all its list
                                    ' fields share one control. The rejection side below does the
                                    ' same with its own control.
                                    Case MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_Enable,
                                         MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_ArraySize,
                                         MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Index,
                                         MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Entry,
                                         MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Domain
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterAdmission)
                                    Case MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_Enable,
                                         MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_ArraySize,
                                         MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Index,
                                         MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Entry,
                                         MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Domain
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpDomainFilterRejection)
                                    ' The DSN result and the maximum connection count map
                                    ' directly.
                                    Case MAIL_RECEIVE_SMTP.DsnResult
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpDsnResult)
                                    Case MAIL_RECEIVE_SMTP.MaxConnectCount
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlMlRcvSmtpMaxConnectCount)
                                End Select
                            ' WEBDAVSERVER category: enable, SSL and the counter password each map
                            ' to one control.
                            Case CATEGORY.WEBDAVSERVER
                                Select Case .ErrorItem_WEBDAVSERVER
                                    Case WEBDAVSERVER.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWebDavSvrEnable)
                                    Case WEBDAVSERVER.SSL
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWebDavSvrSSL)
                                    Case WEBDAVSERVER.CounterPassword
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWebDavSvrPassword)
                                End Select
                            ' WEBDAV category: enable, proxy address, port, user, password,
                            ' timeout and certificate check each map to a control.
                            Case CATEGORY.WEBDAV
                                Select Case .ErrorItem_WEBDAV
                                    Case WEBDAV.Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWebDavEnable)
                                    Case WEBDAV.Proxy_ServerAddress
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWebDavHost)
                                    Case WEBDAV.Proxy_PortNo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWebDavPort)
                                    Case WEBDAV.Proxy_UserName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWebDavUser)
                                    Case WEBDAV.Proxy_Password
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWebDavPassword)
                                    Case WEBDAV.TimeOut
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWebDavTimeout)
                                    Case WEBDAV.CheckCertificate
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWebDavCheckCertificate)
                                    ' The certificate character set field is listed with no
                                    ' action.
                                    Case WEBDAV.CertificationCharSet
                                        ' Nothing.
                                End Select
                            ' WEBSERVICE category: the web service, print service and scan service
                            ' fields each map to a control.
                            Case CATEGORY.WEBSERVICE
                                Select Case .ErrorItem_WEBSERVICE
                                    Case WEBSERVICE.WebService_EnableSsl
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWebServiceEnableSsl)
                                    Case WEBSERVICE.WebService_FriendlyName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWebServiceFriendlyName)
                                    Case WEBSERVICE.WebService_PublicationService
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlWebServicePublicationService)
                                    Case WEBSERVICE.PrintService_Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPrintServiceEnable)
                                    Case WEBSERVICE.PrintService_PrinterName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPrintServicePrinterName)
                                    Case WEBSERVICE.PrintService_PlaceName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPrintServicePlaceName)
                                    Case WEBSERVICE.PrintService_PrinterInfo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlPrintServicePrinterInfo)
                                    Case WEBSERVICE.ScanService_Enable
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlScanServiceEnable)
                                    Case WEBSERVICE.ScanService_ScannerName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlScanServiceScannerName)
                                    Case WEBSERVICE.ScanService_PlaceName
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlScanServicePlaceName)
                                    Case WEBSERVICE.ScanService_ScannerInfo
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlScanServiceScannerInfo)
                                    Case WEBSERVICE.ScanService_TimeOut
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlScanServiceTimeOut)
                                    ' The certificate check and certificate detail fields of the
                                    ' web service produce no entry.
                                    Case WEBSERVICE.WebService_CheckCertificate,
                                        WEBSERVICE.WebService_ExpirationDate,
                                        WEBSERVICE.WebService_KeyDirections,
                                        WEBSERVICE.WebService_Chain,
                                        WEBSERVICE.WebService_LapseConfirmation
                                        ' Nothing.
                                End Select
                            ' REFER_LICENCE category: the only category with a step after its
                            ' field Select. The four list fields fall through to a mapping by
                            ' position.
                            Case CATEGORY.REFER_LICENCE
                                Select Case .ErrorItem_REFER_LICENCE
                                    ' The four list fields are matched only to let them reach the
                                    ' position mapping below; the field itself does not change the
                                    ' control.
                                    Case REFER_LICENCE.ReferLicenceGroupList_ArraySize
                                        ' Nothing.
                                    Case REFER_LICENCE.ReferLicenceGroupList_ReferLicenceGroup_ReferGroupNo
                                        ' Nothing.
                                    Case REFER_LICENCE.ReferLicenceGroupList_ReferLicenceGroup_ReferGroupName
                                        ' Nothing.
                                    Case REFER_LICENCE.ReferLicenceGroupList_ReferLicenceGroup_ReferPossibleLevel
                                        ' Nothing.
                                    Case Else
                                        ' Continue For moves to the next item of the inner loop,
                                        ' so a field outside the four listed skips the position
                                        ' mapping. Without it, every REFER_LICENCE item would be
                                        ' filed by ErrorArrayPoint regardless of its field.
                                        Continue For
                                End Select
                                ' Position n from 0 to 19 maps to ctlReferLevel(n+1), numbered
                                ' with two digits. Example: ErrorArrayPoint 9 gives
                                ' ctlReferLevel10, while 20 or above adds nothing.
                                Select Case .ErrorArrayPoint
                                    Case 0
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel01)
                                    Case 1
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel02)
                                    Case 2
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel03)
                                    Case 3
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel04)
                                    Case 4
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel05)
                                    Case 5
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel06)
                                    Case 6
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel07)
                                    Case 7
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel08)
                                    Case 8
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel09)
                                    Case 9
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel10)
                                    Case 10
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel11)
                                    Case 11
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel12)
                                    Case 12
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel13)
                                    Case 13
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel14)
                                    Case 14
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel15)
                                    Case 15
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel16)
                                    Case 16
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel17)
                                    Case 17
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel18)
                                    Case 18
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel19)
                                    Case 19
                                        setErrorItem(objParameterInfo, objErrorListItem, CConst.TypeAdminSetting.ctlReferLevel20)
                                End Select
                        End Select
                    End With
                Next intCnt2
            Next intCnt1
        End Sub

        ''' <summary>Set Error Item.</summary>
        Private Shared Sub setErrorItem(ByVal objParameterInfo As CParameterInfo, _
                                        ByVal objErrorItem As ErrorListItem, _
                                        ByVal enmItem As CConst.TypeAdminSetting)
            ' Builds one CErrorItem for one validation error and appends it to
            ' objParameterInfo.AdminErrorList. The control comes from the caller and the position
            ' from the item's ErrorArrayPoint. The resource code comes from
            ' CValidateError.ToResource using the status and format pattern value. A Duplicat
            ' status gets a bracketed list of the clashing items' names as detail; any other
            ' status passes the format pattern value through as detail.
            Dim intDuplicateItemCnt As Integer
            ' A new record on each call, so later calls do not alter entries already in
            ' AdminErrorList.
            Dim objErrorInfo As New CErrorItem

            With objErrorInfo
                .AdminType = enmItem
                ' The position is copied for every control, including those not chosen by
                ' position, so the consumer can still tell which list entry failed.
                .ItemIndex = objErrorItem.ErrorArrayPoint
                .ResourceCode = Utility.CValidateError.ToResource(objErrorItem.ErrorStatus, objErrorItem.ErrorFormatPatternValue)
                ' Only the Duplicat status reads ErrorDuplicateItem; for any other status that
                ' list is not consulted at all.
                If objErrorItem.ErrorStatus = Constant.Fixed.ERR_STATUS.Duplicat Then
                    ' Starting empty lets the loop tell the first name, which is preceded by "(",
                    ' from later names, which are preceded by ", ".
                    .DetailMessage = ""
                    ' Example: duplicates ctlRawPort1 and ctlTcpSocketPortNo give "(" + name of
                    ' raw port 1 + ", " + name of TCP socket port + ")". With zero duplicates the
                    ' loop does not run and the detail stays empty.
                    For intDuplicateItemCnt = 0 To objErrorItem.ErrorDuplicateItem.Count - 1
                        ' After the first pass the text holds at least "(", so this test is true
                        ' from the second duplicate on, even if a looked-up name came back empty.
                        If .DetailMessage <> "" Then
                            .DetailMessage = .DetailMessage & ", "
                        Else
                            .DetailMessage = .DetailMessage & "("
                        End If
                        ' Each duplicate is turned into a display name through
                        ' GetDuplicateItemName, so the detail is built from localized names.
                        .DetailMessage = .DetailMessage & GetDuplicateItemName(objErrorItem.ErrorDuplicateItem(intDuplicateItemCnt))
                    Next intDuplicateItemCnt
                    ' The closing bracket is added only if at least one duplicate was listed. An
                    ' empty duplicate list therefore leaves an empty detail instead of a lone ")".
                    If .DetailMessage <> "" Then
                        .DetailMessage = .DetailMessage & ")"
                    End If
                Else
                    ' For statuses other than Duplicat, the format pattern value is the detail,
                    ' shown as it stands.
                    .DetailMessage = objErrorItem.ErrorFormatPatternValue
                End If
            End With
            ' Entries are appended in the order setErrorItems visits items, with no check for an
            ' entry already present for the same control.
            objParameterInfo.AdminErrorList.Add(objErrorInfo)
        End Sub

        ''' <summary>Set Error Item For Ip Sec Enable Setting.</summary>
        Private Shared Sub setErrorItemIpSecEnableSetting(ByVal objParameterInfo As CParameterInfo, _
                                                          ByVal objErrorItem As ErrorListItem, _
                                                          ByVal enmItem As CConst.TypeAdminSetting)
            ' Builder used only for the IPsec enable flag. The resource code is fixed to
            ' "ValidateError_UnselectBool" whatever the status. For a Necessary status the detail
            ' lists the related items' names in brackets, using the same pattern as the duplicate
            ' path of setErrorItem; otherwise the format pattern value is used. After the main
            ' entry, one more entry is appended for each control in ErrorDuplicateItem, for any
            ' status.
            Dim intDuplicateItemCnt As Integer
            Dim objErrorInfo As New CErrorItem

            With objErrorInfo
                .AdminType = enmItem
                .ItemIndex = objErrorItem.ErrorArrayPoint
                ' Unlike setErrorItem, ToResource is not called; every entry from this builder
                ' carries the same resource code.
                .ResourceCode = "ValidateError_UnselectBool"
                ' The status tested here is Necessary, not Duplicat. The ErrorDuplicateItem list
                ' carries the related controls whose names go into the detail.
                If objErrorItem.ErrorStatus = Constant.Fixed.ERR_STATUS.Necessary Then
                    .DetailMessage = ""
                    ' With zero related items the block is skipped and the detail stays empty,
                    ' with no brackets.
                    If objErrorItem.ErrorDuplicateItem.Count > 0 Then
                        For intDuplicateItemCnt = 0 To objErrorItem.ErrorDuplicateItem.Count - 1
                            If .DetailMessage <> "" Then
                                .DetailMessage = .DetailMessage & ", "
                            Else
                                ' The first related name is preceded by "(" and later ones by ",
                                ' ", as in setErrorItem.
                                .DetailMessage = .DetailMessage & "("
                            End If
                            .DetailMessage = .DetailMessage & GetDuplicateItemName(objErrorItem.ErrorDuplicateItem(intDuplicateItemCnt))
                        Next intDuplicateItemCnt
                        ' Closes the bracket only when a name was written. Inside this block the
                        ' list has at least one item, so the text starts with "(" at this point.
                        If .DetailMessage <> "" Then
                            .DetailMessage = .DetailMessage & ")"
                        End If
                    End If
                Else
                    ' Other statuses keep the format pattern value as detail, but still use the
                    ' fixed resource code.
                    .DetailMessage = objErrorItem.ErrorFormatPatternValue
                End If
            End With
            ' The main entry is appended first, so it precedes the entries for its related
            ' controls in AdminErrorList.
            objParameterInfo.AdminErrorList.Add(objErrorInfo)
            ' This runs for any status, so related controls are flagged even when the main entry's
            ' detail came from the format pattern value.
            If objErrorItem.ErrorDuplicateItem.Count > 0 Then
                For intDuplicateItemCnt = 0 To objErrorItem.ErrorDuplicateItem.Count - 1
                    ' Each related control gets a freshly created CErrorItem, so no field values
                    ' carry over from the main entry or from the previous related entry.
                    objErrorInfo = New CErrorItem
                    With objErrorInfo
                        ' The related item itself becomes AdminType, so ErrorDuplicateItem
                        ' elements are treated as CConst.TypeAdminSetting control identifiers here
                        ' and in GetDuplicateItemName.
                        .AdminType = objErrorItem.ErrorDuplicateItem(intDuplicateItemCnt)
                        ' Related entries always get position 0 and an empty detail, whatever the
                        ' main item's ErrorArrayPoint was.
                        .ItemIndex = 0
                        .ResourceCode = "ValidateError_UnselectBool"
                        .DetailMessage = ""
                    End With
                    ' Example: an enable error whose list names ctlIpsecIke and ctlIpsecSa appends
                    ' three entries: the enable control, then IKE, then SA, all with the same
                    ' resource code.
                    objParameterInfo.AdminErrorList.Add(objErrorInfo)
                Next intDuplicateItemCnt
            End If
        End Sub

        ''' <summary>Get Duplicate Item Name.</summary>
        Private Shared Function GetDuplicateItemName(ByVal enmItem As CConst.TypeAdminSetting) As String
            ' Maps a control identifier to a display name loaded through
            ' Library.CResource.GetResource, for use in the bracketed detail lists. SNMP user
            ' names, the six raw ports and the TCP socket and OpenAPI ports have their own keys.
            ' The three IPsec lists use column name keys. Any other control falls to
            ' "DuplicatePortNumberItemOther", so Case Else means the empty starting value is
            ' always replaced.
            GetDuplicateItemName = ""
            Select Case enmItem
                ' The three SNMP user roles each have their own name, so a clash between user
                ' names can say which role is involved.
                Case CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicateSnmpDiscoveryUserName", "", "")
                Case CConst.TypeAdminSetting.ctlSnmpReadUserName
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicateSnmpReadOnlyUserName", "", "")
                Case CConst.TypeAdminSetting.ctlSnmpWriteUserName
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicateSnmpReadWriteUserName", "", "")
                ' Raw ports 1 to 6 each have their own key, matching the ctlRawPort1 to
                ' ctlRawPort6 controls that setErrorItems chooses by array position 0 to 5.
                Case CConst.TypeAdminSetting.ctlRawPort1
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicatePortNumberItemRowPort1", "", "")
                Case CConst.TypeAdminSetting.ctlRawPort2
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicatePortNumberItemRowPort2", "", "")
                Case CConst.TypeAdminSetting.ctlRawPort3
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicatePortNumberItemRowPort3", "", "")
                Case CConst.TypeAdminSetting.ctlRawPort4
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicatePortNumberItemRowPort4", "", "")
                Case CConst.TypeAdminSetting.ctlRawPort5
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicatePortNumberItemRowPort5", "", "")
                Case CConst.TypeAdminSetting.ctlRawPort6
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicatePortNumberItemRowPort6", "", "")
                ' The plain TCP socket port, its SSL port and its ASCII mode port each have a
                ' separate key, so a clash names which of the three ports collides.
                Case CConst.TypeAdminSetting.ctlTcpSocketPortNo
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicatePortNumberItemTcpSocket", "", "")
                Case CConst.TypeAdminSetting.ctlTcpSocketSslPortNo
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicatePortNumberItemTcpSocketSSL", "", "")
                Case CConst.TypeAdminSetting.ctlTcpSocketAsciiModePortNo
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicatePortNumberItemTcpSocketAscii", "", "")
                ' The OpenAPI plain and SSL ports have names here, so they can appear in a
                ' duplicate list even though no branch of setErrorItems chooses them as a control.
                Case CConst.TypeAdminSetting.ctlOpenAPIPortNo
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicatePortNumberItemOpenAPI", "", "")
                Case CConst.TypeAdminSetting.ctlOpenAPISSLPortNo
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicatePortNumberItemOpenAPISSL", "", "")
                ' The three IPsec list controls resolve to column name keys. These are the names
                ' shown in an IPsec enable error's detail when those lists are among its related
                ' items.
                Case CConst.TypeAdminSetting.ctlIpsecIke
                    GetDuplicateItemName = Library.CResource.GetResource("ColumnName_IpsecIke", "", "")
                Case CConst.TypeAdminSetting.ctlIpsecSa
                    GetDuplicateItemName = Library.CResource.GetResource("ColumnName_IpSecSa", "", "")
                Case CConst.TypeAdminSetting.ctlIpsecPfs
                    GetDuplicateItemName = Library.CResource.GetResource("ColumnName_IpSecPfs", "", "")
                ' Any control not listed gets the generic "DuplicatePortNumberItemOther" text,
                ' even if it is not a port.
                Case Else
                    GetDuplicateItemName = Library.CResource.GetResource("DuplicatePortNumberItemOther", "", "")
            End Select
        End Function

    End Class
End Namespace
