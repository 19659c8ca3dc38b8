' Validates the AppleTalk settings of a device against their definition items. Enable, PrinterName
' and Zone.Desired are each passed to chkDefineItem, and each failure adds an APPLE_TALK error
' entry to the shared Validater.ErrorLists.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed


Namespace Define.Valid.DeviceInfoDetail
    Public Class AppleTalk
        Inherits Check.CommonCheck

#Region "AppleTalk情報チェック"
        ''' <summary>
        ''' AppleTalk情報チェック
        ''' </summary>
        ''' <param name="objCheckObject">データ取得済インスタンス</param>
        ''' <param name="objDefObject">Defonitionオブジェクト</param>
        ''' <returns>True:成功、False:失敗</returns>
        ''' <remarks>成功なしの場合は企、失敗ありの場合、False</remarks>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CAppleTalk, ByVal objDefObject As Objects.DeviceInfoDetail.CAppleTalk) As Boolean

            ' The shared list is cleared first, so the Count test below sees only this call's
            ' errors.
            Validater.ErrorLists.Clear()
            With objCheckObject
                'Enable
                If chkDefineItem(.Enable, objDefObject.Enable) = False Then
                    setErrorItem(APPLE_TALK.Enable)
                End If
                'プリンタ名
                If chkDefineItem(.PrinterName, objDefObject.PrinterName) = False Then
                    setErrorItem(APPLE_TALK.PrinterName)
                End If
                'Zone(Setting Method)
                If chkDefineItem(.Zone.Desired, objDefObject.Zone.Desired) = False Then
                    setErrorItem(APPLE_TALK.Zone_Desired)
                End If
            End With

            ' All three items are checked even after one fails, so each failing item gets its own
            ' entry, and any entry makes the result False.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function
#End Region

    End Class
End Namespace
