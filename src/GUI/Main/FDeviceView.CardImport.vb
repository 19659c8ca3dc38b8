' Imports card authentication data for the device's users from external files and writes it back
' onto the matching users. Each menu handler first builds a two-column array of user name and
' current card data. It takes only named users whose edit flag is NORMAL, CHANGE or NoChange, and
' passes the array to an external reader or wizard. The result array is matched back to users by
' name, and each matched user gets the new card data, card type and "CardAuth" method. Each one is
' then checked with CUser.Validator and flagged Error or CHANGE. When at least one user matched,
' the user list view and parameter tree are refreshed. OnNextDevice hands a status string to the
' UI thread through the shared myStatus field.
Imports DRADEVIO.bt.psa.v4.SDK.Common.System.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.SDK.Util
Imports DRADEVIO.bt.psa.v4.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.BasicSettingDialog
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Resource
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Dialog
Imports DRADEVIO.bt.Library.UserAuth
Namespace GUI.Main
Partial Public Class FDeviceView
    Inherits System.Windows.Forms.Form
    Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction

    '2010.07.28 CardDat import bug fix start
    '2010.07.28 CardDat import bug fix end

    '-----------------------------------------------------------------------
    '   Menu of click event (Import File)
    '-----------------------------------------------------------------------
    Private Sub mnuFileImportRtua_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles mnuFileImportRtua.Click
        ' If the configured card type matches no case, the length stays 0 and the type string
        ' stays empty, and that empty string is still written to the CardType of every matched
        ' user.
        Dim myCardLengthType As Integer
        Dim MyCardLengthTypeString As String = ""
        ' Written to DeviceAuthMethod of every updated user, whatever the card type.
        Dim MyAuthenticatinMethod As String = "CardAuth"

        Dim myAuthenticationData As String

        Select Case m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
            Case "Felica"
                myCardLengthType = 8
                MyCardLengthTypeString = "Felica"
            Case "Mifare"
                myCardLengthType = 4
                MyCardLengthTypeString = "Mifare"
            Case "Hid"
                myCardLengthType = 16
                MyCardLengthTypeString = "Hid"
            Case "HidIClass"
                myCardLengthType = 16
                MyCardLengthTypeString = "HidIClass"
            Case "FcfGeneral"
                myCardLengthType = 256
                MyCardLengthTypeString = "FcfGeneral"
            Case "FcfCampus"
                myCardLengthType = 256
                MyCardLengthTypeString = "FcfCampus"
            Case "Ssfc"
                myCardLengthType = 256
                MyCardLengthTypeString = "Ssfc"
            Case "LegicPid"
                myCardLengthType = 16
                MyCardLengthTypeString = "LegicPid"
            Case "MifarePid"
                myCardLengthType = 16
                MyCardLengthTypeString = "MifarePid"
        End Select

        ' Keyed by user name, so a later user with the same name overwrites an earlier one and
        ' each name is sent only once. Hashtable key order is not defined, so the row order of the
        ' array sent out is arbitrary.
        Dim myCardUserList As New Hashtable()
        For Each currentUser As Device.UserAuth.CUserInfo In m_DeviceInfo.DeviceData.Authentication.UserCollection
            ' Only Nothing names are skipped here. An empty name is still sent, but it is left out
            ' of the lookup built after the import, so it can never receive data.
            If currentUser.AuthUserSetting.UserName Is Nothing Then Continue For

            If currentUser.EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL OrElse _
                    currentUser.EditFlag = Device.Common.CEnumDefine.EEditFlag.CHANGE OrElse _
                    currentUser.EditFlag = Device.Common.CEnumDefine.EEditFlag.NoChange Then

                '2010.07.27 CardDat import bug fix start
                If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral() OrElse _
                   m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus() OrElse _
                   m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc() Then
                    ' For FcfGeneral, FcfCampus and Ssfc the stored value is trimmed before
                    ' sending. A 544-character value becomes its last 512 characters, and any
                    ' other length is sent as an empty string.
                    myCardUserList(currentUser.AuthUserSetting.UserName) = getCardDataErieFormat(currentUser.UserAuthData.AuthData)
                Else
                    myCardUserList(currentUser.AuthUserSetting.UserName) = currentUser.UserAuthData.AuthData
                End If
                '2010.07.27 CardDat import bug fix end
            End If
        Next

        ' Rows are users and columns are name and data. With no qualifying users the upper bound
        ' is -1, which gives an array with zero rows.
        Dim h_senderList(myCardUserList.Count - 1, 1) As String
        Dim myCount As Integer = 0

        ' myCount is the row cursor here and is reused later as a loop variable, so it must not be
        ' relied on after this loop.
        For Each myUserName As String In myCardUserList.Keys()
            h_senderList(myCount, 0) = myUserName
            h_senderList(myCount, 1) = Convert.ToString(myCardUserList(myUserName))
            myCount = myCount + 1
        Next

        ' The raw card type string itself is what the reader receives as its authentication data
        ' argument.
        myAuthenticationData = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType

        Dim myReadFileController As RTUAFileLib.Controller.ReadFileController = _
            New RTUAFileLib.Controller.ReadFileController(h_senderList, myCardLengthType, myAuthenticationData, Nothing)
        myReadFileController.Execute()

        ' The result is laid out the other way round from h_senderList. Index 0 of the first
        ' dimension holds names and index 1 holds card data, with one entry per imported user
        ' along the second dimension.
        Dim myResultArray As String(,) = myReadFileController.GetResultArray

        ' A Nothing result leaves every user and the view untouched, and no message is shown.
        If myResultArray Is Nothing Then
            Exit Sub ' error
        Else
            ' Create a temporary image of the current user information list
            Dim myTempUserList As New Hashtable()
            Dim myCurrentUserName As String

            For myCount = 0 To m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
                If m_DeviceInfo.DeviceData.Authentication.UserCollection(myCount).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL _
                        OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection(myCount).EditFlag = Device.Common.CEnumDefine.EEditFlag.CHANGE _
                        OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection(myCount).EditFlag = Device.Common.CEnumDefine.EEditFlag.NoChange Then

                    myCurrentUserName = m_DeviceInfo.DeviceData.Authentication.UserCollection(myCount).AuthUserSetting.UserName
                    If (Not myCurrentUserName Is Nothing) AndAlso (Not "".Equals(myCurrentUserName)) Then
                        myTempUserList(myCurrentUserName) = myCount
                    End If
                End If
            Next

            Dim myIndex As Integer = 0
            Dim mySetCardData As String
            Dim myErrorMessage As String = ""
            Dim myTempIndex As Integer

            ' Returned names that are not in the lookup are silently ignored and not counted. This
            ' includes users flagged Error and users with other flags.
            For myCount = 0 To myResultArray.GetUpperBound(1)
                myCurrentUserName = myResultArray(0, myCount)
                mySetCardData = myResultArray(1, myCount)

                If myTempUserList.ContainsKey(myCurrentUserName) Then
                    myTempIndex = Convert.ToInt32(myTempUserList(myCurrentUserName))

                    '2010.07.26 CardDat import bug fix start
                    If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral() Then
                        mySetCardData = getCardDataDAFormat(mySetCardData)
                    ElseIf m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus() Then
                        mySetCardData = getCampusCardDataDAFormat(mySetCardData)
                    ElseIf m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc() Then
                        mySetCardData = getSsfcCardDataDAFormat(mySetCardData)
                    End If
                    '2010.07.26 CardDat import bug fix end

                    m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).UserAuthData.AuthData = mySetCardData
                    ' Set from the Select above, so an unrecognised card type stores an empty
                    ' string.
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).UserAuthData.CardType = MyCardLengthTypeString
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).UserAuthData.DeviceAuthMethod = MyAuthenticatinMethod

                    ' Validates the already-updated user against the security settings, auth
                    ' settings, the full user and track collections and the device auth settings.
                    ' The new data stays on the user even when validation fails. myErrorMessage is
                    ' shared across iterations, and its text is not shown in this handler.
                    If Not CUser.Validator(m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(myTempIndex), _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                            myTempIndex, _
                                m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                                m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                            CUser.IsVisibleTrackSetting(m_DeviceInfo), _
                            myErrorMessage, _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting _
                            ) Then
                        ' A user flagged Error no longer passes the NORMAL/CHANGE/NoChange filters.
                        ' Later imports skip that user until the flag is changed elsewhere.
                        m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.Error
                    Else
                        ' A user added in the window (NORMAL) stays NORMAL, so it is still created
                        ' rather than edited. Every other user that passes validation becomes CHANGE,
                        ' even if the card data did not change.
                        If m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).EditFlag <> Device.Common.CEnumDefine.EEditFlag.NORMAL Then
                            m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.CHANGE
                        End If
                    End If
                    ' Counts every matched user, including those just flagged Error.
                    myIndex = myIndex + 1
                End If
            Next

            ' The threshold is one matched user, despite the trailing remark. This handler shows
            ' no count or no-match message, unlike the H10301/H10302 handlers.
            If myIndex > 0 Then        ' If SetCard Data is more than 1 part.
                AbstractMfpView.ListViewUser(GetTargetView())
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
            End If

        End If
    End Sub

    '2010.07.26 CardDat import bug fix start
    Private Function getCardDataDAFormat(ByVal originalData As String) As String
        ' Used only on the import side for FcfGeneral users. The conversion itself lives in
        ' CFcfGenericCardPlugin, and the campus and Ssfc helpers below follow the same pattern.
        Return CFcfGenericCardPlugin.GetGeneralCardDataDAFormat(originalData)
    End Function

    Private Function getCampusCardDataDAFormat(ByVal originalData As String) As String
        Return CFcfCampusCardPlugin.GetCampusCardDataDAFormat(originalData)
    End Function

    Private Function getSsfcCardDataDAFormat(ByVal originalData As String) As String
        Return CSsfcCard.GetSsfcCardDataDAFormat(originalData)
    End Function
    '2010.07.26 CardDat import bug fix end

    '2010.07.27 CardDat import bug fix start
    Private Function getCardDataErieFormat(ByVal originalData As String) As String
        ' Every length other than 544 yields an empty string. A Nothing argument would raise
        ' NullReferenceException on the Length check.
        Dim result As String = ""
        If originalData.Length = 544 Then
            ' Drops the first 32 characters. Example: a 544-character value leaves characters 32
            ' to 543, which is 512 characters.
            result = originalData.Substring(32)
        End If
        Return result
    End Function
    '2010.07.27 CardDat import bug fix end

    Private Sub SetProgressStatus()
        ' Reads the shared myStatus field, which OnNextDevice sets just before marshalling this
        ' call.
        lblDeviceStatus.Text = myStatus
    End Sub

    Private Sub SetProgressStatusFinal()
        ' Empties the status label.
        lblDeviceStatus.Text = ""
    End Sub

    Public Sub OnNextDevice(ByVal sStatus As String)
        ' The field must be written before Invoke, because SetProgressStatus takes no argument and
        ' reads it from there.
        myStatus = sStatus
        ' Invoke runs SetProgressStatus on the form's UI thread and blocks until it finishes, so
        ' this method can be called from a worker thread. It needs the form's window handle to
        ' exist.
        Me.Invoke(New CallDelegate(AddressOf SetProgressStatus))

    End Sub

    '----------------------------------------------------------------------
    '2010.02.11 CardInfo impport start
    '----------------------------------------------------------------------
    Private Sub mnuFileImportFromH10301File_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFileImportFromH10301File.Click
        ' Only Felica and Mifare are recognised here. Any other card type leaves length 0 and an
        ' empty CardType for matched users.
        Dim myCardLengthType As Integer
        Dim MyCardLengthTypeString As String = ""
        Dim MyAuthenticatinMethod As String = "CardAuth"

        Select Case m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
            Case "Felica"
                myCardLengthType = 8
                MyCardLengthTypeString = "Felica"
            Case "Mifare"
                myCardLengthType = 4
                MyCardLengthTypeString = "Mifare"
        End Select

        Dim myCardUserList As New Hashtable()
        For Each currentUser As Device.UserAuth.CUserInfo In m_DeviceInfo.DeviceData.Authentication.UserCollection
            ' Same filter as the RTUA import. Empty names are sent, but they cannot be matched
            ' back later.
            If currentUser.AuthUserSetting.UserName Is Nothing Then Continue For
            If currentUser.EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL _
            OrElse currentUser.EditFlag = Device.Common.CEnumDefine.EEditFlag.CHANGE _
            OrElse currentUser.EditFlag = Device.Common.CEnumDefine.EEditFlag.NoChange Then

                ' Card data is sent unconverted here, and the returned data is stored unconverted
                ' too, with no Fcf/Ssfc handling.
                myCardUserList(currentUser.AuthUserSetting.UserName) = currentUser.UserAuthData.AuthData
            End If
        Next

        Dim h_senderList(myCardUserList.Count - 1, 1) As String
        Dim myCount As Integer = 0
        For Each myUserName As String In myCardUserList.Keys()
            h_senderList(myCount, 0) = myUserName
            h_senderList(myCount, 1) = Convert.ToString(myCardUserList(myUserName))
            myCount = myCount + 1
        Next

        ' The wizard gets the same name/data array and length as the RTUA reader, but no card type
        ' string. The Legic constant chooses the wizard's card type.
        Dim myWizardForm As H10301Import.CWizardControl = New H10301Import.CWizardControl(h_senderList, myCardLengthType)
        myWizardForm.Execute(H10301Import.Utility.CConst.HIDCardTypes.Legic)

        ' Read only after Execute returns. Nothing means the wizard produced no result.
        Dim myResultArray As String(,) = myWizardForm.GetResultArray()

        ' No users change and no message is shown.
        If myResultArray Is Nothing Then
            ' nop
        Else
            ' Create a temporary image of the current user information list
            Dim myTempUserList As New Hashtable()
            Dim myCurrentUserName As String

            For myCount = 0 To m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
                If m_DeviceInfo.DeviceData.Authentication.UserCollection(myCount).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL _
                OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection(myCount).EditFlag = Device.Common.CEnumDefine.EEditFlag.CHANGE _
                OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection(myCount).EditFlag = Device.Common.CEnumDefine.EEditFlag.NoChange Then

                    myCurrentUserName = m_DeviceInfo.DeviceData.Authentication.UserCollection(myCount).AuthUserSetting.UserName
                    If (Not myCurrentUserName Is Nothing) AndAlso (Not "".Equals(myCurrentUserName)) Then
                        ' Last index wins for duplicate names, matching the overwrite behaviour of
                        ' myCardUserList.
                        myTempUserList(myCurrentUserName) = myCount
                    End If
                End If
            Next

            Dim myIndex As Integer = 0
            Dim mySetCardData As String
            Dim myErrorMessage As String = ""
            Dim myTempIndex As Integer

            For myCount = 0 To myResultArray.GetUpperBound(1)
                myCurrentUserName = myResultArray(0, myCount)
                mySetCardData = myResultArray(1, myCount)

                ' Unmatched names are skipped silently and do not count towards myIndex.
                If myTempUserList.ContainsKey(myCurrentUserName) Then
                    myTempIndex = Convert.ToInt32(myTempUserList(myCurrentUserName))
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).UserAuthData.AuthData = mySetCardData
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).UserAuthData.CardType = MyCardLengthTypeString
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).UserAuthData.DeviceAuthMethod = MyAuthenticatinMethod

                    ' Same validation call as the RTUA import, run after the new card data, type
                    ' and method are already stored on the user.
                    If Not CUser.Validator(m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(myTempIndex), _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                            m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                            myTempIndex, _
                                m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                            m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                            CUser.IsVisibleTrackSetting(m_DeviceInfo), _
                            myErrorMessage, _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting _
                            ) Then
                        ' An Error user fails the NORMAL/CHANGE/NoChange filters, so later imports
                        ' leave it out until its flag is changed elsewhere.
                        m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.Error
                    Else
                        ' NORMAL users stay NORMAL. Every other valid user becomes CHANGE even if
                        ' its card data did not change.
                        If m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).EditFlag <> Device.Common.CEnumDefine.EEditFlag.NORMAL Then
                            m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.CHANGE
                        End If
                    End If
                    ' Includes users that failed validation, so the reported count is matches
                    ' rather than successful updates.
                    myIndex = myIndex + 1
                End If
            Next

            If myIndex > 0 Then        ' If SetCard Data is more than 1 part.
                AbstractMfpView.ListViewUser(GetTargetView())
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
                ' Shows the number of matched users as the single message argument.
                m_MessageBox.ShowConfirmMessage("Message_ICCardFileImport_UpdateCount", New Object(0) {myIndex})
            Else
                ' Shown when the wizard returned a result but no returned name matched a user.
                m_MessageBox.ShowErrorMsg("Message_ICCardFileImport_NotMatch", "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the H10301 handler. The only difference is that the wizard is run with the
    ''' Mifare card type constant.
    ''' </summary>
    Private Sub mnuFileImportFromH10302File_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFileImportFromH10302File.Click
        Dim myCardLengthType As Integer
        Dim MyCardLengthTypeString As String = ""
        Dim MyAuthenticatinMethod As String = "CardAuth"

        ' As in the H10301 handler, only Felica and Mifare set a length and type string.
        Select Case m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
            Case "Felica"
                myCardLengthType = 8
                MyCardLengthTypeString = "Felica"
            Case "Mifare"
                myCardLengthType = 4
                MyCardLengthTypeString = "Mifare"
        End Select

        Dim myCardUserList As New Hashtable()
        For Each currentUser As Device.UserAuth.CUserInfo In m_DeviceInfo.DeviceData.Authentication.UserCollection
            If currentUser.AuthUserSetting.UserName Is Nothing Then Continue For
            If currentUser.EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL _
            OrElse currentUser.EditFlag = Device.Common.CEnumDefine.EEditFlag.CHANGE _
            OrElse currentUser.EditFlag = Device.Common.CEnumDefine.EEditFlag.NoChange Then

                ' Sent unconverted, and returned data is stored without conversion.
                myCardUserList(currentUser.AuthUserSetting.UserName) = currentUser.UserAuthData.AuthData
            End If
        Next

        Dim h_senderList(myCardUserList.Count - 1, 1) As String
        Dim myCount As Integer = 0
        For Each myUserName As String In myCardUserList.Keys()
            h_senderList(myCount, 0) = myUserName
            h_senderList(myCount, 1) = Convert.ToString(myCardUserList(myUserName))
            myCount = myCount + 1
        Next

        ' Uses the H10301Import wizard class. Only the constant passed to Execute differs from the
        ' other handler.
        Dim myWizardForm As H10301Import.CWizardControl = New H10301Import.CWizardControl(h_senderList, myCardLengthType)
        myWizardForm.Execute(H10301Import.Utility.CConst.HIDCardTypes.Mifare)

        Dim myResultArray As String(,) = myWizardForm.GetResultArray()
        ' A Nothing result ends the handler with no change and no message.
        If myResultArray Is Nothing Then
            ' nop
        Else
            ' Create a temporary image of the current user information list
            Dim myTempUserList As New Hashtable()
            Dim myCurrentUserName As String

            For myCount = 0 To m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
                If m_DeviceInfo.DeviceData.Authentication.UserCollection(myCount).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL _
                OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection(myCount).EditFlag = Device.Common.CEnumDefine.EEditFlag.CHANGE _
                OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection(myCount).EditFlag = Device.Common.CEnumDefine.EEditFlag.NoChange Then

                    myCurrentUserName = m_DeviceInfo.DeviceData.Authentication.UserCollection(myCount).AuthUserSetting.UserName
                    If (Not myCurrentUserName Is Nothing) AndAlso (Not "".Equals(myCurrentUserName)) Then
                        ' Name-to-index map for writing results back. With duplicate names the
                        ' last index wins.
                        myTempUserList(myCurrentUserName) = myCount
                    End If
                End If
            Next

            Dim myIndex As Integer = 0
            Dim mySetCardData As String
            Dim myErrorMessage As String = ""
            Dim myTempIndex As Integer

            For myCount = 0 To myResultArray.GetUpperBound(1)
                myCurrentUserName = myResultArray(0, myCount)
                mySetCardData = myResultArray(1, myCount)

                ' Rows whose names are missing from the map are ignored.
                If myTempUserList.ContainsKey(myCurrentUserName) Then
                    myTempIndex = Convert.ToInt32(myTempUserList(myCurrentUserName))
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).UserAuthData.AuthData = mySetCardData
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).UserAuthData.CardType = MyCardLengthTypeString
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).UserAuthData.DeviceAuthMethod = MyAuthenticatinMethod

                    If Not CUser.Validator(m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(myTempIndex), _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                            m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                            myTempIndex, _
                                m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                            m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                            CUser.IsVisibleTrackSetting(m_DeviceInfo), _
                            myErrorMessage, _
                            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting _
                            ) Then
                        ' Flagged users drop out of the filter used by later imports.
                        m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.Error
                    Else
                        ' Keeps NORMAL users NORMAL and marks every other valid user CHANGE.
                        If m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).EditFlag <> Device.Common.CEnumDefine.EEditFlag.NORMAL Then
                            m_DeviceInfo.DeviceData.Authentication.UserCollection(myTempIndex).EditFlag = Device.Common.CEnumDefine.EEditFlag.CHANGE
                        End If
                    End If
                    ' Counts matches, whether or not validation passed.
                    myIndex = myIndex + 1
                End If
            Next

            ' View and tree are refreshed only when at least one user matched; otherwise the
            ' no-match error is shown.
            If myIndex > 0 Then        ' If SetCard Data is more than 1 part.
                AbstractMfpView.ListViewUser(GetTargetView())
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
                m_MessageBox.ShowConfirmMessage("Message_ICCardFileImport_UpdateCount", New Object(0) {myIndex})
            Else
                m_MessageBox.ShowErrorMsg("Message_ICCardFileImport_NotMatch", "")
            End If
        End If
    End Sub
    '----------------------------------------------------------------------
    '2010.02.11 CardInfo impport end
    '----------------------------------------------------------------------

End Class
End Namespace
