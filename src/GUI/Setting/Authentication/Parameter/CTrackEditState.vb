' Tracks whether values agree across a set of compared records, and copies edited values back into
' records. Compare calls fold each list value into an edit value. For text fields a mismatch
' blanks the edit string and clears the field's equality flag. Move later copies from the edit
' side into the list side, gated by a check state or by Execute flags. CTrackEditState only groups
' the per-field helpers, while CLimitSetting and CReferSetting pass Compare and Move on to their
' child helpers and combine the children's Equals flags.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting

Namespace GUI.Setting.Authentication.Parameter
    ''' <summary>
    ''' Holds the state of one text field: a check state that gates Move, and a flag that stays True
    ''' only while every compared value matched.
    ''' </summary>
    Public Class CTextBox
        ''' <summary>
        ''' Defaults to Unchecked, so Move copies nothing until a caller sets CheckState to Checked.
        ''' </summary>
        Private myCheckState As CheckState = CheckState.Unchecked
        ''' <summary>
        ''' Starts True and Compare can only turn it False, so a new comparison pass needs Equals
        ''' set back to True or a new instance.
        ''' </summary>
        Private myEquals As Boolean = True

        Public Property CheckState() As CheckState
            Get
                Return myCheckState
            End Get
            Set(ByVal Value As CheckState)
                myCheckState = Value
            End Set
        End Property

        ''' <summary>
        ''' Because a property named Equals hides the inherited Object.Equals by name, Equals on a
        ''' CTextBox reference reads this flag.
        ''' </summary>
        Public Property Equals() As Boolean
            Get
                Return myEquals
            End Get
            Set(ByVal Value As Boolean)
                myEquals = Value
            End Set
        End Property

        ''' <summary>
        ''' Mirrors the equality flag, so the field reports itself enabled only while all compared
        ''' values matched.
        ''' </summary>
        Public ReadOnly Property Enabled() As Boolean
            Get
                Return myEquals
            End Get
        End Property

        ''' <summary>
        ''' Call it once per list value with the same edit string. Example: with the flag True, edit
        ''' "abc" and list "abc" leave both unchanged; a later list value "xyz" blanks edit to ""
        ''' and clears the flag. After that every call returns at once, so the blank is never
        ''' refilled. Because strEdit is ByRef, a variable or writable property passed by the caller
        ''' is updated in place.
        ''' </summary>
        Public Sub Compare(ByRef strEdit As String, ByVal strList As String)
            If myEquals = True Then
                ' VB's string <> treats Nothing and "" as equal, so a Nothing list value against
                ' an empty edit string counts as a match.
                If strList <> strEdit Then
                    strEdit = ""
                    myEquals = False
                End If
            End If
        End Sub

        ''' <summary>
        ''' Writes the edit value into the list value only when CheckState is Checked; Unchecked and
        ''' Indeterminate both leave strList untouched, and strEdit is only read.
        ''' </summary>
        Public Sub Move(ByRef strEdit As String, ByRef strList As String)
            If myCheckState = CheckState.Checked Then
                strList = strEdit
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Groups the helpers for one edit form: two text fields, three check boxes, three combo boxes
    ''' and the two limit groups. It has no logic of its own. Each getter returns the live helper
    ''' instance, so callers change shared state directly, and a setter replaces a helper outright.
    ''' </summary>
    Public Class CTrackEditState
        ''' <summary>
        ''' Each helper is created when the object is built, so a getter returns Nothing only if a
        ''' caller has assigned Nothing through the setter.
        ''' </summary>
        Private myPasswordText As CTextBox = New CTextBox()
        Private myTrackInfoText As CTextBox = New CTextBox()
        Private myColorEnabledCheck As CCheckBox = New CCheckBox()
        Private myBwEnabledCheck As CCheckBox = New CCheckBox()
        Private myColorSendEnabledCheck As CCheckBox = New CCheckBox()
        Private myEnableColorPrint As CComboBox = New CComboBox()
        Private myEnableBwPrint As CComboBox = New CComboBox()
        Private myEnableColorSend As CComboBox = New CComboBox()
        Private myLimitSetting As CLimitSetting = New CLimitSetting()
        Private myBoxLimitSetting As CBoxLimitSetting = New CBoxLimitSetting()

        Public Property PasswordText() As CTextBox
            Get
                Return myPasswordText
            End Get
            Set(ByVal Value As CTextBox)
                myPasswordText = Value
            End Set
        End Property

        Public Property TrackInfoText() As CTextBox
            Get
                Return myTrackInfoText
            End Get
            Set(ByVal Value As CTextBox)
                myTrackInfoText = Value
            End Set
        End Property

        Public Property ColorEnabledCheck() As CCheckBox
            Get
                Return myColorEnabledCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myColorEnabledCheck = Value
            End Set
        End Property

        Public Property BwEnabledCheck() As CCheckBox
            Get
                Return myBwEnabledCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myBwEnabledCheck = Value
            End Set
        End Property

        Public Property ColorSendEnabledCheck() As CCheckBox
            Get
                Return myColorSendEnabledCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myColorSendEnabledCheck = Value
            End Set
        End Property

        Public Property EnableColorPrint() As CComboBox
            Get
                Return myEnableColorPrint
            End Get
            Set(ByVal Value As CComboBox)
                myEnableColorPrint = Value
            End Set
        End Property

        Public Property EnableBwPrint() As CComboBox
            Get
                Return myEnableBwPrint
            End Get
            Set(ByVal Value As CComboBox)
                myEnableBwPrint = Value
            End Set
        End Property

        Public Property EnableColorSend() As CComboBox
            Get
                Return myEnableColorSend
            End Get
            Set(ByVal Value As CComboBox)
                myEnableColorSend = Value
            End Set
        End Property

        Public Property LimitSetting() As CLimitSetting
            Get
                Return myLimitSetting
            End Get
            Set(ByVal Value As CLimitSetting)
                myLimitSetting = Value
            End Set
        End Property

        Public Property BoxLimitSetting() As CBoxLimitSetting
            Get
                Return myBoxLimitSetting
            End Get
            Set(ByVal Value As CBoxLimitSetting)
                myBoxLimitSetting = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Coordinates the total, color and Bw limit boxes plus the clear-counter check box for one set
    ''' of print limits, and passes each field pair to the matching child.
    ''' </summary>
    Public Class CLimitSetting
        Private myTotalLimit As CLimitBox = New CLimitBox()
        Private myColorLimit As CLimitBox = New CLimitBox()
        Private myBwLimit As CLimitBox = New CLimitBox()
        Private myClearCounterCheck As CCheckBox = New CCheckBox()
        ''' <summary>
        ''' These two flags gate Move independently, one for the three limit boxes and one for the
        ''' counter check. Both start False, so Move on a fresh instance changes nothing.
        ''' </summary>
        Private myExecuteLimitSetting As Boolean = False
        Private myExecuteCounterSetting As Boolean = False

        ''' <summary>
        ''' Uses And rather than AndAlso, so all four child Equals are read every time; the result
        ''' is True only when each child reports True.
        ''' </summary>
        Public ReadOnly Property Equals() As Boolean
            Get
                Return myTotalLimit.Equals And myColorLimit.Equals And myBwLimit.Equals And myClearCounterCheck.Equals
            End Get
        End Property

        Public Property TotalLimit() As CLimitBox
            Get
                Return myTotalLimit
            End Get
            Set(ByVal Value As CLimitBox)
                myTotalLimit = Value
            End Set
        End Property

        Public Property ColorLimit() As CLimitBox
            Get
                Return myColorLimit
            End Get
            Set(ByVal Value As CLimitBox)
                myColorLimit = Value
            End Set
        End Property

        Public Property BwLimit() As CLimitBox
            Get
                Return myBwLimit
            End Get
            Set(ByVal Value As CLimitBox)
                myBwLimit = Value
            End Set
        End Property

        Public Property ClearCounterCheck() As CCheckBox
            Get
                Return myClearCounterCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myClearCounterCheck = Value
            End Set
        End Property

        Public Property ExecuteLimitSetting() As Boolean
            Get
                Return myExecuteLimitSetting
            End Get
            Set(Value As Boolean)
                myExecuteLimitSetting = Value
            End Set
        End Property

        Public Property ExecuteCounterSetting() As Boolean
            Get
                Return myExecuteCounterSetting
            End Get
            Set(Value As Boolean)
                myExecuteCounterSetting = Value
            End Set
        End Property

        ''' <summary>
        ''' Hands the on flag and limit value of each of the three print groups, edit side then list
        ''' side, to the matching limit box, then the counter flag pair to the check box. The
        ''' per-field rule lives in those children. The edit object and blnEdit are passed ByRef, in
        ''' the same pattern as CTextBox.Compare's edit string.
        ''' </summary>
        Public Sub Compare(ByRef objEdit As DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting, ByVal objList As DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting, ByRef blnEdit As Boolean, ByVal blnList As Boolean)
            myTotalLimit.Compare(objEdit.TotalPrint.IsLimitOn, _
                                                        objEdit.TotalPrint.Limit, _
                                                        objList.TotalPrint.IsLimitOn, _
                                                        objList.TotalPrint.Limit)

            myColorLimit.Compare(objEdit.ColorPrint.IsLimitOn, _
                                                        objEdit.ColorPrint.Limit, _
                                                        objList.ColorPrint.IsLimitOn, _
                                                        objList.ColorPrint.Limit)

            myBwLimit.Compare(objEdit.BwPrint.IsLimitOn, _
                                                        objEdit.BwPrint.Limit, _
                                                        objList.BwPrint.IsLimitOn, _
                                                        objList.BwPrint.Limit)

            myClearCounterCheck.Compare(blnEdit, blnList)
        End Sub
        ''' <summary>
        ''' Same sequence as the CTrackSetting overload above, applied to CAuthUserSetting records;
        ''' the two overloads repeat each field, so a new field has to be added to both.
        ''' </summary>
        Public Sub Compare(ByRef objEdit As DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting, ByVal objList As DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting, ByRef blnEdit As Boolean, ByVal blnList As Boolean)
            myTotalLimit.Compare(objEdit.TotalPrint.IsLimitOn, _
                                                        objEdit.TotalPrint.Limit, _
                                                        objList.TotalPrint.IsLimitOn, _
                                                        objList.TotalPrint.Limit)

            myColorLimit.Compare(objEdit.ColorPrint.IsLimitOn, _
                                                        objEdit.ColorPrint.Limit, _
                                                        objList.ColorPrint.IsLimitOn, _
                                                        objList.ColorPrint.Limit)

            myBwLimit.Compare(objEdit.BwPrint.IsLimitOn, _
                                                        objEdit.BwPrint.Limit, _
                                                        objList.BwPrint.IsLimitOn, _
                                                        objList.BwPrint.Limit)

            myClearCounterCheck.Compare(blnEdit, blnList)
        End Sub

        ''' <summary>
        ''' Calls the limit boxes' Move only when ExecuteLimitSetting is True and the counter
        ''' check's Move only when ExecuteCounterSetting is True. A caller can therefore apply
        ''' limits without counters, or the reverse.
        ''' </summary>
        Public Sub Move(ByRef objEdit As DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting, ByVal objList As DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting, ByRef blnEdit As Boolean, ByRef blnList As Boolean)
            If myExecuteLimitSetting = True Then
                myTotalLimit.Move(objEdit.TotalPrint.IsLimitOn, _
                                                            objEdit.TotalPrint.Limit, _
                                                            objList.TotalPrint.IsLimitOn, _
                                                            objList.TotalPrint.Limit)

                myColorLimit.Move(objEdit.ColorPrint.IsLimitOn, _
                                                            objEdit.ColorPrint.Limit, _
                                                            objList.ColorPrint.IsLimitOn, _
                                                            objList.ColorPrint.Limit)

                myBwLimit.Move(objEdit.BwPrint.IsLimitOn, _
                                                            objEdit.BwPrint.Limit, _
                                                            objList.BwPrint.IsLimitOn, _
                                                            objList.BwPrint.Limit)
            End If

            ' Unlike in Compare, blnList is ByRef here, so the caller's list-side counter flag is
            ' passed by reference to the child's Move.
            If myExecuteCounterSetting = True Then
                myClearCounterCheck.Move(blnEdit, blnList)
            End If
        End Sub

        ''' <summary>
        ''' Mirrors the CTrackSetting overload for CAuthUserSetting records, with the same Execute
        ''' gating.
        ''' </summary>
        Public Sub Move(ByRef objEdit As DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting, ByVal objList As DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting, ByRef blnEdit As Boolean, ByRef blnList As Boolean)
            If myExecuteLimitSetting = True Then
                myTotalLimit.Move(objEdit.TotalPrint.IsLimitOn, _
                                                            objEdit.TotalPrint.Limit, _
                                                            objList.TotalPrint.IsLimitOn, _
                                                            objList.TotalPrint.Limit)

                myColorLimit.Move(objEdit.ColorPrint.IsLimitOn, _
                                                            objEdit.ColorPrint.Limit, _
                                                            objList.ColorPrint.IsLimitOn, _
                                                            objList.ColorPrint.Limit)

                myBwLimit.Move(objEdit.BwPrint.IsLimitOn, _
                                                            objEdit.BwPrint.Limit, _
                                                            objList.BwPrint.IsLimitOn, _
                                                            objList.BwPrint.Limit)
            End If

            If myExecuteCounterSetting = True Then
                myClearCounterCheck.Move(blnEdit, blnList)
            End If
        End Sub

    End Class

    ''' <summary>
    ''' Tracks the refer level combo, its enable check, the group enable check and a fixed block of
    ''' group check boxes. Compare and Move are passed on to each of them.
    ''' </summary>
    Public Class CReferSetting
        Private myReferLevelCombo As CComboBox
        ''' <summary>
        ''' An upper bound of 19 gives 20 elements, indices 0 through 19, each filled by the
        ''' constructor.
        ''' </summary>
        Private myReferGroupCheck() As CCheckBox = New CCheckBox(19) {}
        Private myReferLevelEnabledCheck As CCheckBox
        Private myReferGroupEnabledCheck As CCheckBox
        Public Sub New()
            myReferLevelCombo = New CComboBox()
            ' UBound ties the loop to the array size, so resizing the declaration needs no change
            ' here.
            For i As Integer = 0 To UBound(myReferGroupCheck)
                myReferGroupCheck(i) = New CCheckBox()
            Next
            myReferLevelEnabledCheck = New CCheckBox()
            myReferGroupEnabledCheck = New CCheckBox()
        End Sub
        ''' <summary>
        ''' Checks the level combo, the two enable checks, then each group in index order, returning
        ''' False at the first child that differs. It returns True only when all 23 children match.
        ''' </summary>
        Public ReadOnly Property Equals() As Boolean
            Get
                If myReferLevelCombo.Equals = False Then Return False
                If myReferLevelEnabledCheck.Equals = False Then Return False
                If myReferGroupEnabledCheck.Equals = False Then Return False
                For i As Integer = 0 To UBound(myReferGroupCheck)
                    If myReferGroupCheck(i).Equals = False Then Return False
                Next
                Return True
            End Get
        End Property
        Public Property ReferLevelCombo() As CComboBox
            Get
                Return myReferLevelCombo
            End Get
            Set(ByVal Value As CComboBox)
                myReferLevelCombo = Value
            End Set
        End Property
        ''' <summary>
        ''' Indexes the array directly, so an index outside 0 to 19 raises IndexOutOfRangeException.
        ''' </summary>
        Public Property ReferGroupCheck(ByVal intIndex As Integer) As CCheckBox
            Get
                Return myReferGroupCheck(intIndex)
            End Get
            Set(ByVal Value As CCheckBox)
                myReferGroupCheck(intIndex) = Value
            End Set
        End Property
        Public Property ReferLevelEnabledCheck() As CCheckBox
            Get
                Return myReferLevelEnabledCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myReferLevelEnabledCheck = Value
            End Set
        End Property
        Public Property ReferGroupEnabledCheck() As CCheckBox
            Get
                Return myReferGroupEnabledCheck
            End Get
            Set(ByVal Value As CCheckBox)
                myReferGroupEnabledCheck = Value
            End Set
        End Property
        ''' <summary>
        ''' There are no Execute flags here: the two enable checks and the level combo are always
        ''' compared, then the groups.
        ''' </summary>
        Public Sub Compare(ByRef objEdit As DataObjectV511s.Device.UserAuth.Parameter.CUserReferLicence, ByVal objList As DataObjectV511s.Device.UserAuth.Parameter.CUserReferLicence)
            myReferLevelEnabledCheck.Compare(objEdit.ReferLevelSetting.IsEnableReferLevel, objList.ReferLevelSetting.IsEnableReferLevel)
            myReferGroupEnabledCheck.Compare(objEdit.ReferGroupSetting.IsEnableReferGroup, objList.ReferGroupSetting.IsEnableReferGroup)
            myReferLevelCombo.Compare(objEdit.ReferLevelSetting.ReferLevel, objList.ReferLevelSetting.ReferLevel)
            ' Groups are compared only when both lists hold exactly as many entries as the array.
            ' With 20 entries, Count - 1 is 19, equal to UBound, and the loop runs. With 19 or 21
            ' entries on either side the whole group block is skipped, and those check boxes keep
            ' their earlier state.
            If objEdit.ReferGroupSetting.ReferGroupList.Count - 1 = UBound(myReferGroupCheck) And _
                objList.ReferGroupSetting.ReferGroupList.Count - 1 = UBound(myReferGroupCheck) Then
                For i As Integer = 0 To UBound(myReferGroupCheck)
                    myReferGroupCheck(i).Compare(objEdit.ReferGroupSetting.ReferGroupList(i).IsEnable, objList.ReferGroupSetting.ReferGroupList(i).IsEnable)
                Next
            End If
        End Sub
        ''' <summary>
        ''' Runs Move on the enable checks and the level combo every time; whether anything is
        ''' copied depends on each child's own Move.
        ''' </summary>
        Public Sub Move(ByRef objEdit As DataObjectV511s.Device.UserAuth.Parameter.CUserReferLicence, ByVal objList As DataObjectV511s.Device.UserAuth.Parameter.CUserReferLicence)
            myReferLevelEnabledCheck.Move(objEdit.ReferLevelSetting.IsEnableReferLevel, objList.ReferLevelSetting.IsEnableReferLevel)
            myReferGroupEnabledCheck.Move(objEdit.ReferGroupSetting.IsEnableReferGroup, objList.ReferGroupSetting.IsEnableReferGroup)
            myReferLevelCombo.Move(objEdit.ReferLevelSetting.ReferLevel, objList.ReferLevelSetting.ReferLevel)
            ' Same size guard as Compare, so a group list of any other length leaves all group
            ' flags as they are.
            If objEdit.ReferGroupSetting.ReferGroupList.Count - 1 = UBound(myReferGroupCheck) And _
                objList.ReferGroupSetting.ReferGroupList.Count - 1 = UBound(myReferGroupCheck) Then
                For i As Integer = 0 To UBound(myReferGroupCheck)
                    myReferGroupCheck(i).Move(objEdit.ReferGroupSetting.ReferGroupList(i).IsEnable, objList.ReferGroupSetting.ReferGroupList(i).IsEnable)
                Next
            End If
        End Sub
    End Class
End Namespace
