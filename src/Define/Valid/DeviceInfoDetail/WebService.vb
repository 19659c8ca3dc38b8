' Checks the web service, print service and scan service settings of a device against their item
' definitions in a CWebServiceSetting. Each of the three shared Valids overloads clears the shared
' Validater.ErrorLists, compares each field with chkDefineItem and records a WEBSERVICE key
' through setErrorItem for every field that fails. The overloads then add their own required-value
' checks. The Boolean result depends only on whether Validater.ErrorLists holds any entries when
' the checks finish, so callers should read the list before the next Valids call clears it.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail


Namespace Define.Valid.DeviceInfoDetail
''' <summary>
''' WebServiceチェック処理
''' </summary>
''' <remarks></remarks>
Public Class WebService
    Inherits CommonCheck

#Region "インターフェース定義"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     Webサービスチェック処理(WebServiceオブジェクト)</summary>
    ''' <param name="objCheckObject">[IN]チェック対象オブジェクト</param>
    ''' <param name="objDefObject">[IN]チェック対象項目定義オブジェクト</param>
    ''' <returns>TRUE:OK  FALSE:ERR</returns>
    ''' -----------------------------------------------------------------------------
    Public Overloads Shared Function Valids(ByVal objCheckObject As CWebService, _
                                            ByVal objDefObject As CWebServiceSetting) As Boolean

        ' Validater is shared by every check, so this drops the entries left by any earlier Valids
        ' call. Only the failures from this call decide the result.
        Validater.ErrorLists.Clear()

        'Webサービスチェック
        With objCheckObject
            ' 【I025】
            If Not chkDefineItem(.EnableSsl, objDefObject.WebService.EnableSsl) Then
                ' A failed comparison records the item key and the checks continue, so one call
                ' can report several items at once.
                setErrorItem(Constant.Fixed.WEBSERVICE.WebService_EnableSsl)
            End If
            ' 【I026】
            If Not chkDefineItem(.FriendlyName, objDefObject.WebService.FriendlyName) Then
                setErrorItem(Constant.Fixed.WEBSERVICE.WebService_FriendlyName)
            End If
            ' 【I030】
            If Not chkDefineItem(.PublicationService, objDefObject.WebService.PublicationService) Then
                setErrorItem(Constant.Fixed.WEBSERVICE.WebService_PublicationService)
            End If
            'Verification Strength
            ' 【I027】
            If Not chkDefineItem(.VerificationStrength.ExpirationDate, objDefObject.WebService.VerificationStrength.ExpirationDate) Then
                ' The four verification-strength fields sit under VerificationStrength both on the
                ' checked object and in objDefObject.WebService, and they are compared pair by
                ' pair.
                setErrorItem(Constant.Fixed.WEBSERVICE.WebService_ExpirationDate)
            End If
            ' 【I028】
            If Not chkDefineItem(.VerificationStrength.KeyDirections, objDefObject.WebService.VerificationStrength.KeyDirections) Then
                setErrorItem(Constant.Fixed.WEBSERVICE.WebService_KeyDirections)
            End If
            ' 【I029】
            If Not chkDefineItem(.VerificationStrength.Chain, objDefObject.WebService.VerificationStrength.Chain) Then
                setErrorItem(Constant.Fixed.WEBSERVICE.WebService_Chain)
            End If
            ' 【I030】
            If Not chkDefineItem(.VerificationStrength.LapseConfirmation, objDefObject.WebService.VerificationStrength.LapseConfirmation) Then
                setErrorItem(Constant.Fixed.WEBSERVICE.WebService_LapseConfirmation)
            End If

            'FriendlyNameは必須
            If Trim(.FriendlyName) = "" Then
                ' Strings.Trim returns "" for Nothing, so a missing, empty or whitespace-only
                ' FriendlyName fails here. It can be recorded a second time if the definition
                ' check above also failed. ErrorStatus is set before the setErrorItem call, and
                ' nothing later in this method resets it.
                Validater.ErrorStatus = ERR_STATUS.Necessary
                setErrorItem(Constant.Fixed.WEBSERVICE.WebService_FriendlyName)
            End If
        End With

        ' The method returns False as soon as at least one item was recorded by any of the checks
        ' above. An object where every check passes leaves the list empty and returns True.
        If Validater.ErrorLists.Count > 0 Then
            Return False
        End If
        Return True

    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     PrintServiceチェック処理(PrintServiceオブジェクト)</summary>
    ''' <param name="objCheckObject">[IN]チェック対象オブジェクト</param>
    ''' <param name="objDefObject">[IN]チェック対象項目定義オブジェクト</param>
    ''' <returns>TRUE:OK  FALSE:ERR</returns>
    ''' -----------------------------------------------------------------------------
    Public Overloads Shared Function Valids(ByVal objCheckObject As CPrintService, _
                                            ByVal objDefObject As CWebServiceSetting) As Boolean

        ' The list is cleared again, so results from the WebService overload do not carry over
        ' into this check.
        Validater.ErrorLists.Clear()

        'PrintServiceチェック
        With objCheckObject
            ' 【I033】
            If Not chkDefineItem(.Enable, objDefObject.PrintService.Enable) Then
                ' Enable is compared whether the service is on or off, so a bad Enable value is
                ' reported even for a disabled service.
                setErrorItem(Constant.Fixed.WEBSERVICE.PrintService_Enable)
            End If

            ' The remaining fields are checked only when IsEnable is true. For example, a disabled
            ' print service with an empty PrinterName still returns True if its Enable value
            ' passes the definition check.
            If .IsEnable Then
                ' 【I034】
                If Not chkDefineItem(.PrinterName, objDefObject.PrintService.PrinterName) Then
                    setErrorItem(Constant.Fixed.WEBSERVICE.PrintService_PrinterName)
                End If

                'PrinterNameは必須
                If Trim(.PrinterName) = "" Then
                    ' PrinterName is the only required field here. PlaceName and PrinterInfo below
                    ' get only the definition check, so they may be blank.
                    Validater.ErrorStatus = ERR_STATUS.Necessary
                    setErrorItem(Constant.Fixed.WEBSERVICE.PrintService_PrinterName)
                End If

                ' 【I036】
                If Not chkDefineItem(.PlaceName, objDefObject.PrintService.PlaceName) Then
                    setErrorItem(Constant.Fixed.WEBSERVICE.PrintService_PlaceName)
                End If
                ' 【I037】
                If Not chkDefineItem(.PrinterInfo, objDefObject.PrintService.PrinterInfo) Then
                    setErrorItem(Constant.Fixed.WEBSERVICE.PrintService_PrinterInfo)
                End If
            End If
        End With

        If Validater.ErrorLists.Count > 0 Then
            Return False
        End If
        Return True

    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     ScanServiceチェック処理(ScanServiceオブジェクト)</summary>
    ''' <param name="objCheckObject">[IN]チェック対象オブジェクト</param>
    ''' <param name="objDefObject">[IN]チェック対象項目定義オブジェクト</param>
    ''' <returns>TRUE:OK  FALSE:ERR</returns>
    ''' -----------------------------------------------------------------------------
    Public Overloads Shared Function Valids(ByVal objCheckObject As CScanService, _
                                            ByVal objDefObject As CWebServiceSetting) As Boolean

        ' The shared list is reset, so this overload reports only scan service failures.
        Validater.ErrorLists.Clear()

        'ScanServiceチェック
        With objCheckObject
            ' As with the print service, Enable is checked before the IsEnable gate and so applies
            ' even when scanning is disabled.
            If Not chkDefineItem(.Enable, objDefObject.ScanService.Enable) Then
                setErrorItem(Constant.Fixed.WEBSERVICE.ScanService_Enable)
            End If

            If .IsEnable Then
                ' For each of ScannerName, PlaceName and ScannerInfo, the definition check runs
                ' first and a blank check follows. A single bad field can therefore add two
                ' entries under the same key.
                If Not chkDefineItem(.ScannerName, objDefObject.ScanService.ScannerName) Then
                    setErrorItem(Constant.Fixed.WEBSERVICE.ScanService_ScannerName)
                End If
                'ScannerName
                If Trim(.ScannerName) = "" Then
                    Validater.ErrorStatus = ERR_STATUS.Necessary
                    setErrorItem(Constant.Fixed.WEBSERVICE.ScanService_ScannerName)
                End If

                If Not chkDefineItem(.PlaceName, objDefObject.ScanService.PlaceName) Then
                    setErrorItem(Constant.Fixed.WEBSERVICE.ScanService_PlaceName)
                End If
                'PlaceName
                If Trim(.PlaceName) = "" Then
                    ' Unlike the print service, the scan service requires a non-blank PlaceName.
                    ' Nothing and whitespace-only values both fail, because Trim turns them into
                    ' "".
                    Validater.ErrorStatus = ERR_STATUS.Necessary
                    setErrorItem(Constant.Fixed.WEBSERVICE.ScanService_PlaceName)
                End If

                If Not chkDefineItem(.ScannerInfo, objDefObject.ScanService.ScannerInfo) Then
                    setErrorItem(Constant.Fixed.WEBSERVICE.ScanService_ScannerInfo)
                End If
                'ScannerInfo
                If Trim(.ScannerInfo) = "" Then
                    Validater.ErrorStatus = ERR_STATUS.Necessary
                    setErrorItem(Constant.Fixed.WEBSERVICE.ScanService_ScannerInfo)
                End If

                If Not chkDefineItem(.TimeOut, objDefObject.ScanService.TimeOut) Then
                    ' TimeOut is compared only against its definition and has no blank check.
                    setErrorItem(Constant.Fixed.WEBSERVICE.ScanService_TimeOut)
                End If
            End If
        End With

        ' The result is False if any enabled-field or required-value check added an entry in this
        ' call.
        If Validater.ErrorLists.Count > 0 Then
            Return False
        End If
        Return True

    End Function

#End Region

End Class
End Namespace
