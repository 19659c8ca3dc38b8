' Imports an address book from an external file and merges its entries into the device's
' abbreviated-address list, returning "" on success or a message key otherwise. A request to the
' older file import library is sent first through the parent form. Its status picks the path. On
' FAILED, whatever device data the result holds is converted to the current data model and
' flattened into one Hashtable per entry, and those rows go to the newer import controller.
' Entries that come back are rebuilt as address objects, can be adjusted through option dialogs,
' and are finally added to the device's collection.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v3.Library.FileImportLibV40
Imports DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data
Imports DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data.Info.Parameter
Imports DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Namespace GUI.Main.Controls
Partial Public Class CFileAccess
    '----------------------------------------------------------------------
    '''<summary>
    '''read external address file.
    '''</summary>
    Public Function LoadAbbrFromFile(ByVal intListStartRowCount As Integer, ByVal intListSelectRowCount As Integer, ByRef objDeviceInfo As CDevice, ByVal intSelectRow As Integer) As String

        ' Passed as the request's Limit below; the row range that is imported comes from the two
        ' row-count parameters instead.
        Const LIMIT_ITEM_NO As Integer = 0

        ' The older-library request is filled in first because its result decides every later
        ' step; objV2Result is assigned only from FileImportExecute.
        Dim objV2Request As New v2.Library.FileImportLib.Data.CRequest
        Dim objV2Result As v2.Library.FileImportLib.Data.CResult

        Dim objV3Controller As CFileImportController
        Dim objV3Request As New CRequest
        ' objV3Result is first filled from the older result and is replaced only when the newer
        ' controller actually runs in the FAILED branch.
        Dim objV3Result As New CResult()
        'V3.1で機種切替の為生成
        objV3Controller = New CFileImportController()
        ' Reassigned to a fresh Hashtable for each entry in the inline conversion loops, so rows
        ' never share keys.
        Dim objV3AbbrList As Hashtable
        ' Target of every version conversion; the per-entry rows that reach the newer request are
        ' read from its DeviceDataB02 or built from it by MakeAbbrHash.
        Dim objV4DeviceData As New CDevice

        ' Stays "" for a successful load with at least one entry and for FAILED_LIMIT, which has
        ' no assignment of its own.
        Dim strReturn As String = ""

        ' These empty device objects serve as probes: their Key values are checked against the
        ' older result in a fixed order, and the branch that matches receives a copy of the stored
        ' data in the matching object.
        Dim objV2DeviceFrom02 As New v2.DataObjectV23.CDevice
        Dim objV3DeviceFrom30 As New v3.DataObjectV30.CDevice
        Dim objV3DeviceFrom31 As New v3.DataObjectV31.CDevice
        Dim objV4DeviceFrom41 As New v4.DataObjectV41.CDevice
        Dim objV4DeviceFrom345 As New v4.DataObjectV345.CDevice
        Dim objV4DeviceFrom34 As New v4.DataObjectV34.CDevice
        Dim objV4DeviceFrom322 As New v4.DataObjectV322.CDevice
        Dim objV4DeviceFrom40 As New v4.DataObjectV40.CDevice
        Dim objV3DeviceFrom32 As New v3.DataObjectV32.CDevice
        Dim objV4DeviceFrom401 As New v4.DataObjectV401.CDevice

        ' The second argument is True only when the device's market area string is exactly
        ' "Japan".
        setCommonSetting(objV2Request.CommonSetting, (objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan"))
        ' The start and select row counts are handed to the library unchanged, so the caller
        ' decides which part of the file's list is read.
        With objV2Request.ImportLimitSetting
            .Limit = LIMIT_ITEM_NO
            .ListStartRowCount = intListStartRowCount
            .ListSelectRowCount = intListSelectRowCount
        End With
        ' Asks the library for address data rather than any other import item.
        objV2Request.ImportItem = v2.Library.FileImportLib.Constant.Fixed.EImportItem.ADDRESS
        ' Each send-mode flag comes from the device's support check, so the library is told which
        ' kinds of destinations the device can accept.
        With objV2Request.AbbrRequestItems.SendModeOptions
            .Email = myParameterInfo.IsSupportEmail(objDeviceInfo)                                      'メール(要メンテナンス)
            .IFax = myParameterInfo.IsSupportIfax(objDeviceInfo)                                        'インターネットFAX(要メンテナンス)
            .Fax = myParameterInfo.IsSupportFax(objDeviceInfo, "")                                      'ファクス(要メンテナンス)
            .Ftp = myParameterInfo.IsSupportFtp(objDeviceInfo, "")                                      'FTP(要メンテナンス)
            .Smb = myParameterInfo.IsSupportSmb(objDeviceInfo, "")                                      'SMB(要メンテナンス)
        End With
        ' Automatic change is turned off for this import.
        objV2Request.AbbrRequestItems.AutoChange = False

        ' The device key becomes the version key; an empty or missing key later makes the FAILED
        ' branch report FAILED_FILE_FORMAT without calling the newer controller.
        objV2Request.VersionKey = objDeviceInfo.Key
        ' These three send modes exist only on the newer request, so they are set here and are not
        ' part of the older request.
        With objV3Request.AbbrRequestItems.SendModeOptions
            'DeviceData/AbbrRequestItems/SendModeOptions 
            .SipFax = myParameterInfo.IsSupportSipFax(objDeviceInfo)                                    'SIPファクス(要メンテナンス)
            .IPAddressFax = myParameterInfo.IsSupportIPAddressFax(objDeviceInfo)                        'IPアドレスファクス(要メンテナンス)
            .WebDav = myParameterInfo.IsSupportWebDAV(objDeviceInfo)                                    'WebDAV(要メンテナンス)
        End With

        'FileImportLib呼び出し
        objV2Result = myParentForm.FileImportExecute(objV2Request)

        'V3Requestオブジェクトと現在の契約情報を保存しておく
        objV3Request.SetV3DataObject(objV2Request)

        'V3Resultオブジェクトに戻り値を保存しておく
        objV3Result.SetV3DataObject(objV2Result)

        ' SUCCESS means the older library produced a complete object; FAILED means the file must
        ' be reconverted through the newer controller; any other status goes straight to the
        ' message mapping below.
        Select Case objV3Result.Status
            ' The branches below test the stored device keys in a fixed order, newest formats
            ' first, and only the first match is converted; if none matches, no rows are added but
            ' the controller still runs when a version key is present.
            Case EStatus.FAILED

                '----------------------------------------------------------------------------------------------------
                'ファイルから読み込んだユーザ情報（V2）をV4に変換する
                'V4の契約情報データにデータ移入
                '----------------------------------------------------------------------------------------------------

                If objV2Result.ContainsDevice(objDeviceInfo.Key) Then
                    '自身
                    objV4DeviceData.DeviceDataB02 = CType(objV2Result.GetDevice(objDeviceInfo.Key), DataObjectV511s.CDevice).DeviceDataB02.Copy

                    '●V4->V3.0
                    For Each objAbbr As v4.DataObjectV511s.Device.Address.CAbbr In objV4DeviceData.DeviceDataB02.Address.AbbrCollection
                        ' Every row receives the same fixed set of keys whatever the send mode, so
                        ' later lookups by key always find an entry.
                        objV3AbbrList = New Hashtable
                        ' ToUpper makes the match case-insensitive: a stored "WebDav" becomes
                        ' "WEBDAV" and maps to ESendMode.WEBDAV; any text not listed maps to
                        ' ESendMode.UNKNOWN.
                        Select Case objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper
                            Case "EMAIL"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.EMAIL)
                            Case "FAX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.FAX)
                            Case "IFAX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.IFAX)
                            Case "SMB"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.SMB)
                            Case "FTP"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.FTP)
                            Case "IPADDRESSFAX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.IPADDRESSFAX)
                            Case "SIPFAX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.SIPFAX)
                            Case "BOX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.BOX)
                            Case "WEBDAV"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.WEBDAV)
                            Case Else
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.UNKNOWN)
                        End Select
                        ' Number, name and all per-mode destination fields are copied even when
                        ' they belong to another send mode, usually as whatever defaults the
                        ' object carries.
                        objV3AbbrList.Add(EAbbrKey.ABBRNO, objAbbr.AbbrNo)
                        objV3AbbrList.Add(EAbbrKey.NAME, objAbbr.Name)
                        ' Email and internet fax entries both keep their destination in a ToInfo
                        ' property of their own mode object.
                        objV3AbbrList.Add(EAbbrKey.EMAIL, objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo)
                        objV3AbbrList.Add(EAbbrKey.FAXNUMBER, objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
                        objV3AbbrList.Add(EAbbrKey.IFAX, objAbbr.SendConfiguration.AddressInfo.IfaxMode.ToInfo)
                        objV3AbbrList.Add(EAbbrKey.SMB_HOST, objAbbr.SendConfiguration.AddressInfo.SmbMode.Host)
                        objV3AbbrList.Add(EAbbrKey.SMB_FOLDER, objAbbr.SendConfiguration.AddressInfo.SmbMode.Folder)
                        objV3AbbrList.Add(EAbbrKey.SMB_USER, objAbbr.SendConfiguration.AddressInfo.SmbMode.User)
                        objV3AbbrList.Add(EAbbrKey.SMB_PASSWORD, objAbbr.SendConfiguration.AddressInfo.SmbMode.Password)
                        objV3AbbrList.Add(EAbbrKey.FTP_ADDRESS, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Address)
                        objV3AbbrList.Add(EAbbrKey.FTP_FOLDER, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Folder)
                        'FTPポートは未対応で未定
                        objV3AbbrList.Add(EAbbrKey.FTP_USER, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.User)
                        objV3AbbrList.Add(EAbbrKey.FTP_PASSWORD, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Password)
                        objV3AbbrList.Add(EAbbrKey.IPADDRESSFAX_HOST, objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)
                        ' The port is stored as is; the rebuild step later applies it only when it
                        ' is not an empty string.
                        objV3AbbrList.Add(EAbbrKey.IPADDRESSFAX_PORTNO, objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo)
                        objV3AbbrList.Add(EAbbrKey.SIPFAX, objAbbr.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber)
                        objV3AbbrList.Add(EAbbrKey.WEBDAV_ADDRESS, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Address)
                        objV3AbbrList.Add(EAbbrKey.WEBDAV_FOLDER, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Folder)
                        'WebDAV ポート (未対応)
                        objV3AbbrList.Add(EAbbrKey.WEBDAV_USER, objAbbr.SendConfiguration.AddressInfo.WebDavMode.User)
                        objV3AbbrList.Add(EAbbrKey.WEBDAV_PASSWORD, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Password)

                        '編集フラグの引き渡し
                        objV3AbbrList.Add(EAbbrKey.EDITFLAG, objAbbr.EditFlag)
                        '検索キーの引き渡し
                        objV3AbbrList.Add(EAbbrKey.SEARCHKEY, objAbbr.SearchKey)
                        'プリフィックス・サフィックス
                        objV3AbbrList.Add(EAbbrKey.PREFIXSUFFIX, objAbbr)

                        ' The finished row joins the newer request's collection, which the
                        ' controller receives as its input data.
                        objV3Request.ImportData.DeviceData.AbbrCollection.Add(objV3AbbrList)
                    Next

                ElseIf objV2Result.ContainsDevice(objV4DeviceFrom41.Key) Then
                    'V4.1
                    objV4DeviceFrom41.DeviceDataB02 = CType(objV2Result.GetDevice(objV4DeviceFrom41.Key), v4.DataObjectV41.CDevice).DeviceDataB02.Copy

                    ' The copied data is converted into the current data model before the rows are
                    ' built, so every branch produces rows from the same object type.
                    objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V41toV511s.CConvertDevice.DataDataToV511s(objV4DeviceFrom41.DeviceDataB02)

                    ' MakeAbbrHash builds the row list from the converted device; each row is
                    ' appended unchanged to the request.
                    For Each objV3AbbrDefaultList As Hashtable In MakeAbbrHash(objV4DeviceData).AbbrCollection
                        objV3Request.ImportData.DeviceData.AbbrCollection.Add(objV3AbbrDefaultList)
                    Next

                ElseIf objV2Result.ContainsDevice(objV4DeviceFrom401.Key) Then
                    'V4.0.1
                    objV4DeviceFrom401.DeviceDataB02 = CType(objV2Result.GetDevice(objV4DeviceFrom401.Key), v4.DataObjectV401.CDevice).DeviceDataB02.Copy

                    ' Same pattern as above, using the converter for this stored format.
                    objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V401toV511s.CConvertDevice.DataDataToV511s(objV4DeviceFrom401.DeviceDataB02)

                    For Each objV3AbbrDefaultList As Hashtable In MakeAbbrHash(objV4DeviceData).AbbrCollection
                        objV3Request.ImportData.DeviceData.AbbrCollection.Add(objV3AbbrDefaultList)
                    Next


                ElseIf objV2Result.ContainsDevice(objV4DeviceFrom345.Key) Then
                    'V3.45
                    objV4DeviceFrom345.DeviceDataB02 = CType(objV2Result.GetDevice(objV4DeviceFrom345.Key), v4.DataObjectV345.CDevice).DeviceDataB02.Copy

                    ' Same pattern, for the format held under this key.
                    objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V345toV511s.CConvertDevice.DataDataToV511s(objV4DeviceFrom345.DeviceDataB02)

                    For Each objV3AbbrDefaultList As Hashtable In MakeAbbrHash(objV4DeviceData).AbbrCollection
                        objV3Request.ImportData.DeviceData.AbbrCollection.Add(objV3AbbrDefaultList)
                    Next

                ElseIf objV2Result.ContainsDevice(objV4DeviceFrom34.Key) Then
                    'V3.4
                    objV4DeviceFrom34.DeviceDataB02 = CType(objV2Result.GetDevice(objV4DeviceFrom34.Key), v4.DataObjectV34.CDevice).DeviceDataB02.Copy

                    ' Same pattern, for the format held under this key.
                    objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V34toV511s.CConvertDevice.DataDataToV511s(objV4DeviceFrom34.DeviceDataB02)

                    For Each objV3AbbrDefaultList As Hashtable In MakeAbbrHash(objV4DeviceData).AbbrCollection
                        objV3Request.ImportData.DeviceData.AbbrCollection.Add(objV3AbbrDefaultList)
                    Next

                ElseIf objV2Result.ContainsDevice(objV4DeviceFrom322.Key) Then
                    'V3.2で保持している場合
                    objV4DeviceFrom322.DeviceDataB02 = CType(objV2Result.GetDevice(objV4DeviceFrom322.Key), v4.DataObjectV322.CDevice).DeviceDataB02.Copy

                    ' Same pattern; the key is checked after the newer formats, so a file holding
                    ' several keys is read from the first one found.
                    objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V322toV511s.CConvertDevice.DataDataToV511s(objV4DeviceFrom322.DeviceDataB02)


                    For Each objV3AbbrDefaultList As Hashtable In MakeAbbrHash(objV4DeviceData).AbbrCollection
                        objV3Request.ImportData.DeviceData.AbbrCollection.Add(objV3AbbrDefaultList)
                    Next

                ElseIf objV2Result.ContainsDevice(objV4DeviceFrom40.Key) Then
                    'V4.0で保持している場合
                    objV4DeviceFrom40.DeviceDataB02 = CType(objV2Result.GetDevice(objV4DeviceFrom40.Key), v4.DataObjectV40.CDevice).DeviceDataB02.Copy

                    ' Same pattern, for the format held under this key.
                    objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V40toV511s.CConvertDevice.DataDataToV511s(objV4DeviceFrom40.DeviceDataB02)

                    For Each objV3AbbrDefaultList As Hashtable In MakeAbbrHash(objV4DeviceData).AbbrCollection
                        objV3Request.ImportData.DeviceData.AbbrCollection.Add(objV3AbbrDefaultList)
                    Next


                ElseIf objV2Result.ContainsDevice(objV3DeviceFrom32.Key) Then
                    'V3.2で保持している場合
                    objV3DeviceFrom32.DeviceDataB02 = CType(objV2Result.GetDevice(objV3DeviceFrom32.Key), v3.DataObjectV32.CDevice).DeviceDataB02.Copy

                    ' Same pattern, for the format held under this key.
                    objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V32toV511s.CConvertDevice.DataDataToV511s(objV3DeviceFrom32.DeviceDataB02)

                    For Each objV3AbbrDefaultList As Hashtable In MakeAbbrHash(objV4DeviceData).AbbrCollection
                        objV3Request.ImportData.DeviceData.AbbrCollection.Add(objV3AbbrDefaultList)
                    Next


                ElseIf objV2Result.ContainsDevice(objV3DeviceFrom31.Key) Then
                    'V3.1で保持している場合
                    objV3DeviceFrom31.DeviceDataB02 = CType(objV2Result.GetDevice(objV3DeviceFrom31.Key), v3.DataObjectV31.CDevice).DeviceDataB02.Copy

                    ' Same pattern, for the format held under this key.
                    objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V31toV511s.CConvertDevice.DataDataToV511s(objV3DeviceFrom31.DeviceDataB02)

                    For Each objV3AbbrDefaultList As Hashtable In MakeAbbrHash(objV4DeviceData).AbbrCollection
                        objV3Request.ImportData.DeviceData.AbbrCollection.Add(objV3AbbrDefaultList)
                    Next

                ElseIf objV2Result.ContainsDevice(objV3DeviceFrom30.Key) Then
                    'V3.0で保持している場合
                    objV3DeviceFrom30.DeviceDataB02 = CType(objV2Result.GetDevice(objV3DeviceFrom30.Key), v3.DataObjectV30.CDevice).DeviceDataB02.Copy

                    ' Same pattern, for the oldest of these keyed formats.
                    objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V30toV511s.CConvertDevice.DataDataToV511s(objV3DeviceFrom30.DeviceDataB02)

                    For Each objV3AbbrDefaultList As Hashtable In MakeAbbrHash(objV4DeviceData).AbbrCollection
                        objV3Request.ImportData.DeviceData.AbbrCollection.Add(objV3AbbrDefaultList)
                    Next

                ElseIf objV2Result.ContainsDevice(objV2DeviceFrom02.Key) Then
                    'V2で保持している場合
                    objV2DeviceFrom02.DeviceDataB02 = CType(objV2Result.GetDevice(objV2DeviceFrom02.Key), v2.DataObjectV23.CDevice).DeviceDataB02.Copy

                    '●V4
                    objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V23toV511s.CConvertDevice.DataDataToV511s(objV2DeviceFrom02.DeviceDataB02)

                    '●V4->V3.0
                    For Each objAbbr As v4.DataObjectV511s.Device.Address.CAbbr In objV4DeviceData.DeviceDataB02.Address.AbbrCollection
                        ' This branch builds the rows inline with the same mapping as the first
                        ' branch instead of calling MakeAbbrHash.
                        objV3AbbrList = New Hashtable
                        ' Same case-insensitive mapping as above; unknown text gives
                        ' ESendMode.UNKNOWN.
                        Select Case objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper
                            Case "EMAIL"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.EMAIL)
                            Case "FAX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.FAX)
                            Case "IFAX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.IFAX)
                            Case "SMB"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.SMB)
                            Case "FTP"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.FTP)
                            Case "IPADDRESSFAX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.IPADDRESSFAX)
                            Case "SIPFAX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.SIPFAX)
                            Case "BOX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.BOX)
                            Case "WEBDAV"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.WEBDAV)
                            Case Else
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.UNKNOWN)
                        End Select
                        objV3AbbrList.Add(EAbbrKey.ABBRNO, objAbbr.AbbrNo)
                        objV3AbbrList.Add(EAbbrKey.NAME, objAbbr.Name)
                        objV3AbbrList.Add(EAbbrKey.EMAIL, objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo)
                        objV3AbbrList.Add(EAbbrKey.FAXNUMBER, objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
                        objV3AbbrList.Add(EAbbrKey.IFAX, objAbbr.SendConfiguration.AddressInfo.IfaxMode.ToInfo)
                        objV3AbbrList.Add(EAbbrKey.SMB_HOST, objAbbr.SendConfiguration.AddressInfo.SmbMode.Host)
                        objV3AbbrList.Add(EAbbrKey.SMB_FOLDER, objAbbr.SendConfiguration.AddressInfo.SmbMode.Folder)
                        objV3AbbrList.Add(EAbbrKey.SMB_USER, objAbbr.SendConfiguration.AddressInfo.SmbMode.User)
                        objV3AbbrList.Add(EAbbrKey.SMB_PASSWORD, objAbbr.SendConfiguration.AddressInfo.SmbMode.Password)
                        objV3AbbrList.Add(EAbbrKey.FTP_ADDRESS, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Address)
                        objV3AbbrList.Add(EAbbrKey.FTP_FOLDER, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Folder)
                        'FTPポートは未対応で未定
                        objV3AbbrList.Add(EAbbrKey.FTP_USER, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.User)
                        objV3AbbrList.Add(EAbbrKey.FTP_PASSWORD, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Password)
                        objV3AbbrList.Add(EAbbrKey.IPADDRESSFAX_HOST, objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)
                        objV3AbbrList.Add(EAbbrKey.IPADDRESSFAX_PORTNO, objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo)
                        objV3AbbrList.Add(EAbbrKey.SIPFAX, objAbbr.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber)
                        objV3AbbrList.Add(EAbbrKey.WEBDAV_ADDRESS, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Address)
                        objV3AbbrList.Add(EAbbrKey.WEBDAV_FOLDER, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Folder)
                        'WebDAV ポート (未対応)
                        objV3AbbrList.Add(EAbbrKey.WEBDAV_USER, objAbbr.SendConfiguration.AddressInfo.WebDavMode.User)
                        objV3AbbrList.Add(EAbbrKey.WEBDAV_PASSWORD, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Password)

                        '編集フラグの引き渡し
                        objV3AbbrList.Add(EAbbrKey.EDITFLAG, objAbbr.EditFlag)
                        '検索キーの引き渡し
                        objV3AbbrList.Add(EAbbrKey.SEARCHKEY, objAbbr.SearchKey)
                        'プリフィックス・サフィックス
                        objV3AbbrList.Add(EAbbrKey.PREFIXSUFFIX, objAbbr)

                        ' Rows are appended in the order of the converted collection.
                        objV3Request.ImportData.DeviceData.AbbrCollection.Add(objV3AbbrList)
                    Next
                ElseIf objV2Result.ContainsDevice(objV2Result.DataObject.Key) Then
                    '他機種
                    'V4.0.1 他機種 V2.0から変換
                    '●V2->Common_V2
                    objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V20toV511s.CConvertDevice.DataDataToV511s(CType(objV2Result.GetDevice(objV2Result.DataObject.Key), v2.DataObject.CDevice).DeviceDataB02).Copy
                    '●Common_V4->V3.0
                    For Each objAbbr As v4.DataObjectV511s.Device.Address.CAbbr In objV4DeviceData.DeviceDataB02.Address.AbbrCollection

                        ' Fallback for a file that matches none of the known keys but carries its
                        ' own data object key; its data is converted from the base format and a
                        ' copy is iterated.
                        objV3AbbrList = New Hashtable
                        ' Same mapping as the other inline loops.
                        Select Case objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper
                            Case "EMAIL"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.EMAIL)
                            Case "FAX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.FAX)
                            Case "IFAX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.IFAX)
                            Case "SMB"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.SMB)
                            Case "FTP"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.FTP)
                            Case "IPADDRESSFAX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.IPADDRESSFAX)
                            Case "SIPFAX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.SIPFAX)
                            Case "BOX"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.BOX)
                            Case "WEBDAV"
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.WEBDAV)
                            Case Else
                                objV3AbbrList.Add(EAbbrKey.SENDMODE, ESendMode.UNKNOWN)
                        End Select
                        objV3AbbrList.Add(EAbbrKey.ABBRNO, objAbbr.AbbrNo)
                        objV3AbbrList.Add(EAbbrKey.NAME, objAbbr.Name)
                        objV3AbbrList.Add(EAbbrKey.EMAIL, objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo)
                        objV3AbbrList.Add(EAbbrKey.FAXNUMBER, objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
                        objV3AbbrList.Add(EAbbrKey.IFAX, objAbbr.SendConfiguration.AddressInfo.IfaxMode.ToInfo)
                        objV3AbbrList.Add(EAbbrKey.SMB_HOST, objAbbr.SendConfiguration.AddressInfo.SmbMode.Host)
                        objV3AbbrList.Add(EAbbrKey.SMB_FOLDER, objAbbr.SendConfiguration.AddressInfo.SmbMode.Folder)
                        objV3AbbrList.Add(EAbbrKey.SMB_USER, objAbbr.SendConfiguration.AddressInfo.SmbMode.User)
                        objV3AbbrList.Add(EAbbrKey.SMB_PASSWORD, objAbbr.SendConfiguration.AddressInfo.SmbMode.Password)
                        objV3AbbrList.Add(EAbbrKey.FTP_ADDRESS, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Address)
                        objV3AbbrList.Add(EAbbrKey.FTP_FOLDER, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Folder)
                        objV3AbbrList.Add(EAbbrKey.FTP_USER, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.User)
                        objV3AbbrList.Add(EAbbrKey.FTP_PASSWORD, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Password)
                        objV3AbbrList.Add(EAbbrKey.IPADDRESSFAX_HOST, objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)
                        objV3AbbrList.Add(EAbbrKey.IPADDRESSFAX_PORTNO, objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo)
                        objV3AbbrList.Add(EAbbrKey.SIPFAX, objAbbr.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber)
                        objV3AbbrList.Add(EAbbrKey.WEBDAV_ADDRESS, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Address)
                        objV3AbbrList.Add(EAbbrKey.WEBDAV_FOLDER, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Folder)
                        objV3AbbrList.Add(EAbbrKey.WEBDAV_USER, objAbbr.SendConfiguration.AddressInfo.WebDavMode.User)
                        objV3AbbrList.Add(EAbbrKey.WEBDAV_PASSWORD, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Password)

                        '編集フラグの引き渡し
                        objV3AbbrList.Add(EAbbrKey.EDITFLAG, objAbbr.EditFlag)
                        '検索キーの引き渡し
                        objV3AbbrList.Add(EAbbrKey.SEARCHKEY, objAbbr.SearchKey)
                        'プリフィックス・サフィックス
                        objV3AbbrList.Add(EAbbrKey.PREFIXSUFFIX, objAbbr)

                        ' Appended like the other branches, so later code cannot tell which source
                        ' format a row came from.
                        objV3Request.ImportData.DeviceData.AbbrCollection.Add(objV3AbbrList)
                    Next
                End If

                ' A missing or empty version key marks the file format as invalid and skips the
                ' controller, so that status drives the message mapping below.
                If objV2Request.VersionKey Is Nothing OrElse "".Equals(objV2Request.VersionKey) Then
                    objV3Result.Status = EStatus.FAILED_FILE_FORMAT
                Else
                    'libをコール
                    objV3Result = objV3Controller.Execute(objV3Request)
                End If
            ' The complete result is converted into objV4DeviceData.DeviceData; objV3Result keeps
            ' the status and data copied from the older result, and the second Select below reads
            ' only objV3Result.
            Case EStatus.SUCCESS

                '完全なV2オブジェクトで読み込まれた場合
                '部分的なV2オブジェクトをV4データオブジェクトに変換
                objV4DeviceData.DeviceData = DataConvertV511s.UnityToUnity.V20toV511s.CConvertDevice.DataDataToV511s(objV2Result.DataObject.DeviceData).Copy

        End Select

        '契約情報データから本体に反映する
        '本体データを作成
        Dim objReturnData As New CDevice

        ' The status here comes from the older result, from the newer controller, or from the
        ' version-key check above.
        Select Case objV3Result.Status
            Case EStatus.SUCCESS
                ' Limit keeps its default of 0 when the result asks for confirmation or holds any
                ' value other than the two listed.
                Dim Limit As Integer
                ' NEED uses the caller's selected row; ASK sets 0 explicitly.
                Select Case objV3Result.LimitListSelect 'v3.0で分岐
                    Case ELimitListSelect.ASK
                        Limit = 0
                    Case ELimitListSelect.NEED
                        Limit = intSelectRow
                End Select

                ' default setting
                Dim isSmb As Boolean = False
                ' These flags default to False and change only when the first pass finds matching
                ' rows or the option dialog returns OK.
                Dim isFtp As Boolean = False
                Dim isSipFax As Boolean = False
                Dim isWebDav As Boolean = False
                ' Stays 0 unless the option dialog reports device type 1.
                Dim targetModel As v4.DataObjectV511s.Device.Common.CEnumDefine.TargetModelType = 0
                Dim isPassiveFTP As Boolean = False
                Dim isProxyFTP As Boolean = False
                Dim isSslWebDav As Boolean = False
                Dim isProxyWebDav As Boolean = False

                ' First pass over the rows only checks which send modes are present, to decide
                ' whether the option dialog is needed.
                Dim objAbbrBox As IEnumerator = objV3Result.DeviceData.AbbrCollection.GetEnumerator
                While objAbbrBox.MoveNext

                    Dim values As Hashtable = CType(objAbbrBox.Current, Hashtable)

                    ' The stored send mode is read as an Integer, so the numeric values below are
                    ' compared directly with the stored enum values.
                    Dim sendmode As Integer = CType(values(EAbbrKey.SENDMODE), Integer)

                    ' Values 13, 14, 1 and 15 set the SipFax, FTP, SMB and WebDAV flags
                    ' respectively; any other value changes nothing.
                    Select Case sendmode
                        Case 13
                            isSipFax = True
                        Case 14
                            isFtp = True
                        Case 1
                            isSmb = True
                        Case 15
                            isWebDav = True
                    End Select

                End While

                ' The dialog appears only when at least one of those modes was found and the file
                ' is not a binary format; binary entries keep their stored settings.
                If (isSmb Or isFtp Or isSipFax Or isWebDav) And (Not IsLoadedBinFile(objV3Result.FileClass)) Then

                    ' Using disposes the dialog when the block ends, including when the Cancel
                    ' path leaves it.
                    Using op As New FFileImportOptionSetting(Me.myParameterInfo, isSipFax, isFtp, isSmb, isWebDav)
                    Dim r As DialogResult = op.ShowDialog(Me.myParentForm)

                    ' Only OK copies the dialog's choices; any other result cancels the whole
                    ' load.
                    If r = DialogResult.OK Then

                        ' Device type 1 is the only value that changes targetModel; every other
                        ' value leaves it at 0.
                        If op.DeviceType = 1 Then
                            targetModel = 1
                        End If

                        ' The passive and proxy choices are applied later to every FTP entry in
                        ' this load.
                        isPassiveFTP = op.FtpPASV
                        isProxyFTP = op.FtpProxy

                        ' The SSL and proxy choices are applied later to every WebDAV entry in
                        ' this load.
                        isSslWebDav = op.WebDAVSsl
                        isProxyWebDav = op.WebDAVProxy

                    Else

                        ' Leaves the SUCCESS case with a cancel message, so nothing is added to
                        ' the device.
                        strReturn = "Message_CancelDataLoad"
                        Exit Select
                    End If
                    End Using

                End If


                ' Second pass turns every row into an address object; rows are added in collection
                ' order.
                Dim objAbbrList As IEnumerator = objV3Result.DeviceData.AbbrCollection.GetEnumerator
                While objAbbrList.MoveNext

                    Dim values As Hashtable = CType(objAbbrList.Current, Hashtable)

                    ' A new object is created for each row, even when the stored object is used in
                    ' its place.
                    Dim objAbbr As New v4.DataObjectV511s.Device.Address.CAbbr

                    ' Text and other non-binary files are rebuilt field by field from the row;
                    ' binary files reuse the complete object stored under PREFIXSUFFIX.
                    If Not IsLoadedBinFile(objV3Result.FileClass) Then

                        ' Defaults are applied first, so any field not set below keeps its
                        ' default, for example a port when the row's port is empty.
                        objAbbr.SetDefault(True)

                        objAbbr.Name = CType(values(EAbbrKey.NAME), String)

                        ' Only the fields of the row's own send mode are copied; a row of any
                        ' other mode gets just its name and search key on top of the defaults.
                        If ESendMode.EMAIL = CType(values(EAbbrKey.SENDMODE), ESendMode) Then
                            objAbbr.SendConfiguration.AddressInfo.SendMode = "Email"
                            objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo = CType(values(EAbbrKey.EMAIL), String)

                        ElseIf ESendMode.FAX = CType(values(EAbbrKey.SENDMODE), ESendMode) Then
                            ' The send-mode text written here is the mixed-case form, which the
                            ' earlier mappings read back case-insensitively.
                            objAbbr.SendConfiguration.AddressInfo.SendMode = "Fax"
                            objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = CType(values(EAbbrKey.FAXNUMBER), String)

                        ElseIf ESendMode.IFAX = CType(values(EAbbrKey.SENDMODE), ESendMode) Then
                            objAbbr.SendConfiguration.AddressInfo.SendMode = "Ifax"
                            objAbbr.SendConfiguration.AddressInfo.IfaxMode.ToInfo = CType(values(EAbbrKey.IFAX), String)

                        ElseIf ESendMode.SMB = CType(values(EAbbrKey.SENDMODE), ESendMode) Then
                            objAbbr.SendConfiguration.AddressInfo.SendMode = "Smb"
                            objAbbr.SendConfiguration.AddressInfo.SmbMode.Host = CType(values(EAbbrKey.SMB_HOST), String)
                            objAbbr.SendConfiguration.AddressInfo.SmbMode.Folder = CType(values(EAbbrKey.SMB_FOLDER), String)
                            objAbbr.SendConfiguration.AddressInfo.SmbMode.User = CType(values(EAbbrKey.SMB_USER), String)
                            objAbbr.SendConfiguration.AddressInfo.SmbMode.Password = CType(values(EAbbrKey.SMB_PASSWORD), String)

                        ElseIf ESendMode.FTP = CType(values(EAbbrKey.SENDMODE), ESendMode) Then
                            objAbbr.SendConfiguration.AddressInfo.SendMode = "Ftp"
                            objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Address = CType(values(EAbbrKey.FTP_ADDRESS), String)
                            objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Folder = CType(values(EAbbrKey.FTP_FOLDER), String)
                            ' An empty port leaves the default port from SetDefault in place.
                            Dim port As String = CType(values(EAbbrKey.FTP_PORT), String)
                            If port <> "" Then
                                objAbbr.SendConfiguration.AddressInfo.FtpServerMode.PortNo = CType(values(EAbbrKey.FTP_PORT), String)
                            End If
                            objAbbr.SendConfiguration.AddressInfo.FtpServerMode.User = CType(values(EAbbrKey.FTP_USER), String)
                            objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Password = CType(values(EAbbrKey.FTP_PASSWORD), String)

                            'add
                            objAbbr.SendConfiguration.AddressInfo.FtpServerMode.IsPassive = isPassiveFTP
                            ' The passive and proxy values from the option dialog are applied to
                            ' each FTP entry; without the dialog both stay False.
                            objAbbr.SendConfiguration.AddressInfo.FtpServerMode.IsProxy = isProxyFTP
                            'add end


                        ElseIf ESendMode.IPADDRESSFAX = CType(values(EAbbrKey.SENDMODE), ESendMode) Then
                            objAbbr.SendConfiguration.AddressInfo.SendMode = "IPAddressFax"
                            objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host = CType(values(EAbbrKey.IPADDRESSFAX_HOST), String)
                            ' As with FTP, an empty port keeps the default.
                            Dim port As String = CType(values(EAbbrKey.IPADDRESSFAX_PORTNO), String)
                            If port <> "" Then
                                objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo = port
                            End If
                            ' The network fax model is stored as the enum's text form of
                            ' targetModel, which is 0 unless the dialog chose device type 1.
                            objAbbr.FaxConfiguration.NetworkFaxMode.Model = targetModel.ToString

                        ElseIf ESendMode.SIPFAX = CType(values(EAbbrKey.SENDMODE), ESendMode) Then
                            objAbbr.SendConfiguration.AddressInfo.SendMode = "SipFax"
                            objAbbr.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber = CType(values(EAbbrKey.SIPFAX), String)
                            ' SIP fax entries take the same model text as IP address fax entries.
                            objAbbr.FaxConfiguration.NetworkFaxMode.Model = targetModel.ToString

                        ElseIf ESendMode.WEBDAV = CType(values(EAbbrKey.SENDMODE), ESendMode) Then
                            objAbbr.SendConfiguration.AddressInfo.SendMode = "WebDav"
                            objAbbr.SendConfiguration.AddressInfo.WebDavMode.Address = CType(values(EAbbrKey.WEBDAV_ADDRESS), String)
                            objAbbr.SendConfiguration.AddressInfo.WebDavMode.Folder = CType(values(EAbbrKey.WEBDAV_FOLDER), String)
                            ' An empty WebDAV port keeps the default.
                            Dim port As String = CType(values(EAbbrKey.WEBDAV_PORT), String)
                            If port <> "" Then
                                objAbbr.SendConfiguration.AddressInfo.WebDavMode.PortNo = port
                            End If
                            objAbbr.SendConfiguration.AddressInfo.WebDavMode.User = CType(values(EAbbrKey.WEBDAV_USER), String)
                            objAbbr.SendConfiguration.AddressInfo.WebDavMode.Password = CType(values(EAbbrKey.WEBDAV_PASSWORD), String)

                            'add
                            objAbbr.SendConfiguration.AddressInfo.WebDavMode.IsSsl = isSslWebDav
                            ' SSL and proxy come from the option dialog; without the dialog both
                            ' stay False.
                            objAbbr.SendConfiguration.AddressInfo.WebDavMode.IsProxy = isProxyWebDav
                            'add end

                        End If

                        ' The search key is copied for every non-binary row, whatever its send
                        ' mode.
                        objAbbr.SearchKey = CType(values(EAbbrKey.SEARCHKEY), String)
                        ' Rebuilt entries are collected in objReturnData and are not yet part of
                        ' the device.
                        objReturnData.DeviceData.Address.AbbrCollection.Add(objAbbr)
                    Else
                        ' The CType cast expects the PREFIXSUFFIX value to be a CAbbr, as the
                        ' conversion loops store it.
                        objReturnData.DeviceData.Address.AbbrCollection.Add(CType(values(EAbbrKey.PREFIXSUFFIX), v4.DataObjectV511s.Device.Address.CAbbr))
                    End If

                End While

                ' Item data is converted only for devices whose market area is not Other.
                If objDeviceInfo.WhatIsMyMarketArea <> DataObjectV511s.Device.Common.CEnumDefine.MarketAreaType.Other Then
                    v4.Plugin.CtrPh10Plugin.Utility.CAbbr.ConvertItemData(objReturnData.DeviceData.Address.AbbrCollection)
                End If

                'V4の場合は追加設定でないFAXメッセージを確認後交換 V3.0.0未対応
                If objV3Result.FileClass <> EFileClass.V3_0_0_BIN _
                    AndAlso objV3Result.FileClass <> EFileClass.V4_0_0_BIN _
                    AndAlso objDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.IsFaxTypeSipFax Then
                    ' Only the first entry's send mode is checked; the fax dialog appears when
                    ' that entry is FAX and the device's network fax setting is SIP fax.
                    If 0 < objReturnData.DeviceData.Address.AbbrCollection.Count _
                    AndAlso objReturnData.DeviceData.Address.AbbrCollection.Item(0).WhatIsMySendMode = DataObjectV511s.Device.Common.CEnumDefine.SendModeType.FAX Then
                        ' The dialog is disposed at the end of the block on both the OK and Cancel
                        ' paths.
                        Using objFaxSendModeForm As New FFaxOptionSetting(myParameterInfo)
                        'OKボタンを押された場合
                        If objFaxSendModeForm.ShowDialog(Me.myParentForm) = DialogResult.OK Then
                            ' The chosen send mode and device type are read only after OK.
                            Dim sendModeTypeSelect As DataObjectV511s.Device.Common.CEnumDefine.SendModeType = objFaxSendModeForm.SendMode
                            Dim deviceModeselect As DataObjectV511s.Device.Common.CEnumDefine.TargetModelType = objFaxSendModeForm.DeviceType
                            ' The collection is converted only when the chosen send mode equals
                            ' 13; any other choice leaves the entries as loaded.
                            If sendModeTypeSelect = 13 Then
                                v4.Plugin.CtrPh10Plugin.Utility.CAbbr.ConvertSendMode(objReturnData.DeviceData.Address.AbbrCollection, sendModeTypeSelect, deviceModeselect)
                            End If
                        Else
                            ' Cancelling this dialog also stops the load before anything is added
                            ' to the device.
                            strReturn = "Message_CancelDataLoad"
                            Exit Select
                        End If
                        End Using
                    End If
                End If

                ' AddressAbbr adds the loaded entries to the device's own collection, using Limit
                ' and whether the device supports prefix and suffix, and returns how many were
                ' loaded.
                Dim intLoadCount As Integer = v4.Plugin.CtrPh10Plugin.Utility.CAbbr.AddressAbbr(objReturnData.DeviceData.Address.AbbrCollection, objDeviceInfo.DeviceData.Address.AbbrCollection, Limit, Me.myParameterInfo.IsSupportPrefixSuffix(objDeviceInfo))
                ' A count of zero is reported as a failed load even though the import itself
                ' succeeded.
                If intLoadCount > 0 Then
                    strReturn = ""
                Else
                    strReturn = "Message_FailedDataLoad"
                End If

            ' The remaining cases only turn each status into its message key; none of them changes
            ' the device data.
            Case EStatus.CANCEL
                strReturn = "Message_CancelDataLoad"

            Case EStatus.FAILED
                strReturn = "Message_FailedDataLoad"

            ' An empty file and a file with no usable data have separate message keys.
            Case EStatus.FAILED_FILE_EMPTY
                strReturn = "Message_FailedFileEmpty"

            Case EStatus.FAILED_FILE_NO_DATA
                strReturn = "Message_FailedFileDataNothing"

            ' Also reached when the FAILED branch found no version key.
            Case EStatus.FAILED_FILE_FORMAT
                strReturn = "Message_FailedFileFormat"

            Case EStatus.FAILED_FILE_SELECT
                strReturn = "Message_FailedFileSelect"

            Case EStatus.FAILED_FILE_USING_WRITE
                strReturn = "Message_FailedFileUsing"

            ' A password mismatch while reading the file gets its own message key.
            Case EStatus.FAILED_FILE_UNMATCH_PASSWORD
                strReturn = "Message_FailedFileUnmatchPassword"

            Case EStatus.FAILED_FILE_UNSUPPORTED_FILE_FORMAT
                strReturn = "Message_FailedFileUnsuportedFormat"

            Case EStatus.FAILED_LIMIT
                'V1.2.0 上下限に達して処理が完了した場合のリターン
                '要件では、払い出し上下限に達した場合でも「正常終了、処理完了」となっているため
                '何も表示しない

        End Select

        ' The caller receives "" or a message key and is left to show the message.
        Return strReturn
    End Function

End Class
End Namespace
