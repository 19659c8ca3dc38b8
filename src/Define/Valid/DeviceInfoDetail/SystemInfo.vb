Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' システム情報（機器の連絡先）有効チェッククラス
    ''' </summary>
    Public Class SystemInfo
        Inherits CommonCheck

        ''' <summary>
        ''' 指定された機器情報オブジェクトに設定された値が定義に適合するかをチェックします。
        ''' </summary>
        ''' <param name="objCheckObject">機器情報オブジェクト「Device.AdminSetting.DetailInfo.CDeviceGeneralInfo」</param>
        ''' <param name="objDefObject">システム定義</param>
        ''' <returns>適合すればTrue。そうでなければFalse</returns>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo, ByVal objDefObject As Objects.DeviceInfoDetail.CSystem) As Boolean

            '初期化
            Validater.ErrorLists.Clear()

            ' As in the LDAP check, every item is checked in turn and each mismatch is recorded.
            ' The error list can therefore end with several entries from one call.
            With objCheckObject
                'シリアル番号
                If chkDefineItem(.SerialNumber, objDefObject.SerialNumber) = False Then
                    ' A failing serial number is recorded, and checking goes on with the contact
                    ' fields.
                    setErrorItem(Constant.Fixed.SYSTEM.SerialNumber)
                End If

                '機器の連絡先
                With .GeneralContact
                    ' Inside this With block the leading dot refers to the general contact object.
                    ' The definition side is reached explicitly through
                    ' objDefObject.GeneralContact.
                    If chkDefineItem(.SiteName, objDefObject.GeneralContact.SiteName) = False Then
                        setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_SiteName)
                    End If
                    If chkDefineItem(.Info, objDefObject.GeneralContact.Info) = False Then
                        setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_Info)
                    End If
                    ' Both URL fields go through the same text check as the other fields.
                    If chkDefineItem(.ProductHelpUrl, objDefObject.GeneralContact.ProductHelpUrl) = False Then
                        setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_ProductHelpUrl)
                    End If
                    If chkDefineItem(.CorpUrl, objDefObject.GeneralContact.CorpUrl) = False Then
                        setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_CorpUrl)
                    End If
                    If chkDefineItem(.SupplyInfo, objDefObject.GeneralContact.SupplyInfo) = False Then
                        setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_SupplyInfo)
                    End If
                    If chkDefineItem(.OnlineHelpUrl, objDefObject.GeneralContact.OnlineHelpUrl) = False Then
                        setErrorItem(Constant.Fixed.SYSTEM.GeneralContact_OnlineHelpUrl)
                    End If
                End With

                '管理者の連絡先
                With .UserContanct
                    ' The device data's contact is read from UserContanct and the definition's
                    ' from UserContact. The two are compared field by field, on name and location
                    ' only.
                    If chkDefineItem(.Name, objDefObject.UserContact.Name) = False Then
                        setErrorItem(Constant.Fixed.SYSTEM.UserContact_Name)
                    End If
                    If chkDefineItem(.Location, objDefObject.UserContact.Location) = False Then
                        setErrorItem(Constant.Fixed.SYSTEM.UserContact_Location)
                    End If
                End With
            End With

            'エラーリストの有無でTrueかFalseを返す
            If Validater.ErrorLists.Count > 0 Then
                ' The list was cleared at the start, so True means all nine checked items matched
                ' the definition.
                Return False
            Else
                Return True
            End If
        End Function

    End Class
End Namespace
