' Compares the five NTP settings of a device's admin configuration against a definition object,
' one item at a time through the inherited chkDefineItem. Each mismatch is reported through
' setErrorItem with the matching ConstFixed.NTP key. Valids first clears the shared
' Validater.ErrorLists, so its result reflects only this call. It returns True only if that list
' is still empty after every check.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports [cObj] = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail
Imports ConstFixed = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed



Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' NTP定義チェッククラス
    ''' </summary>
    Public Class Ntp
        Inherits CommonCheck

#Region "Public Function"
        ''' <summary>
        ''' NTP定義 チェック
        ''' </summary>
        ''' <param name="objCheckObject">デバイス情報詳細 csv情報</param>
        ''' <param name="objDefObject">デバイス情報詳細 定義情報</param>
        ''' <returns> チェック結果 (True:チェック成功, False:チェック失敗)</returns>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CNtp, _
                                      ByVal objDefObject As [cObj].CNtp) As Boolean

            Dim oCheckObject As DataObjectV511s.Device.AdminSetting.Network.CNtp = Nothing
            Dim oDefObject As [cObj].CNtp = Nothing

            '分かりやすくするためと打ち間違え防止の為、同一のオブジェクト変数を作成
            oCheckObject = objCheckObject
            oDefObject = objDefObject

            ' The list is cleared first because it is shared: the RawPort and SMime checkers clear
            ' the same Validater.ErrorLists. Without this, entries left by an earlier check would
            ' make this call return False.
            Validater.ErrorLists.Clear()

            ' Each If stands alone instead of returning on the first failure, so one call records
            ' every mismatching item. Both arguments must be non-Nothing, since their members are
            ' read directly.
            If Not chkDefineItem(oCheckObject.Enable, _
                              oDefObject.Enable) Then
                setErrorItem(ConstFixed.NTP.Enable)
            End If

            If Not chkDefineItem(oCheckObject.ServerAddress, _
                              oDefObject.ServerAddress) Then
                setErrorItem(ConstFixed.NTP.ServerAddress)
            End If

            If Not chkDefineItem(oCheckObject.PortNo, _
                              oDefObject.PortNo) Then
                setErrorItem(ConstFixed.NTP.PortNo)
            End If

            If Not chkDefineItem(oCheckObject.AutoTimeSetting, _
                              oDefObject.AutoTimeSetting) Then
                setErrorItem(ConstFixed.NTP.AutoTimeSetting)
            End If

            If Not chkDefineItem(oCheckObject.PollingTime, _
                              oDefObject.PollingTime) Then
                setErrorItem(ConstFixed.NTP.PollingTime)
            End If

            '次チェックの為のメモリ開放
            oCheckObject = Nothing
            oDefObject = Nothing

            ' エラー項目が存在すれば、処理中断
            If (validater.ErrorLists.Count > 0) Then
                ' Any entry left in the list, whichever of the five items produced it, makes the
                ' whole NTP check fail.
                Return False
            End If

            Return True
        End Function
#End Region


    End Class
End Namespace
