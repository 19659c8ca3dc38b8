' Validates, counts, converts and pastes speed-dial entries held in CAbbrCollection objects, and
' builds the list-view columns and combo items used to show them. GetPasteEnableData filters
' clipboard entries by the send modes the target device supports and adjusts them for that device.
' The two AddressAbbr overloads then drop entries into EmptyCanPaste slots, running Validator on
' each one and flagging failures with the Errors edit flag. LinkCancelToGroupAndProgram asks for
' confirmation when an edit moves an entry to another send group, then removes that entry's number
' from groups and program keys of a different group. All state lives in the collections and device
' objects passed in.
Imports System.Security.Cryptography.X509Certificates
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView
Namespace Utility
''' <summary>
''' Every member is Shared and only constants are declared, so each result depends solely on the
''' arguments. The SUBITEM constants are the column indexes that CreateListColumns passes to each
''' CListColumn, numbered 0 to 6 in display order.
''' </summary>
Public Class CAbbr
    Inherits CommonBase

#Region "Public property"

    ''' <summary>
    ''' sub item “edit mode”
    ''' </summary>
    ''' <remarks></remarks>
    Public Const SUBITEM_EDIT_MODE As Integer = 0

    ''' <summary>
    ''' sub item “number”
    ''' </summary>
    ''' <remarks></remarks>
    Public Const SUBITEM_NUMBER As Integer = 1

    ''' <summary>
    ''' sub item “name”
    ''' </summary>
    ''' <remarks></remarks>
    Public Const SUBITEM_NAME As Integer = 2

    ''' <summary>
    ''' sub item “send mode”
    ''' </summary>
    ''' <remarks></remarks>
    Public Const SUBITEM_SEND_MODE As Integer = 3

    ''' <summary>
    ''' sub item “address”
    ''' </summary>
    ''' <remarks></remarks>
    Public Const SUBITEM_ADDRESS As Integer = 4

    ''' <summary>
    ''' sub item “well use”
    ''' </summary>
    ''' <remarks></remarks>
    Public Const SUBITEM_WELL_USE As Integer = 5

    ''' <summary>
    ''' sub item “search key”
    ''' </summary>
    ''' <remarks></remarks>
    Public Const SUBITEM_SEARCH_KEY As Integer = 6

#End Region

#Region "Data Validator"

    ''' <summary>
    ''' Validate the item data
    ''' </summary>
    ''' <param name="objAbbr">Abbr collection object of OMV4</param>
    ''' <param name="strErrorResource">Resource key of error message</param>
    ''' <param name="strUseBoxID">use box id</param>
    ''' <param name="IsPrefixSuffix">the flag of prefix suffix</param>
    ''' <param name="devDate">MFP date</param>
    ''' <returns>True/False, validate the item data is success/failed</returns>
    ''' <remarks></remarks>
    Public Shared Function Validator(ByVal objAbbr As DataObjectV511s.Device.Address.CAbbr, _
                                     ByRef strErrorResource As String, ByVal strUseBoxID As String, ByVal devDate As String, ByVal IsPrefixSuffix As Boolean) As Boolean

        ' clear the error message
        strErrorResource = ""
        'The Box No is required if send mode is Box, special for NS codes
        Select Case objAbbr.WhatIsMySendMode
            ' Fax entries get no mode-specific check at this stage; only the general rules run
            ' later by Define.Validater apply to them.
            Case CEnumDefine.SendModeType.Fax
            Case CEnumDefine.SendModeType.Box
                ' An empty strUseBoxID skips the box check entirely. Otherwise it must be text
                ' that CBool accepts, such as "True", which the paste paths pass as
                ' Boolean.TrueString; any other text makes CBool throw.
                If strUseBoxID <> "" Then
                    CValidateError.CheckNeccesaryBox(objAbbr.SendConfiguration.AddressInfo, strErrorResource, CBool(strUseBoxID)) ' the box ID NS is required
                End If
            Case CEnumDefine.SendModeType.Ftp
                ' The FTP port is checked against the port-number rule held in the validater's
                ' speed-dial definition.
                CValidateError.CheckPortNumberFtp(objAbbr.SendConfiguration.AddressInfo, strErrorResource, Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.FtpServerMode.PortNo)
        End Select

        ' The general validation runs only when the mode-specific check found nothing, so at most
        ' one error resource is reported: the first stage that failed.
        If strErrorResource = "" Then
            If (Not Define.Validater.Execute(objAbbr, IsPrefixSuffix)) Then
                ' The resource key is built from the validater's last error status and format
                ' pattern, so it has to be read straight after Execute, before another validation
                ' overwrites them.
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
            End If
        End If

        'Check SMimeExpirationDate
        If strErrorResource = "" Then
            If objAbbr.WhatIsMySendMode = CEnumDefine.SendModeType.Email Then
                Dim objAddInfo As DataObjectV511s.Device.Address.Parameter.CAddressInfo = objAbbr.SendConfiguration.AddressInfo
                ' Only an email entry that reports an attached S/MIME certificate is checked, and
                ' the certificate is parsed from the bytes in SmimeSetting.CertData.
                If objAddInfo.SmimeData = "Exist" Then
                    Dim objcertificateCtrl As New X509Certificate(objAddInfo.SmimeSetting.CertData)
                    ' Both dates are parsed with CDate under the current culture, and a
                    ' certificate that expires before the device date fails. The paste paths pass
                    ' Now.ToString here, so in those paths the check is against the PC clock.
                    If CDate(objcertificateCtrl.GetExpirationDateString()) < CDate(devDate) Then
                        strErrorResource = "Error_SMime_File"
                    End If
                End If
            End If
        End If

        ' Success means no stage set a resource key; on failure the key stays in the ByRef
        ' strErrorResource for the caller to display.
        If strErrorResource = "" Then
            Return True
        Else
            Return False
        End If
    End Function

#End Region

    ''' <summary>
    ''' Import data validator
    ''' </summary>
    ''' <param name="objAbbrCollection"></param>
    ''' <remarks></remarks>
    Public Shared Sub ImportDataValidator(ByVal objAbbrCollection As DataObjectV511s.Device.Address.CAbbrCollection, ByVal sUseBoxID As String, ByVal devDate As String, ByVal IsPrefixSuffix As Boolean)
        ' validate the item data
        Dim strErrorResource As String = ""
        Dim objAbbr As DataObjectV511s.Device.Address.CAbbr
        For Each objAbbr In objAbbrCollection
            With objAbbr
                ' Only entries with IsEntry are validated, so empty slots keep their flags. A
                ' failing entry gets the Errors flag, while a passing entry keeps whatever flag it
                ' already had, so an earlier Errors flag is not cleared here.
                If .IsEntry Then
                    ' strErrorResource is reused across iterations, but Validator clears it first,
                    ' so each entry starts with no error.
                    If Not Validator(objAbbr, strErrorResource, sUseBoxID, devDate, IsPrefixSuffix) Then
                        ' set error flag if the item data is invalid
                        .EditFlag = CEnumDefine.EEditFlag.Errors
                    End If
                End If
            End With
        Next
    End Sub

    ''' <summary>
    ''' Convert item data
    ''' </summary>
    ''' <param name="objAbbrCollection"></param>
    ''' <remarks></remarks>
    Public Shared Sub ConvertItemData(ByVal objAbbrCollection As DataObjectV511s.Device.Address.CAbbrCollection)
        Dim objAbbr As DataObjectV511s.Device.Address.CAbbr
        For Each objAbbr In objAbbrCollection
            ' Any entry whose search key is one of the ten values listed in IsJapaneseSearchKey is
            ' rewritten to "Other"; every other key, including "Other" itself, is left unchanged.
            If IsJapaneseSearchKey(objAbbr) Then
                objAbbr.SearchKey = "Other"
            End If
        Next

    End Sub

    ''' <summary>
    ''' Matches the search key against a fixed list of ten values; anything else, including an empty
    ''' or Nothing key, returns False.
    ''' </summary>
    Private Shared Function IsJapaneseSearchKey(ByVal objAbbr As DataObjectV511s.Device.Address.CAbbr) As Boolean
        With objAbbr
            Select Case .SearchKey
                Case "Aa", _
                  "Ka", _
                  "Sa", _
                  "Ta", _
                  "Na", _
                  "Ha", _
                  "Ma", _
                  "Ya", _
                  "RaWa", _
                  "Ascii"
                    Return True
                Case Else
                    Return False
            End Select
        End With
    End Function

    ''' <summary>
    ''' Convert item data
    ''' </summary>
    ''' <param name="objAbbrCollection"></param>
    ''' <remarks></remarks>
    Public Shared Sub ConvertItemData(ByVal objAbbrCollection As v2.DataObject.Device.Address.CAbbrCollection)
        Dim objAbbr As v2.DataObject.Device.Address.CAbbr
        For Each objAbbr In objAbbrCollection
            ' Same rule as the DataObjectV511s overload, applied to the v2 data objects, so both
            ' object models map the same keys to "Other".
            If IsJapaneseSearchKey(objAbbr) Then
                objAbbr.SearchKey = "Other"
            End If
        Next

    End Sub

    ''' <summary>
    ''' Same ten-value list as the overload above; the two lists have to be changed together to keep
    ''' the conversions consistent.
    ''' </summary>
    Private Shared Function IsJapaneseSearchKey(ByVal objAbbr As v2.DataObject.Device.Address.CAbbr) As Boolean
        With objAbbr
            Select Case .SearchKey
                Case "Aa", _
                  "Ka", _
                  "Sa", _
                  "Ta", _
                  "Na", _
                  "Ha", _
                  "Ma", _
                  "Ya", _
                  "RaWa", _
                  "Ascii"
                    Return True
                Case Else
                    Return False
            End Select
        End With
    End Function

    ''' <summary>
    ''' Count the entried data and empty data
    ''' </summary>
    ''' <param name="objAbbrCollection"></param>
    ''' <param name="intEntryCount"></param>
    ''' <param name="intEmptyCount"></param>
    ''' <param name="intErrorCount"></param>
    ''' <remarks></remarks>
    Public Shared Sub DataCount(ByVal objAbbrCollection As DataObjectV511s.Device.Address.CAbbrCollection, _
                                ByRef intEntryCount As Integer, ByRef intEmptyCount As Integer, ByRef intErrorCount As Integer)

        ' All three ByRef outputs are reset first, so any values the caller passes in are
        ' discarded.
        intEntryCount = 0
        intEmptyCount = 0
        intErrorCount = 0

        Dim objAbbr As DataObjectV511s.Device.Address.CAbbr
        For Each objAbbr In objAbbrCollection
            ' Entried, Add and Edit count as entries and Errors counts as an error; any other
            ' flag, such as EmptyCanPaste or Delete, adds to neither count.
            Select Case objAbbr.EditFlag
                Case CEnumDefine.EEditFlag.Entried, CEnumDefine.EEditFlag.Add, CEnumDefine.EEditFlag.Edit
                    intEntryCount += 1
                Case CEnumDefine.EEditFlag.Errors
                    intErrorCount += 1
            End Select
        Next
        ' Empty is derived as total minus entries, so error entries count both as errors and as
        ' empty. For 10 items with 3 Entried and 2 Errors the results are entry 3, error 2, empty
        ' 7.
        intEmptyCount = objAbbrCollection.Count - intEntryCount

    End Sub

    ''' <summary>
    ''' Create send mode list (Speed Dial)
    ''' </summary>
    ''' <param name="strSendModeList"></param>
    ''' <param name="objParameterInfo"></param>
    ''' <param name="objDeviceInfo"></param>
    ''' <remarks></remarks>
    Public Shared Sub CreateSendModeList(ByRef strSendModeList() As String, _
                                        ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV511s.CDevice)

        ' Six modes are appended in this fixed order after anything already in the array, whatever
        ' device or parameter info is passed; calling twice with the same array yields twelve
        ' entries.
        AddSendModeList(strSendModeList, "Fax")
        AddSendModeList(strSendModeList, "Email")
        AddSendModeList(strSendModeList, "Smb")
        AddSendModeList(strSendModeList, "Ftp")
        AddSendModeList(strSendModeList, "WebDav")
        AddSendModeList(strSendModeList, "None")

    End Sub

    ''' <summary>
    ''' Grows the array by one element per call, and a Nothing array becomes a one-element array
    ''' holding strSendMode.
    ''' </summary>
    Private Shared Sub AddSendModeList(ByRef strSendModeList() As String, ByVal strSendMode As String)

        If strSendModeList Is Nothing Then
            ReDim strSendModeList(0)
            strSendModeList(0) = strSendMode
        Else
            ' Example: an array of two items has UBound 1, so the new item goes to index 2 after
            ' ReDim Preserve resizes the array to three elements.
            Dim intIndex As Integer = UBound(strSendModeList) + 1
            ReDim Preserve strSendModeList(intIndex)
            strSendModeList(intIndex) = strSendMode
        End If

    End Sub

#Region "Is Edited"

    ''' <summary>
    ''' Check the item data of collection object is edited or not
    ''' </summary>
    ''' <param name="objAbbrCollection">Abbr collection object of OMV4</param>
    ''' <returns>True/False, the item data of collection object is edited/not</returns>
    ''' <remarks></remarks>
    Public Shared Function IsEdited(ByVal objAbbrCollection As DataObjectV511s.Device.Address.CAbbrCollection) As Boolean
        ' The result comes entirely from the collection's own IsEdited state; nothing is computed
        ' here.
        Return (objAbbrCollection.IsEdited)
    End Function

#End Region

#Region "Is Error"

    ''' <summary>
    ''' Check the item of collection object is error or not
    ''' </summary>
    ''' <param name="objAbbrCollection">Abbr collection object of OMV4</param>
    ''' <returns>True/False, item of collection object is error/not</returns>
    ''' <remarks></remarks>
    Public Shared Function IsError(ByVal objAbbrCollection As DataObjectV511s.Device.Address.CAbbrCollection) As Boolean
        ' The result comes entirely from the collection's own IsError state.
        Return (objAbbrCollection.IsError)
    End Function

#End Region

#Region "AddressAbbr"

    ''' <summary>
    ''' Paste Abbr
    ''' </summary>
    ''' <param name="objFromData">Abbr collection object of OMV2</param>
    ''' <param name="objToData">Abbr collection object of OMV4</param>
    ''' <returns>Total of paste data</returns>
    ''' <remarks></remarks>
    Public Shared Function AddressAbbr(ByVal objFromData As v2.DataObject.Device.Address.CAbbrCollection, _
                                       ByVal objToData As DataObjectV511s.Device.Address.CAbbrCollection, ByVal intEditStartRow As Integer, ByVal IsPrefixSUffix As Boolean) As Integer
        ' intRow carries the search position forward between source items, so pasted entries keep
        ' their source order and never overwrite one another.
        Dim intRow As Integer = intEditStartRow
        Dim intCount As Integer = 0

        Dim strErrorResource As String = ""

        ' Example: start row 2, EmptyCanPaste slots at 3 and 5, three source items. The first goes
        ' to slot 3, the second to slot 5, the third finds no slot and is skipped, and the
        ' function returns 2.
        For intFromIndex = 0 To objFromData.Count - 1
            For intToIndex = intRow To objToData.Count - 1
                If objToData(intToIndex).EditFlag = CEnumDefine.EEditFlag.EmptyCanPaste Then
                    ' The v2 source item itself is changed before conversion: it is flagged Add
                    ' and takes the slot's AbbrNo, so the converted entry carries the target
                    ' numbering.
                    objFromData(intFromIndex).EditFlag = v2.DataObject.Device.Common.CEnumDefine.EEditFlag.Add
                    objFromData(intFromIndex).AbbrNo = objToData(intToIndex).AbbrNo

                    ' The whole slot is replaced by the converted item rather than having fields
                    ' copied into the existing one.
                    objToData(intToIndex) = DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V20toV511s.Address.CAbbr.ConvertItem(objFromData(intFromIndex))
                    ' Validation uses "True" as the box setting and the current time as the device
                    ' date. A failure only flags the entry; it still stays in the slot and still
                    ' counts as pasted.
                    If Not Validator(objToData(intToIndex), strErrorResource, Boolean.TrueString, Now.ToString, IsPrefixSUffix) Then
                        objToData(intToIndex).EditFlag = CEnumDefine.EEditFlag.Errors
                    End If

                    ' Exit For ends the slot search for this source item, and the next one resumes
                    ' just after the slot that was used.
                    intRow = intToIndex + 1
                    intCount += 1
                    Exit For
                End If
            Next
        Next

        Return intCount
    End Function

#End Region


#Region "GetComLineItemList"
    ''' <summary>
    ''' Get combox list item
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetComLineItemList() As ArrayList
        ' Each item pairs a fixed value with localized text; the value "Line1" is the same string
        ' GetPasteEnableData assigns to CommLine.
        Dim objArrayList As New ArrayList()
        With objArrayList
            .Add(New v2.Library.Combo.CComboBoxListItem("None", CResource.GetResource("CommLine_None", "", "")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Line1", CResource.GetResource("CommLine_1", "", "")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Line2", CResource.GetResource("CommLine_2", "", "")))
        End With
        Return objArrayList
    End Function
#End Region

#Region "CreateListColumns"

    ''' <summary>
    ''' Create listview columns
    ''' </summary>
    ''' <returns>List column collection object</returns>
    ''' <remarks></remarks>
    Public Shared Function CreateListColumns() As CListColumnCollection
        ' Columns are added in SUBITEM index order 0 to 6, each with a fixed width except the
        ' address column, which is given -2.
        Dim objListColumnCollection As New CListColumnCollection()
        With objListColumnCollection
            .Add(New CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status", "", ""), 65, HorizontalAlignment.Left, True))
            .Add(New CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True))
            .Add(New CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_DialName", "", ""), 150, HorizontalAlignment.Left, True))
            .Add(New CListColumn(SUBITEM_SEND_MODE, CResource.GetResource("ListColumn_SendMode", "", ""), 55, HorizontalAlignment.Left, True))
            .Add(New CListColumn(SUBITEM_ADDRESS, CResource.GetResource("ListColumn_Address", "", ""), -2, HorizontalAlignment.Left, True))
            .Add(New CListColumn(SUBITEM_WELL_USE, CResource.GetResource("ListColumn_WellUse", "", ""), 55, HorizontalAlignment.Left, True))
            .Add(New CListColumn(SUBITEM_SEARCH_KEY, CResource.GetResource("ListColumn_SearchKey", "", ""), 55, HorizontalAlignment.Left, True))
        End With
        Return objListColumnCollection
    End Function

#End Region

#Region "ResetListColumns"

    ''' <summary>
    ''' Reset ListView columns
    ''' </summary>
    ''' <param name="objListColumnCollection">List column collection object</param>
    ''' <param name="lstView">ListView object</param>
    ''' <remarks></remarks>
    Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListColumnCollection, ByVal lstView As ListView)

        With lstView
            ' ListView.Clear removes both the items and the columns, so the view has no rows after
            ' this call until they are added again.
            .Clear()

            Dim objColumn As CListColumn
            ' Columns are added in the collection's enumeration order, which for the output of
            ' CreateListColumns is the SUBITEM order.
            For Each objColumn In objListColumnCollection
                objColumn.AddColumn(.Columns)
            Next
        End With

    End Sub

#End Region


#Region "Paste Valiator"

    ''' <summary>
    '''  Get the abbr data that can be pasted to the device
    ''' </summary>
    ''' <param name="objClipDeviceManagementInfo"></param>
    ''' <param name="objClipAbbrCollection"></param>
    ''' <param name="objMyDeviceInfo"></param>
    ''' <param name="objMyDeviceManagementInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetPasteEnableData(ByVal objClipDeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                                              ByVal objClipAbbrCollection As DataObjectV511s.Device.Address.CAbbrCollection, _
                                              ByVal objMyDeviceInfo As DataObjectV511s.CDevice, _
                                              ByVal objMyDeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                                              ByVal objParameterInfo As CParameterInfo) _
                                                            As DataObjectV511s.Device.Address.CAbbrCollection

        Dim objNewAbbrCollection As New DataObjectV511s.Device.Address.CAbbrCollection()
        For Each objSourceAbbr As DataObjectV511s.Device.Address.CAbbr In objClipAbbrCollection
            ' objTargetAbbr stays Nothing unless the case for the entry's send mode accepts it,
            ' and a Nothing target means the entry is left out of the result.
            Dim objTargetAbbr As DataObjectV511s.Device.Address.CAbbr = Nothing
            With objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
                Select Case objSourceAbbr.WhatIsMySendMode
                    Case CEnumDefine.SendModeType.Box
                        'Same device
                        If objMyDeviceManagementInfo.MacAddress = objClipDeviceManagementInfo.MacAddress Then
                            objTargetAbbr = objSourceAbbr.Copy()
                        End If

                    Case CEnumDefine.SendModeType.Fax
                        'Can only paste to Fax-enabled model name
                        If .IsSupportFax OrElse objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix _
                                   AndAlso objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                            objTargetAbbr = objSourceAbbr.Copy()
                            ' Unless the comm line is automatic or the device supports a second
                            ' fax line, the line is forced to "Line1", so a "Line2" entry from
                            ' another device ends up on the first line.
                            If Not (objTargetAbbr.FaxConfiguration.FaxCommonMode.CommLine.IsAutoInfo OrElse .IsSupportFax2nd) Then
                                objTargetAbbr.FaxConfiguration.FaxCommonMode.CommLine.CommLine = "Line1"
                            End If
                            ' When the V.34 modem is not off, ECM is turned on: an entry with V.34
                            ' on and ECM off comes out with ECM on, while entries with V.34 off
                            ' keep their ECM setting.
                            If (Not objTargetAbbr.FaxConfiguration.FaxCommonMode.IsV34ModemOFF) AndAlso (objTargetAbbr.FaxConfiguration.FaxCommonMode.IsEcmOFF) Then
                                objTargetAbbr.FaxConfiguration.FaxCommonMode.IsEcmOFF = False
                            End If
                        End If

                    Case CEnumDefine.SendModeType.Email
                        ' Email entries are accepted without any device capability check.
                        objTargetAbbr = objSourceAbbr.Copy()

                    Case CEnumDefine.SendModeType.Ftp, CEnumDefine.SendModeType.Smb
                        ' FTP and SMB entries both require the device to support scanning.
                        If .IsSupportScan Then
                            objTargetAbbr = objSourceAbbr.Copy()
                        End If

                    Case CEnumDefine.SendModeType.Ifax
                        ' Whether Ifax, SIP fax, IP address fax and WebDAV entries are accepted is
                        ' decided by CParameterInfo for this device.
                        If objParameterInfo.IsSupportIfax(objMyDeviceInfo) Then
                            objTargetAbbr = objSourceAbbr.Copy()
                        End If

                    ' None entries, and any send mode without a case in this Select, are dropped.
                    Case CEnumDefine.SendModeType.None

                    Case CEnumDefine.SendModeType.SipFax
                        If objParameterInfo.IsSupportSipFax(objMyDeviceInfo) Then
                            objTargetAbbr = objSourceAbbr.Copy()
                        End If
                    Case CEnumDefine.SendModeType.IPAddressFax

                        If objParameterInfo.IsSupportIPAddressFax(objMyDeviceInfo) Then
                            objTargetAbbr = objSourceAbbr.Copy()
                        End If

                    Case CEnumDefine.SendModeType.WebDAV
                        If objParameterInfo.IsSupportWebDAV(objMyDeviceInfo) Then
                            objTargetAbbr = objSourceAbbr.Copy()
                        End If
                End Select

                If Not IsNothing(objTargetAbbr) Then
                    ' Reset the refer licence when pasting to another device
                    If objMyDeviceManagementInfo.MacAddress <> objClipDeviceManagementInfo.MacAddress _
                      Then
                        objTargetAbbr.ReferLicence.UseReferLicence = "Level"
                        objTargetAbbr.ReferLicence.ReferPossibleLevel = objSourceAbbr.ReferLicence.ReferPossibleLevel
                        If objTargetAbbr.ReferLicence.ReferGroupNo = "0" Then
                            objTargetAbbr.ReferLicence.ReferGroupNo = "1"
                        End If
                    End If

                    If objTargetAbbr IsNot Nothing Then
                        ' The stored item is a further Copy of the adjusted target rather than
                        ' objTargetAbbr itself.
                        objNewAbbrCollection.Add(objTargetAbbr.Copy)
                    End If
                End If
            End With
        Next

        '      Ensure RestrictedDealing conversion relevant requires
        If objMyDeviceInfo.WhatIsMyMarketArea <> CEnumDefine.MarketAreaType.NonRestricted Then
            ' Outside the NonRestricted market area, the pasted entries also have their listed
            ' search keys replaced with "Other" through ConvertItemData.
            ConvertItemData(objNewAbbrCollection)
        End If

        Return objNewAbbrCollection

    End Function

    ''' <summary>
    '''  When paste the address will:
    '''     1. Delete the original address in all of group and program key
    '''     2. Display the cancel paste popup window before delete the original address.
    ''' 
    ''' </summary>
    ''' <param name="objOriginalAbbr"></param>
    ''' <param name="objEditAbbr"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function LinkCancelToGroupAndProgram(ByVal objOriginalAbbr As DataObjectV511s.Device.Address.CAbbr, _
                                                       ByVal objEditAbbr As DataObjectV511s.Device.Address.CAbbr, _
                                                       ByVal objGroupAbbrCollection As DataObjectV511s.Device.Address.CGroupAbbrCollection, _
                                                       ByVal objProgramKeyCollection As DataObjectV511s.Device.Address.CProgramKeyCollection, _
                                                       ByVal objParameterInfo As CParameterInfo, _
                                                       ByVal objMyDeviceInfo As DataObjectV511s.CDevice) As DialogResult

        Dim originalSendGroupType As CEnumDefine.SendGroupType
        Dim editSendGroupType As CEnumDefine.SendGroupType

        ' Both send modes are reduced to a send group (Email, File or Fax), so only a change
        ' across groups, such as Fax to Ftp, leads to the confirmation and the cleanup below.
        originalSendGroupType = GetSendGroupType(objOriginalAbbr.SendConfiguration.AddressInfo.SendMode)
        editSendGroupType = GetSendGroupType(objEditAbbr.SendConfiguration.AddressInfo.SendMode)

        ' Pasting into an EmptyCanPaste slot has no existing references to clean up, so it returns
        ' OK without a prompt.
        If objEditAbbr.EditFlag = CEnumDefine.EEditFlag.EmptyCanPaste Then
            Return DialogResult.OK
        End If

        If editSendGroupType = originalSendGroupType Then
            Return DialogResult.OK
        End If

        '--------------------Show Confirm Message---------------------
        Dim mgsBox As New CMessageBox(objParameterInfo.MessageBoxTitle)


        ' Answering No returns before any group or program key is changed, so the caller can
        ' cancel the paste.
        If mgsBox.ShowYesNoMsg("Message_ComfirmChangeComMode") = DialogResult.No Then
            Return DialogResult.No
        End If
        '------------------------------------------------------------------

        '---------------- Start Delete Group and Program-----------------
        Dim indexOfAbbr As Integer
        Dim countOfAbbr As Integer
        Dim processIndex As Integer

        'Check out all of Group, if it has this address and can not cross the SendMode, Delete this address.
        For Each objGroupAbbr As DataObjectV511s.Device.Address.CGroupAbbr In objGroupAbbrCollection
            With objGroupAbbr
                If .IsEntry Or .IsError Then
                    ' When the new send group is Email no group is changed; otherwise only groups
                    ' whose own send group differs from the new one are searched.
                    If editSendGroupType <> CEnumDefine.SendGroupType.Email Then
                        If .WhatIsMySendGroup <> editSendGroupType Then
                            ' -1 marks the number as not found. Numbers are compared after CInt,
                            ' so "007" and "7" match, and only the first matching position is
                            ' removed.
                            indexOfAbbr = -1
                            countOfAbbr = .AbbrNoList.Count
                            For processIndex = 0 To countOfAbbr - 1 Step 1
                                If CInt(.AbbrNoList(processIndex)) = CInt(objEditAbbr.AbbrNo) Then
                                    indexOfAbbr = processIndex
                                    Exit For
                                End If
                            Next
                            If indexOfAbbr <> -1 Then
                                .AbbrNoList.RemoveAt(indexOfAbbr)
                                ' A group in Edit state drops back to Entried after the number is
                                ' removed; any other flag is kept.
                                If .EditFlag = CEnumDefine.EEditFlag.Edit Then
                                    .EditFlag = CEnumDefine.EEditFlag.Entried
                                End If
                                ' countOfAbbr now holds the list size after the removal, so a
                                ' group left with no numbers, including one that already had none,
                                ' is passed with the program-key collection to
                                ' CGroupAbbr.DeleteGroupAbbr.
                                countOfAbbr = countOfAbbr - 1
                            End If
                            ' If there is no abbr data, remove the group
                            If countOfAbbr = 0 Then
                                CGroupAbbr.DeleteGroupAbbr(objGroupAbbr, objProgramKeyCollection)
                            End If
                        End If
                    End If
                End If

            End With
        Next

        For Each objProgramKey As DataObjectV511s.Device.Address.CProgramKey In objProgramKeyCollection
            With objProgramKey
                If .IsEntry Or .IsError Then
                    If editSendGroupType <> CEnumDefine.SendGroupType.Email Then
                        If .WhatIsMySendGroup <> editSendGroupType Then
                            ' Only SpeedDial program keys that point at the edited entry's number
                            ' are deleted, under the same conditions as the groups: entered or in
                            ' error, new group not Email, and a different send group.
                            If .WhatIsMySendMode = CEnumDefine.SendModeType.SpeedDial Then
                                If CInt(.SendConfiguration.AddressInfo.AbbrNo) = CInt(objEditAbbr.AbbrNo) Then
                                    CProgramKey.DeleteProgramKey(objProgramKey, objMyDeviceInfo)
                                End If
                            End If
                        End If
                    End If
                End If

            End With
        Next

        ' The list view is refreshed once, after all deletions, and the function then reports OK.
        objParameterInfo.UpdateListViewByDeleteSpeedDial()

        Return DialogResult.OK

    End Function

    ''' <summary>
    ''' Ftp and Smb map to File, Fax maps to Fax, and Email, Box, Ifax, Abbr, GroupAbbr,
    ''' UniversalSend, None and the empty string all map to Email.
    ''' </summary>
    Private Shared Function GetSendGroupType(ByVal strSendMode As String) As CEnumDefine.SendGroupType
        Select Case strSendMode
            Case "Email"
                Return CEnumDefine.SendGroupType.Email
            Case "Ftp"
                Return CEnumDefine.SendGroupType.File
            Case "Smb"
                Return CEnumDefine.SendGroupType.File
            Case "Fax"
                Return CEnumDefine.SendGroupType.Fax
            Case "Box"
                Return CEnumDefine.SendGroupType.Email
            Case "Ifax"
                Return CEnumDefine.SendGroupType.Email
            Case "Abbr"
                Return CEnumDefine.SendGroupType.Email
            Case "GroupAbbr"
                Return CEnumDefine.SendGroupType.Email
            Case "UniversalSend"
                Return CEnumDefine.SendGroupType.Email
            Case "None"
                Return CEnumDefine.SendGroupType.Email
            Case ""
                Return CEnumDefine.SendGroupType.Email
            Case "SipFax"
            Case "IPAddressFax"
        End Select
    End Function

#End Region

#Region "Convert Abbr SendMode"
    ''' <summary>
    ''' Convert abbr send mode
    ''' </summary>
    ''' <param name="objAbbrCollection">AbbrCollection object</param>
    ''' <param name="_SendMode">Current paste localtion support send mode</param>
    ''' <param name="_TargetModel">Current paste localtion support target mode</param>
    ''' <remarks></remarks>
    Public Shared Sub ConvertSendMode(ByVal objAbbrCollection As DataObjectV511s.Device.Address.CAbbrCollection, _
                                   ByVal _SendMode As DataObjectV511s.Device.Common.CEnumDefine.SendModeType, _
                                   ByVal _TargetModel As DataObjectV511s.Device.Common.CEnumDefine.TargetModelType)
        ' A Fax target needs no conversion, so the collection is returned unchanged.
        If _SendMode = CEnumDefine.SendModeType.Fax Then Return

        ' For a SIP fax target every entry is converted whatever its own send mode: the fax number
        ' moves to the SIP fax address and the fax number is cleared, so fax number "0123" becomes
        ' SIP number "0123" with an empty fax number. Any other target mode leaves all entries
        ' unchanged.
        If _SendMode = CEnumDefine.SendModeType.SipFax Then
            For Each objAbbr As DataObjectV511s.Device.Address.CAbbr In objAbbrCollection
                objAbbr.SendConfiguration.AddressInfo.SendMode = CEnumDefine.SendModeType.SipFax.ToString
                objAbbr.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber = objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber
                objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = ""
                ' The network fax model is set from the enum name of the target model.
                objAbbr.FaxConfiguration.NetworkFaxMode.Model = _TargetModel.ToString()
            Next
        End If

    End Sub

#End Region


#Region "Convert from Abbr of OMV2 to OMV4"
    ''' <summary>
    ''' Converts the data within the speed dial collection object to an target object
    ''' </summary>
    ''' <param name="objFromData">Speed Dial Collection object of OMV2</param>
    ''' <param name="objToData">Speed Dial Collection object of OMV4</param>
    ''' <remarks></remarks>
    Public Shared Sub ConvertCollection(ByVal objFromData As v2.DataObject.Device.Address.CAbbrCollection, _
                                        ByVal objToData As DataObjectV511s.Device.Address.CAbbrCollection)

        ' Converted items are appended and objToData is not cleared first, so any entries already
        ' in it stay in front of the new ones.
        For intIndex As Integer = 0 To objFromData.Count - 1
            objToData.Add(DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V20toV511s.Address.CAbbr.ConvertItem(objFromData(intIndex)))
        Next

    End Sub

    ''' <summary>
    ''' Convert item data
    ''' </summary>
    ''' <param name="objFromData">Speed Dial Collection object of OMV4</param>
    ''' <param name="objToData">Speed Dial Collection object of OMV4</param>
    ''' <param name="intEditStartRow">Start row index</param>
    ''' <returns>Count of pasted data</returns>
    ''' <remarks></remarks>
    Public Shared Function AddressAbbr(ByVal objFromData As DataObjectV511s.Device.Address.CAbbrCollection, _
                                       ByVal objToData As DataObjectV511s.Device.Address.CAbbrCollection, ByVal intEditStartRow As Integer, ByVal IsPrefixSuffix As Boolean) As Integer

        ' Same slot search as the v2 overload: intRow advances past each used slot, and source
        ' items left over once the EmptyCanPaste slots run out are not pasted or counted.
        Dim intRow As Integer = intEditStartRow
        Dim intCount As Integer = 0

        Dim strErrorResource As String = ""

        For intFromIndex = 0 To objFromData.Count - 1
            For intToIndex = intRow To objToData.Count - 1
                If objToData(intToIndex).EditFlag = CEnumDefine.EEditFlag.EmptyCanPaste Then
                    objFromData(intFromIndex).EditFlag = CEnumDefine.EEditFlag.Add
                    objFromData(intFromIndex).AbbrNo = objToData(intToIndex).AbbrNo

                    ' Unlike the v2 overload, the source object itself is placed in the slot, so
                    ' objFromData and objToData share it, and the flag and AbbrNo changes above
                    ' show up in both collections.
                    objToData(intToIndex) = objFromData(intFromIndex)

                    ' An entry marked "Exist" without an SmimeSetting is downgraded to "NoExist",
                    ' which keeps Validator from reading certificate data from a Nothing setting;
                    ' otherwise the setting's AddressNo is set to the entry's new number.
                    If objToData(intToIndex).SendConfiguration.AddressInfo.SmimeData = "Exist" Then
                        If objToData(intToIndex).SendConfiguration.AddressInfo.SmimeSetting Is Nothing Then
                            objToData(intToIndex).SendConfiguration.AddressInfo.SmimeData = "NoExist"
                        Else
                            objToData(intToIndex).SendConfiguration.AddressInfo.SmimeSetting.AddressNo = objToData(intToIndex).AbbrNo
                        End If
                    End If


                    ' Validation uses "True" as the box setting and the current time as the device
                    ' date; a failing entry is flagged Errors but still counts as pasted.
                    If Not Validator(objToData(intToIndex), strErrorResource, Boolean.TrueString, Now.ToString, IsPrefixSuffix) Then
                        objToData(intToIndex).EditFlag = CEnumDefine.EEditFlag.Errors
                    End If


                    intRow = intToIndex + 1
                    intCount += 1
                    Exit For

                End If
            Next
        Next

        Return intCount
    End Function

#End Region

#Region "Empty Data Count"
    ''' <summary>
    ''' Get Empty Data Count of AbbrCollection
    ''' </summary>
    ''' <param name="objAbbrCollection">SpeedDial Collection object of OMV4</param>
    ''' <returns>Count of Empty data</returns>
    ''' <remarks></remarks>
    Public Shared Function EmptyDataCount(ByVal objAbbrCollection As DataObjectV511s.Device.Address.CAbbrCollection) As Integer
        ' Delete counts as occupied here, unlike in DataCount, so the two can differ. With 10
        ' items of which 2 are Entried, 1 Delete and 1 Errors, this returns 7 while DataCount
        ' reports 8 empty.
        Dim intCountEntried As Integer
        ' count the entried data
        For Each objItem As DataObjectV511s.Device.Address.CAbbr In objAbbrCollection
            Select Case objItem.EditFlag
                Case CEnumDefine.EEditFlag.Entried, CEnumDefine.EEditFlag.Add, CEnumDefine.EEditFlag.Delete, CEnumDefine.EEditFlag.Edit
                    intCountEntried += 1
            End Select
        Next
        Return objAbbrCollection.Count - intCountEntried
    End Function
#End Region

End Class
End Namespace
