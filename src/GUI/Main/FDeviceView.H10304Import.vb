' Handles the menu command that imports IC card authentication data for the device's users through
' an import wizard. The handler maps the device's configured card type to a numeric code and a
' label. It then builds a name-to-auth-data table of eligible users and hands it to CWizardControl
' as a two-column array. The result array it reads back holds user names in its first row and new
' auth data in its second. Each returned name that matches an eligible user is updated, validated
' with CUser.Validator and given an edit flag. If any name matched, the list view and parameter
' tree are refreshed and the count is shown; otherwise an error message appears.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.FileIO
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.DeviceInfo
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Library.H10301Import
Imports DRADEVIO.bt.psa.v4.Library.H10301Import.Utility

Namespace GUI.Main
	Partial Public Class FDeviceView
        Inherits System.Windows.Forms.Form

#Region "Device Import Methods"

        ' H10301Libラッパー：H10301形式のファイルからインポート
        Private Sub mnuFileImportFromH10304File_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileImportFromH10304File.Click
            '項目：登録カード種別
            Dim _registCardType As Integer
            Dim _registCardTypeStr As String = ""
            ' The same fixed method is written to every matched user.
            Dim deviceAuthMethod As String = "CardAuth"

            ' デバイス情報取得
            Dim cardType As String = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
            ' Only "Felica" and "Mifare" are mapped; any other value leaves the code at 0 and the
            ' label empty, and those values are still passed to the wizard and written to matched
            ' users.
            Select Case cardType
                Case "Felica"
                    _registCardType = 8
                    _registCardTypeStr = "Felica"
                Case "Mifare"
                    _registCardType = 4
                    _registCardTypeStr = "Mifare"
            End Select

            'UserNameとAuthDataを対応付けるテーブルの作成
            Dim _userTable As New Hashtable()
            ' Only users marked NORMAL, ContentUpdate or REFER are offered to the wizard. A repeated
            ' user name overwrites the earlier entry, so each name appears once.
            For Each _userInfo As Device.UserAuth.CUserInfo In m_DeviceInfo.DeviceData.Authentication.UserCollection
                If _userInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL OrElse _
                    _userInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.ContentUpdate OrElse _
                    _userInfo.EditFlag = Device.Common.CEnumDefine.EEditFlag.REFER Then

                    ' Users with a Nothing name are skipped here, but an empty name still gets an
                    ' entry.
                    If _userInfo.AuthUserSetting.UserName IsNot Nothing Then
                        _userTable(_userInfo.AuthUserSetting.UserName) = _userInfo.UserAuthData.AuthData
                    End If

                End If
            Next

            'H10301に渡す登録済ユーザー数の二次元配列生成
            Dim _registeredUsers(_userTable.Count - 1, 1) As String
            Dim _index As Integer = 0

            'UserNameとAuthDataをH10301に渡す二次元配列に格納
            For Each _key As String In _userTable.Keys
                _registeredUsers(_index, 0) = _key
                ' Auth data is stored as Object in the table, so it is converted back to a string
                ' for the array.
                _registeredUsers(_index, 1) = Convert.ToString(_userTable(_key))

                _index += 1
            Next

            'ウィザード呼び出し
            Dim _wz As New CWizardControl(_registeredUsers, _registCardType)

            _wz.Execute(CConst.HIDCardTypes.IC_CARD_NON_ASSIGNED)

            '結果を二次元配列に格納
            Dim retStr(,) As String = _wz.GetResultArray
            ' A Nothing result leaves every user untouched and shows no message.
            If retStr Is Nothing Then Return

            'UserNameとListのIndexを対応付けるテーブルの作成
            Dim _utList As New Hashtable()

            ' Rebuilds the same eligibility filter, keyed by name, to find each user's position;
            ' empty names are excluded here, and for duplicate names the last position wins.
            For iLoop As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
                If m_DeviceInfo.DeviceData.Authentication.UserCollection(iLoop).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL OrElse _
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(iLoop).EditFlag = Device.Common.CEnumDefine.EEditFlag.ContentUpdate OrElse _
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(iLoop).EditFlag = Device.Common.CEnumDefine.EEditFlag.REFER Then

                    Dim key As String = m_DeviceInfo.DeviceData.Authentication.UserCollection(iLoop).AuthUserSetting.UserName

                    If key IsNot Nothing AndAlso Not "".Equals(key) Then
                        _utList(key) = iLoop
                    End If
                End If
            Next

            Dim _HawCount As Integer = 0
            Dim _metadata As String = ""
            ' The result is laid out differently from the input: dimension 0 holds name and value,
            ' dimension 1 indexes entries, e.g. retStr(0, 2) = "A" and retStr(1, 2) = new data for
            ' user A.
            For iLoop As Integer = 0 To retStr.GetUpperBound(1)
                Dim _key, _val As String
                Dim _num As Integer
                _key = retStr(0, iLoop)
                _val = retStr(1, iLoop)

                ' Names returned by the wizard that are not eligible users are ignored and not
                ' counted.
                If _utList.ContainsKey(_key) Then

                    _num = Convert.ToInt32(_utList(_key))


                    ' The new data, card label and method are written before validation, so the
                    ' validator checks the updated user.
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(_num).UserAuthData.AuthData = _val
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(_num).UserAuthData.CardType = _registCardTypeStr
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(_num).UserAuthData.DeviceAuthMethod = deviceAuthMethod
                    ' On failed validation the user is set to DoNothing. On success a NORMAL user
                    ' keeps NORMAL, and any other user becomes ContentUpdate.
                    If Not Utility.CUser.Validator(m_DeviceInfo.DeviceData.Authentication.UserCollection(_num), _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                            m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                            _num, _
                            m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                            m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                            Utility.CUser.IsVisibleTrackSetting(m_DeviceInfo), _
                            _metadata, _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) Then
                        m_DeviceInfo.DeviceData.Authentication.UserCollection(_num).EditFlag = Device.Common.CEnumDefine.EEditFlag.DoNothing
                    Else
                        If m_DeviceInfo.DeviceData.Authentication.UserCollection(_num).EditFlag <> Device.Common.CEnumDefine.EEditFlag.NORMAL Then
                            m_DeviceInfo.DeviceData.Authentication.UserCollection(_num).EditFlag = Device.Common.CEnumDefine.EEditFlag.ContentUpdate
                        End If
                    End If

                    ' Every matched row is counted whatever the validation result, so users set to
                    ' DoNothing are included in the reported count.
                    _HawCount += 1
                End If
            Next

            If (_HawCount > 0) Then
                'ListViewを更新する
                AbstractMfpView.ListViewUser(Me.GetTargetView)

                Me.m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)

                ' The matched count is passed as the message argument.
                m_MessageBox.ShowConfirmMessage("Message_ICCardFileImport_UpdateCount", New Object() {_HawCount})
            Else
                m_MessageBox.ShowErrorMsg("Message_ICCardFileImport_NotMatch", "")
            End If

        End Sub

#End Region
#Region "非同期呼び出しをサポートする委譲 Delegates Supporting Asynchronous Calls"


        Private Delegate Sub CallDelegate()
#End Region

    End Class


End Namespace
