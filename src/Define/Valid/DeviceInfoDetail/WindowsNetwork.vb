' Checks a device's Windows network settings against a CWindowsNetwork item definition. The single
' Valids overload clears the shared Validater.ErrorLists and walks the top-level fields, then the
' ScanFunction, PrintFunction and Wins groups through nested With blocks. For the SMB printer list
' and the WINS server list it first compares the element count with the defined ArraySize, and
' only when that passes does it check each element. For element failures it sets
' Validater.ErrorArrayPoint to the element index just before recording the item. WINS server
' addresses also pass through the private chkPattern regular-expression check.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail
Imports System.Text.RegularExpressions

Namespace Define.Valid.DeviceInfoDetail
''' <summary>
''' WindowsNetworkチェック処理
''' </summary>
''' <remarks></remarks>
Public Class WindowsNetwork
    Inherits CommonCheck

#Region "インターフェース定義"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     WindowsNetworkチェック処理(WindowsNetworkオブジェクト)</summary>
    ''' <param name="objCheckObject">[IN]チェック対象オブジェクト</param>
    ''' <param name="objDefObject">[IN]チェック対象項目定義オブジェクト</param>
    ''' <returns>TRUE:OK  FALSE:ERR</returns>
    ''' -----------------------------------------------------------------------------
    Public Overloads Shared Function Valids(ByVal objCheckObject As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork, _
                                            ByVal objDefObject As CWindowsNetwork) As Boolean

        ' Entries from any earlier Valids call are discarded, so the result reflects only this
        ' object.
        Validater.ErrorLists.Clear()

        ' The outer With targets the data-object CWindowsNetwork being checked, while objDefObject
        ' is the definition class of the same name.
        With objCheckObject
            ' 【I284】
            If Not chkDefineItem(.WorkGroup, objDefObject.WorkGroup) Then
                setErrorItem(WINDOWS_NETWORK.WorkGroup)
            End If
            ' 【I285】
            If Not chkDefineItem(.Host, objDefObject.Host) Then
                setErrorItem(WINDOWS_NETWORK.Host)
            End If
            ' 【I286】
            If Not chkDefineItem(.Comment, objDefObject.Comment) Then
                setErrorItem(WINDOWS_NETWORK.Comment)
            End If

            ' Inside this With, .Enable means the checked object's ScanFunction.Enable, and the
            ' definition side is reached explicitly through objDefObject.ScanFunction.
            With .ScanFunction
                ' 【I287】
                If Not chkDefineItem(.Enable, objDefObject.ScanFunction.Enable) Then
                    setErrorItem(WINDOWS_NETWORK.ScanFunction_Enable)
                End If
                ' 【I288】
                If Not chkDefineItem(.NtlmSetting, objDefObject.ScanFunction.NtlmSetting) Then
                    setErrorItem(WINDOWS_NETWORK.ScanFunction_NtlmSetting)
                End If
                ' 【I289】
                If Not chkDefineItem(.DfsSetting, objDefObject.ScanFunction.DfsSetting) Then
                    setErrorItem(WINDOWS_NETWORK.ScanFunction_DfsSetting)
                End If
            End With

            With .PrintFunction
                ' 【I290】
                If Not chkDefineItem(.Enable, objDefObject.PrintFunction.Enable) Then
                    setErrorItem(WINDOWS_NETWORK.PrintFunction_Enable)
                End If

                Dim ndx As Integer
                ' A missing printer list is treated as zero elements and checked as "0" against
                ' the defined ArraySize, so the element loop cannot run on Nothing.
                If .SmbPrinterList Is Nothing Then
                    ' 【I291】
                    If Not chkDefineItem("0", objDefObject.PrintFunction.SmbPrinterList.ArraySize) Then
                        setErrorItem(WINDOWS_NETWORK.PrintFunction_SmbPrinterList_ArraySize)
                    End If
                Else
                    ' 【I291】
                    If Not chkDefineItem(.SmbPrinterList.Count.ToString, objDefObject.PrintFunction.SmbPrinterList.ArraySize) Then
                        ' The count is compared as a string, because ArraySize is checked through
                        ' chkDefineItem like the other items. If the count fails, no individual
                        ' printer is checked.
                        setErrorItem(WINDOWS_NETWORK.PrintFunction_SmbPrinterList_ArraySize)
                    Else
                        ' Example: with three printers and a bad Name on the second,
                        ' ErrorArrayPoint becomes 1 before the Name item is recorded.
                        For ndx = 0 To .SmbPrinterList.Count - 1
                            With .SmbPrinterList.Item(ndx)
                                ' 【I292】
                                If Not chkDefineItem(.Index, objDefObject.PrintFunction.SmbPrinterList.SmbPrinter.Index) Then
                                    ' ErrorArrayPoint is assigned before setErrorItem, and nothing
                                    ' in this method resets it afterwards.
                                    Validater.ErrorArrayPoint = ndx
                                    setErrorItem(WINDOWS_NETWORK.PrintFunction_SmbPrinterList_SmbPrinter_Index)
                                End If
                                ' 【I293】
                                If Not chkDefineItem(.Name, objDefObject.PrintFunction.SmbPrinterList.SmbPrinter.Name) Then
                                    Validater.ErrorArrayPoint = ndx
                                    setErrorItem(WINDOWS_NETWORK.PrintFunction_SmbPrinterList_SmbPrinter_Name)
                                End If
                            End With
                        Next
                    End If
                End If

            End With

            With .Wins
                ' 【I294】
                If Not chkDefineItem(.Enable, objDefObject.Wins.Enable) Then
                    setErrorItem(WINDOWS_NETWORK.Wins_Enable)
                End If
                ' 【I295】
                If Not chkDefineItem(.AutoObtainSetting, objDefObject.Wins.AutoObtainSetting) Then
                    setErrorItem(WINDOWS_NETWORK.Wins_AutoObtainSetting)
                End If

                Dim ndx As Integer

                ' The WINS server list follows the same rule as the printer list: Nothing counts
                ' as "0", and per-server checks run only when the count passes.
                If .WinsServerList Is Nothing Then
                    ' 【I296】
                    If Not chkDefineItem("0", objDefObject.Wins.ServerList.ArraySize) Then
                        setErrorItem(WINDOWS_NETWORK.Wins_ServerList_ArraySize)
                    End If
                Else
                    ' 【I296】
                    If Not chkDefineItem(.WinsServerList.Count.ToString, objDefObject.Wins.ServerList.ArraySize) Then
                        setErrorItem(WINDOWS_NETWORK.Wins_ServerList_ArraySize)
                    Else
                        For ndx = 0 To .WinsServerList.Count - 1
                            With .WinsServerList(ndx)
                                ' 【I297】
                                If Not chkDefineItem(.Index, objDefObject.Wins.ServerList.Server.Index) Then
                                    Validater.ErrorArrayPoint = ndx
                                    setErrorItem(WINDOWS_NETWORK.Wins_ServerList_Server_Index)
                                End If
                                ' 【I298】
                                If Not chkDefineItem(.Priority, objDefObject.Wins.ServerList.Server.Priority) Then
                                    Validater.ErrorArrayPoint = ndx
                                    setErrorItem(WINDOWS_NETWORK.Wins_ServerList_Server_Priority)
                                End If
                                ' 【I299】
                                If Not chkDefineItem(.IpAddress, objDefObject.Wins.ServerList.Server.IpAddress) Then
                                    Validater.ErrorArrayPoint = ndx
                                    setErrorItem(WINDOWS_NETWORK.Wins_ServerList_Server_IpAddress)
                                End If

                                ' 【I299_1】
                                If Not chkPattern(.IpAddress, "[0-9.]+[0-9.]*") Then
                                    ' The IP address is checked both against its definition and
                                    ' against this pattern, so it can be recorded twice with
                                    ' different statuses. FormatPattern marks this second failure.
                                    Validater.ErrorArrayPoint = ndx
                                    Validater.ErrorStatus = ERR_STATUS.FormatPattern
                                    setErrorItem(WINDOWS_NETWORK.Wins_ServerList_Server_IpAddress)
                                End If

                            End With
                        Next
                    End If
                End If
            End With

            ' 【I300】
            If Not chkDefineItem(.DirectHosting, objDefObject.DirectHosting) Then
                ' DirectHosting is read from the top-level objects on both sides, after all the
                ' nested groups.
                setErrorItem(WINDOWS_NETWORK.Wins_DirectHosting)
            End If

        End With

        ' The method returns False if any top-level, group or per-element check recorded an entry
        ' during this call.
        If Validater.ErrorLists.Count > 0 Then
            Return False
        End If
        Return True

    End Function

#End Region

#Region "内部メソッド"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     正規表現によるチェック</summary>
    ''' <param name="tgtVal">[IN]チェック対象値</param>
    ''' <param name="tgtPattern">[IN]チェック対象パターン</param>
    ''' <returns>
    '''     TRUE:一致  FALSE:不一致
    ''' </returns>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Shared Function chkPattern(ByVal tgtVal As String, _
                                ByVal tgtPattern As String) As Boolean

        Dim match As Match
        match = Regex.Match(If(tgtVal, String.Empty), "^" & tgtPattern & "$")

        Return match.Success

    End Function

#End Region

End Class
End Namespace
