' Checks a device's RAW port settings list against a definition that gives an expected entry count
' and a single per-port template. The count is compared first, and the entries are walked only
' when it matches. Each entry's index, enable flag, port number and print settings are then
' checked against that same template. Each mismatch is reported through setErrorItem with a
' ConstFixed.ROW_PORT key, and for per-entry items Validater.ErrorArrayPoint is set to the entry's
' position beforehand. Valids returns True only if the shared Validater.ErrorLists, cleared at the
' start, is empty at the end.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports [cObj] = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail
Imports ConstFixed = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' RAWポート定義チェッククラス
    ''' </summary>
    Public Class RawPort
        Inherits CommonCheck

#Region "Public Function"

        ''' <summary>
        ''' ローポート定義　チェック
        ''' </summary>
        ''' <param name="objCheckObject">デバイス情報詳細 csv情報</param>
        ''' <param name="objDefObject">デバイス情報詳細 定義情報</param>
        ''' <returns> チェック結果 (True:チェック成功, False:チェック失敗)</returns>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CRawPort, _
                                      ByVal objDefObject As [cObj].CRawPort) As Boolean

            Dim oCheckObject As DataObjectV511s.Device.AdminSetting.Network.CRawPort = Nothing
            Dim oDefObject As [cObj].CRawPort = Nothing
            Dim i As Integer

            '分かりやすくするためと打ち間違え防止の為、同一のオブジェクト変数を作成
            oCheckObject = objCheckObject
            oDefObject = objDefObject

            ' The list must be cleared here because it is shared: the other checkers use the same
            ' Validater.ErrorLists, and stale entries would force a False result.
            Validater.ErrorLists.Clear()

            ' A missing list is compared as a count of "0" against ArraySize, and no entries are
            ' walked in this branch.
            If oCheckObject.PortSettingList Is Nothing Then

                If Not chkDefineItem("0", _
                              oDefObject.PortInfoList.ArraySize) Then
                    setErrorItem(ConstFixed.ROW_PORT.PortInfoList_ArraySize)
                End If

            Else

                ' The count is passed as text, the same string form as the "0" used when the list
                ' is missing. For a list of 3 entries, "3" is compared with ArraySize. On a
                ' mismatch the per-entry checks are skipped entirely, so only the size error is
                ' recorded.
                If Not chkDefineItem(oCheckObject.PortSettingList.Count.ToString(), _
                              oDefObject.PortInfoList.ArraySize) Then
                    setErrorItem(ConstFixed.ROW_PORT.PortInfoList_ArraySize)
                Else

                    ' With an empty list (Count 0) the range 0 To -1 runs no iterations. Every
                    ' entry is checked against the one PortInfo template, not a per-index
                    ' definition.
                    For i = 0 To oCheckObject.PortSettingList.Count - 1

                        Dim oCheckPortInfo As DataObjectV511s.Device.AdminSetting.Network.Parameter.CPortSetting = oCheckObject.PortSettingList.Item(i)

                        If Not chkDefineItem(oCheckPortInfo.Index, _
                            oDefObject.PortInfoList.PortInfo.Index) Then
                            ' ErrorArrayPoint is set before every setErrorItem in this loop so
                            ' that the failing entry's position is in effect when the error is
                            ' recorded. For example, a bad port number on the second port sets it
                            ' to 1.
                            Validater.ErrorArrayPoint = i
                            setErrorItem(ConstFixed.ROW_PORT.PortInfoList_PortInfo_Index)
                        End If

                        If Not chkDefineItem(oCheckPortInfo.Enable, _
                            oDefObject.PortInfoList.PortInfo.Enable) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(ConstFixed.ROW_PORT.PortInfoList_PortInfo_Enable)
                        End If

                        If Not chkDefineItem(oCheckPortInfo.PortNo, _
                            oDefObject.PortInfoList.PortInfo.PortNo) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(ConstFixed.ROW_PORT.PortInfoList_PortInfo_PortNo)
                        End If

                        ' PrintSetting must be non-Nothing for each entry, since its members are
                        ' read without a check. Its five items are compared against the template's
                        ' PrintSetting.
                        Dim oCheckPrintSetting As DataObjectV511s.Device.AdminSetting.Network.Parameter.CPortInfoPrintSetting = oCheckPortInfo.PrintSetting

                        If Not chkDefineItem(oCheckPrintSetting.Enable, _
                            oDefObject.PortInfoList.PortInfo.PrintSetting.Enable) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(ConstFixed.ROW_PORT.PortInfoList_PortInfo_PrintSetting_Enable)
                        End If

                        If Not chkDefineItem(oCheckPrintSetting.PrintNumber, _
                            oDefObject.PortInfoList.PortInfo.PrintSetting.PrintNumber) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(ConstFixed.ROW_PORT.PortInfoList_PortInfo_PrintSetting_PrintNumber)
                        End If

                        If Not chkDefineItem(oCheckPrintSetting.Duplex, _
                            oDefObject.PortInfoList.PortInfo.PrintSetting.Duplex) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(ConstFixed.ROW_PORT.PortInfoList_PortInfo_PrintSetting_Duplex)
                        End If

                        If Not chkDefineItem(oCheckPrintSetting.Staple, _
                            oDefObject.PortInfoList.PortInfo.PrintSetting.Staple) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(ConstFixed.ROW_PORT.PortInfoList_PortInfo_PrintSetting_Staple)
                        End If

                        If Not chkDefineItem(oCheckPrintSetting.Punch, _
                            oDefObject.PortInfoList.PortInfo.PrintSetting.Punch) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(ConstFixed.ROW_PORT.PortInfoList_PortInfo_PrintSetting_Punch)
                        End If

                        If Not chkDefineItem(oCheckPrintSetting.Binding, _
                            oDefObject.PortInfoList.PortInfo.PrintSetting.Binding) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(ConstFixed.ROW_PORT.PortInfoList_PortInfo_PrintSetting_Binding)
                        End If


                    Next

                End If

            End If

            '次チェックの為のメモリ開放
            oCheckObject = Nothing
            oDefObject = Nothing

            ' エラー項目が存在すれば、処理中断
            If (validater.ErrorLists.Count > 0) Then
                ' Errors from any entry, or from the size check alone, make the whole RAW port
                ' check fail.
                Return False
            End If

            Return True
        End Function
#End Region


    End Class
End Namespace
