' Compares FTP client settings field by field with a definition object: Enable, proxy server
' address and port, timeout and port. Each field that fails chkDefineItem is passed to
' setErrorItem. Unlike the Bonjour check, every field is checked whatever the Enable value. Errors
' go into the shared Validater.ErrorLists, which is cleared at the start, and the result is True
' only if that list is empty at the end.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' FTPクライアント有効チェッククラス
    ''' </summary>
    Public Class FtpClient
        Inherits CommonCheck

        ''' <summary>
        ''' 指定されたファイルフォーマットオブジェクトに設定された値が定義に適合するかをチェックします。<br/>
        ''' </summary>
        ''' <param name="objCheckObject">ファイルフォーマットオブジェクト「Device.AdminSetting.Network.CFtpClient」</param>
        ''' <returns>適合すればTrue。そうでなければFalse</returns>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CFtpClient, ByVal objDefObject As Objects.DeviceInfoDetail.CFtpClient) As Boolean

            '初期化
            Validater.ErrorLists.Clear()

            With objCheckObject
                '有効
                If chkDefineItem(.Enable, objDefObject.Enable) = False Then
                    setErrorItem(FTP_CLIENT.Enable)
                End If

                ' This inner With rebinds the leading dot to the Proxy object, so .ServerAddress
                ' and .PortNo read the proxy values. The definition side names objDefObject.Proxy
                ' explicitly.
                With .Proxy
                    '接続先サーバーアドレス
                    If chkDefineItem(.ServerAddress, objDefObject.Proxy.ServerAddress) = False Then
                        setErrorItem(FTP_CLIENT.Proxy_ServerAddress)
                    End If
                    'ポート番号
                    If chkDefineItem(.PortNo, objDefObject.Proxy.PortNo) = False Then
                        setErrorItem(FTP_CLIENT.Proxy_PortNo)
                    End If
                End With

                'タイムアウト時間
                If chkDefineItem(.TimeOut, objDefObject.TimeOut) = False Then
                    setErrorItem(FTP_CLIENT.TimeOut)
                End If

                'ポート番号
                If chkDefineItem(.PortNo, objDefObject.PortNo) = False Then
                    setErrorItem(FTP_CLIENT.PortNo)
                End If
            End With


            'エラーリストの有無でTrueかFalseを返す
            If Validater.ErrorLists.Count > 0 Then
                Return False
            Else
                Return True
            End If
        End Function
    End Class

End Namespace
