' Validates a device's NetWare settings against a definition object, using chkDefineItem from
' CommonCheck for each item and setErrorItem with a NETWARE key for each failure, after clearing
' the shared Validater.ErrorLists. The five top-level items are always checked. Then, while the
' setting is enabled, PrintMode decides whether the print-server list or the NPrinter list is
' validated. Each list is first checked by its element count against the definition's ArraySize.
' Only a matching count leads to per-element checks, which set Validater.ErrorArrayPoint to the
' element's index before recording an error.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' NetWareの検証
    ''' </summary>
    Public Class NetWare
        Inherits CommonCheck
        ''' <summary>
        ''' Returns True only if Validater.ErrorLists is empty after the checks; every applicable
        ''' item is checked even after an earlier failure.
        ''' </summary>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CNetWare, _
                                      ByVal objDefObject As Define.Objects.DeviceInfoDetail.CNetWare) As Boolean

            ' Clearing first discards errors from an earlier validation sharing Validater, so the
            ' final count covers only this call.
            Validater.ErrorLists.Clear()

            With objCheckObject
                If chkDefineItem(.EnableIpx, objDefObject.EnableIpx) = False Then
                    'エラーの場合登録
                    setErrorItem(Constant.Fixed.NETWARE.EnableIpx)
                End If
                If chkDefineItem(.FrameType, objDefObject.FrameType) = False Then
                    'エラーの場合登録
                    setErrorItem(Constant.Fixed.NETWARE.FrameType)
                End If
                If chkDefineItem(.EnableAuthenticationSystem, objDefObject.EnableAuthenticationSystem) = False Then
                    'エラーの場合登録
                    setErrorItem(Constant.Fixed.NETWARE.EnableAuthenticationSystem)
                End If
                ' Enable is checked here as a plain item; its IsEnable form, used below, is what
                ' gates both list checks.
                If chkDefineItem(.Enable, objDefObject.Enable) = False Then
                    'エラーの場合登録
                    setErrorItem(Constant.Fixed.NETWARE.Enable)
                End If
                If chkDefineItem(.PrintMode, objDefObject.PrintMode) = False Then
                    'エラーの場合登録
                    setErrorItem(Constant.Fixed.NETWARE.PrintMode)
                End If
                '印刷モード（PServer） and プリンターサーバーモード有効（true）の場合、
                If .IsEnable AndAlso .PrintMode = "PServer" Then
                    ' A missing list is treated as an empty one: the string "0" is checked against
                    ' the definition's ArraySize, and no element is examined.
                    If .PServerList Is Nothing Then
                        If chkDefineItem("0", objDefObject.PServerList.ArraySize) = False Then
                            'エラーの場合登録
                            setErrorItem(Constant.Fixed.NETWARE.PServerList_ArraySize)
                        End If
                    Else
                        ' The count is turned into a string before the check, so a list of 3
                        ' servers is passed as "3". If this check fails, one ArraySize error is
                        ' recorded and the element checks in the Else branch are skipped entirely.
                        If chkDefineItem(.PServerList.Count().ToString(), objDefObject.PServerList.ArraySize) = False Then
                            'エラーの場合登録
                            setErrorItem(Constant.Fixed.NETWARE.PServerList_ArraySize)
                        Else
                            ' Every element is checked against the same single PServer definition,
                            ' so that definition describes one entry rather than each position.
                            For i As Integer = 0 To .PServerList.Count() - 1 Step 1
                                With .PServerList(i)
                                    ' ErrorArrayPoint is assigned just before each setErrorItem so
                                    ' the error can be tied to its element; for example, a bad
                                    ' Name in the second server sets it to 1.
                                    If chkDefineItem(.Index, objDefObject.PServerList.PServer.Index) = False Then
                                        'エラーの場合登録
                                        Validater.ErrorArrayPoint = i
                                        setErrorItem(Constant.Fixed.NETWARE.PServerList_PServer_Index)
                                    End If
                                    If chkDefineItem(.Mode, objDefObject.PServerList.PServer.Mode) = False Then
                                        'エラーの場合登録
                                        Validater.ErrorArrayPoint = i
                                        setErrorItem(Constant.Fixed.NETWARE.PServerList_PServer_Mode)
                                    End If
                                    If chkDefineItem(.Name, objDefObject.PServerList.PServer.Name) = False Then
                                        'エラーの場合登録
                                        Validater.ErrorArrayPoint = i
                                        setErrorItem(Constant.Fixed.NETWARE.PServerList_PServer_Name)
                                    End If
                                    ' Password is checked only when IsPasswordEnable is True on
                                    ' that element; the other server items are checked for every
                                    ' element.
                                    If .IsPasswordEnable Then
                                        If chkDefineItem(.Password, objDefObject.PServerList.PServer.Password) = False Then
                                            'エラーの場合登録
                                            Validater.ErrorArrayPoint = i
                                            setErrorItem(Constant.Fixed.NETWARE.PServerList_PServer_Password)
                                        End If
                                    End If
                                    If chkDefineItem(.FileServer, objDefObject.PServerList.PServer.FileServer) = False Then
                                        'エラーの場合登録
                                        Validater.ErrorArrayPoint = i
                                        setErrorItem(Constant.Fixed.NETWARE.PServerList_PServer_FileServer)
                                    End If
                                    If chkDefineItem(.Tree, objDefObject.PServerList.PServer.Tree) = False Then
                                        'エラーの場合登録
                                        Validater.ErrorArrayPoint = i
                                        setErrorItem(Constant.Fixed.NETWARE.PServerList_PServer_Tree)
                                    End If
                                    If chkDefineItem(.Context, objDefObject.PServerList.PServer.Context) = False Then
                                        'エラーの場合登録
                                        Validater.ErrorArrayPoint = i
                                        setErrorItem(Constant.Fixed.NETWARE.PServerList_PServer_Context)
                                    End If
                                    If chkDefineItem(.QueueScanRate, objDefObject.PServerList.PServer.QueueScanRate) = False Then
                                        'エラーの場合登録
                                        Validater.ErrorArrayPoint = i
                                        setErrorItem(Constant.Fixed.NETWARE.PServerList_PServer_QueueScanRate)
                                    End If
                                End With
                            Next
                        End If
                    End If
                End If
                '印刷モード（NPrinter） and プリンター有効（true）の場合、
                If .IsEnable = True AndAlso .PrintMode = "NPrinter" Then
                    ' This branch and the PServer one cannot both run, since PrintMode is compared
                    ' to two different strings. With any other mode, or with the setting disabled,
                    ' neither list is checked.
                    If .NPrinterList Is Nothing Then
                        If chkDefineItem("0", objDefObject.NPrinterList.ArraySize) = False Then
                            'エラーの場合登録
                            setErrorItem(Constant.Fixed.NETWARE.NPrinterList_ArraySize)
                        End If
                    Else
                        ' As with the server list, a count mismatch yields a single ArraySize
                        ' error and skips every element check.
                        If chkDefineItem(.NPrinterList.Count().ToString(), objDefObject.NPrinterList.ArraySize) = False Then
                            'エラーの場合登録
                            setErrorItem(Constant.Fixed.NETWARE.NPrinterList_ArraySize)
                        Else
                            For i As Integer = 0 To .NPrinterList.Count() - 1 Step 1
                                With .NPrinterList(i)
                                    ' Each NPrinter element is checked for Index, Name and Number
                                    ' against the one NPrinter definition. Each failure records
                                    ' the element's zero-based position in ErrorArrayPoint.
                                    If chkDefineItem(.Index, objDefObject.NPrinterList.NPrinter.Index) = False Then
                                        'エラーの場合登録
                                        Validater.ErrorArrayPoint = i
                                        setErrorItem(Constant.Fixed.NETWARE.NPrinterList_NPrinter_Index)
                                    End If
                                    If chkDefineItem(.Name, objDefObject.NPrinterList.NPrinter.Name) = False Then
                                        'エラーの場合登録
                                        Validater.ErrorArrayPoint = i
                                        setErrorItem(Constant.Fixed.NETWARE.NPrinterList_NPrinter_Name)
                                    End If
                                    If chkDefineItem(.Number, objDefObject.NPrinterList.NPrinter.Number) = False Then
                                        'エラーの場合登録
                                        Validater.ErrorArrayPoint = i
                                        setErrorItem(Constant.Fixed.NETWARE.NPrinterList_NPrinter_Number)
                                    End If
                                End With
                            Next
                        End If
                    End If
                End If
            End With
            ' The result reflects only whether the shared error list gained any entry in this
            ' call, not the return values of the individual checks.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function
    End Class
End Namespace
