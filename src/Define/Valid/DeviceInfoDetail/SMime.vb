' Compares a device's S/MIME settings against a definition object item by item: seven top-level
' items and four nested under VerificationStrength. Each mismatch found by the inherited
' chkDefineItem is reported through setErrorItem with a ConstFixed.SMIME key. Every item is
' checked even after an earlier one fails, so one call reports all differences. The shared
' Validater.ErrorLists is cleared on entry, and Valids returns True only if it is still empty
' after the last check.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports [cObj] = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail
Imports ConstFixed = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' S/MIME定義チェッククラス
    ''' </summary>
    Public Class SMime
        Inherits CommonCheck

#Region "Public Function"

        ''' <summary>
        ''' S/MIME定義　チェック
        ''' </summary>
        ''' <param name="objCheckObject">デバイス情報詳細 csv情報</param>
        ''' <param name="objDefObject">デバイス情報詳細 定義情報</param>
        ''' <returns> チェック結果 (True:チェック成功, False:チェック失敗)</returns>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CSmimeSetting, _
                                      ByVal objDefObject As [cObj].CSMime) As Boolean

            Dim oCheckObject As DataObjectV511s.Device.AdminSetting.Network.CSmimeSetting = Nothing
            Dim oDefObject As [cObj].CSMime = Nothing

            '分かりやすくするためと打ち間違え防止の為、同一のオブジェクト変数を作成
            oCheckObject = objCheckObject
            oDefObject = objDefObject

            ' Without this clear, entries left by a previous checker's call would make this one
            ' return False.
            Validater.ErrorLists.Clear()

            ' Condition is checked first, but its outcome does not gate the later items; each
            ' comparison runs regardless.
            If Not chkDefineItem(oCheckObject.Condition, _
                      oDefObject.Condition) Then
                setErrorItem(ConstFixed.SMIME.Condition)
            End If

            If Not chkDefineItem(oCheckObject.Enable, _
                      oDefObject.Enable) Then
                setErrorItem(ConstFixed.SMIME.Enable)
            End If

            If Not chkDefineItem(oCheckObject.Signature, _
                      oDefObject.Signature) Then
                setErrorItem(ConstFixed.SMIME.Signature)
            End If

            If Not chkDefineItem(oCheckObject.Encryption, _
                      oDefObject.Encryption) Then
                setErrorItem(ConstFixed.SMIME.Encryption)
            End If

            If Not chkDefineItem(oCheckObject.UntrustedMail, _
                      oDefObject.UntrustedMail) Then
                setErrorItem(ConstFixed.SMIME.UntrustedMail)
            End If

            If Not chkDefineItem(oCheckObject.AutomaticObtain, _
                      oDefObject.AutomaticObtain) Then
                setErrorItem(ConstFixed.SMIME.AutomaticObtain)
            End If

            If Not chkDefineItem(oCheckObject.PrintInfomation, _
                      oDefObject.PrintInfomation) Then
                setErrorItem(ConstFixed.SMIME.PrintInfomation)
            End If

            ' Both objects must carry a non-Nothing VerificationStrength, since it is dereferenced
            ' directly. Its four items report under flat keys such as
            ' ConstFixed.SMIME.ExpirationDate, with no VerificationStrength prefix.
            If Not chkDefineItem(oCheckObject.VerificationStrength.ExpirationDate, _
                      oDefObject.VerificationStrength.ExpirationDate) Then
                setErrorItem(ConstFixed.SMIME.ExpirationDate)
            End If

            If Not chkDefineItem(oCheckObject.VerificationStrength.KeyDirections, _
                      oDefObject.VerificationStrength.KeyDirections) Then
                setErrorItem(ConstFixed.SMIME.KeyDirections)
            End If

            If Not chkDefineItem(oCheckObject.VerificationStrength.Chain, _
                      oDefObject.VerificationStrength.Chain) Then
                setErrorItem(ConstFixed.SMIME.Chain)
            End If

            If Not chkDefineItem(oCheckObject.VerificationStrength.LapseConfirmation, _
                      oDefObject.VerificationStrength.LapseConfirmation) Then
                setErrorItem(ConstFixed.SMIME.LapseConfirmation)
            End If

            '次チェックの為のメモリ開放
            oCheckObject = Nothing
            oDefObject = Nothing

            ' エラー項目が存在すれば、処理中断
            If (validater.ErrorLists.Count > 0) Then
                ' Any entry in the list after the eleven checks yields False, however many items
                ' failed.
                Return False
            End If

            Return True
        End Function
#End Region

    End Class
End Namespace
