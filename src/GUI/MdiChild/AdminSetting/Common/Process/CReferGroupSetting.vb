Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines

Namespace GUI.MdiChild.AdminSetting.Common.Process

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     参照グループ(参照レベル)処理クラス</summary>
    ''' <remarks>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Public Class CReferGroupSetting

        '################################################################################
        '   機能   参照グループ設定画面情報を返す
        '   引数   objControl                  :対象コントロール
        '   戻値   items = 画面情報
        '################################################################################
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As AdminSetting.MfpReferGroupSetting
            ' DirectCast throws InvalidCastException for any control other than the reference
            ' group panel. A Nothing argument comes back as Nothing, so the caller's first member
            ' access then throws NullReferenceException.
            Return DirectCast(objControl, AdminSetting.MfpReferGroupSetting)
        End Function

        '################################################################################
        '   機能   画面に表示されている値を返す
        '   引数   objControl                  :対象コントロール
        '          enmType                     :パネル種類
        '   戻値   items = 画面情報
        '################################################################################
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, _
                                              ByVal enmType As CConst.TypeAdminSetting) As String

            ' Stays empty when enmType is none of the twenty reference level types. Callers then
            ' get "" instead of an exception.
            Dim strValue As String = ""

            ' objControl must be the reference group panel itself, not one of its selectors. The
            ' twenty selectors are read as fields of that panel.
            Dim objMfpReferGroupSetting As AdminSetting.MfpReferGroupSetting = _
                    GetControlType(objControl)

            ' Each ctlReferLevelNN type maps to the panel field of the same name. Adding or
            ' renumbering a group means changing the matching case here and in GetDisplayValue,
            ' GetControl, GetDefaultData, VisibleTargetPanel and InitControl. Each of these
            ' methods lists all twenty by hand.
            Select Case enmType
                ' Select Case compares enmType with each case in turn and runs only the first
                ' match, with no fall-through. A listed type therefore runs exactly one getter,
                ' and any other type runs none.
                Case CConst.TypeAdminSetting.ctlReferLevel01
                    ' GetValue gives the selected value. GetDisplayValue reads the shown text of
                    ' the same selector with GetText, so the method named for data returns the
                    ' value and the one named for value returns the text.
                    strValue = objMfpReferGroupSetting.ctlReferLevel01.GetValue()
                ' Group 2 follows the pattern of group 1. The case constant and the panel field
                ' carry the same two-digit suffix, and that shared suffix is all that keeps the
                ' twenty branches lined up.
                Case CConst.TypeAdminSetting.ctlReferLevel02
                    strValue = objMfpReferGroupSetting.ctlReferLevel02.GetValue()
                ' Every branch reads from the panel returned by the single cast above, with no
                ' further cast per branch. GetDefaultData differs here: it casts objControl again
                ' inside each case.
                Case CConst.TypeAdminSetting.ctlReferLevel03
                    strValue = objMfpReferGroupSetting.ctlReferLevel03.GetValue()
                ' The result of GetValue is stored as it comes, with no trimming, checking or
                ' conversion. If a selector's GetValue returns an empty string, the caller can't
                ' tell it apart from an unlisted type by the result alone.
                Case CConst.TypeAdminSetting.ctlReferLevel04
                    strValue = objMfpReferGroupSetting.ctlReferLevel04.GetValue()
                Case CConst.TypeAdminSetting.ctlReferLevel05
                    strValue = objMfpReferGroupSetting.ctlReferLevel05.GetValue()
                Case CConst.TypeAdminSetting.ctlReferLevel06
                    strValue = objMfpReferGroupSetting.ctlReferLevel06.GetValue()
                ' The cast runs before any case is compared. A control that is not the reference
                ' group panel therefore throws InvalidCastException even when enmType is outside
                ' the twenty.
                Case CConst.TypeAdminSetting.ctlReferLevel07
                    strValue = objMfpReferGroupSetting.ctlReferLevel07.GetValue()
                Case CConst.TypeAdminSetting.ctlReferLevel08
                    strValue = objMfpReferGroupSetting.ctlReferLevel08.GetValue()
                Case CConst.TypeAdminSetting.ctlReferLevel09
                    strValue = objMfpReferGroupSetting.ctlReferLevel09.GetValue()
                ' Worked case: enmType = ctlReferLevel10 fails the nine comparisons above and
                ' matches here. strValue takes the value of the tenth selector, and cases 11 to 20
                ' are skipped.
                Case CConst.TypeAdminSetting.ctlReferLevel10
                    strValue = objMfpReferGroupSetting.ctlReferLevel10.GetValue()
                Case CConst.TypeAdminSetting.ctlReferLevel11
                    strValue = objMfpReferGroupSetting.ctlReferLevel11.GetValue()
                Case CConst.TypeAdminSetting.ctlReferLevel12
                    strValue = objMfpReferGroupSetting.ctlReferLevel12.GetValue()
                Case CConst.TypeAdminSetting.ctlReferLevel13
                    strValue = objMfpReferGroupSetting.ctlReferLevel13.GetValue()
                Case CConst.TypeAdminSetting.ctlReferLevel14
                    strValue = objMfpReferGroupSetting.ctlReferLevel14.GetValue()
                ' Only the live selector is read. The result shows the selector's state at the
                ' moment of the call, not the settings object that GUIToObject fills from the
                ' screen.
                Case CConst.TypeAdminSetting.ctlReferLevel15
                    strValue = objMfpReferGroupSetting.ctlReferLevel15.GetValue()
                Case CConst.TypeAdminSetting.ctlReferLevel16
                    strValue = objMfpReferGroupSetting.ctlReferLevel16.GetValue()
                Case CConst.TypeAdminSetting.ctlReferLevel17
                    strValue = objMfpReferGroupSetting.ctlReferLevel17.GetValue()
                Case CConst.TypeAdminSetting.ctlReferLevel18
                    strValue = objMfpReferGroupSetting.ctlReferLevel18.GetValue()
                Case CConst.TypeAdminSetting.ctlReferLevel19
                    strValue = objMfpReferGroupSetting.ctlReferLevel19.GetValue()
                ' This is the last listed type. Any enmType that is not one of the twenty drops
                ' out of the Select with strValue still holding "".
                Case CConst.TypeAdminSetting.ctlReferLevel20
                    strValue = objMfpReferGroupSetting.ctlReferLevel20.GetValue()
            End Select

            ' Clearing the local drops only this method's reference. The panel and its selectors
            ' are not changed by it.
            objMfpReferGroupSetting = Nothing
            ' Returns either the selector's value or "" for an unlisted type. A caller that must
            ' tell these apart has to check enmType itself.
            Return strValue

        End Function

        '################################################################################
        '   機能   画面に表示されているテキストを返す
        '   引数   objControl                  :対象コントロール
        '          enmType                     :パネル種類
        '   戻値   items = 画面情報
        '################################################################################
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, _
                                               ByVal enmType As CConst.TypeAdminSetting) As String

            ' Gives the same empty-string result as GetDisplayData for a type outside the twenty.
            Dim strValue As String = ""

            ' As in GetDisplayData, the cast runs before the Select. A wrong control throws
            ' InvalidCastException whatever enmType is, and a Nothing control fails at the first
            ' field access inside a matching case.
            Dim objMfpReferGroupSetting As AdminSetting.MfpReferGroupSetting = _
                    GetControlType(objControl)
            ' Uses the same mapping and order as GetDisplayData; only the getter differs.
            Select Case enmType
                ' Worked case: ctlReferLevel01 matches on the first comparison, and the string
                ' returned is the result of GetText with nothing changed.
                Case CConst.TypeAdminSetting.ctlReferLevel01
                    ' GetText returns the text shown in the selector. A caller that needs the
                    ' stored level uses GetDisplayData.
                    strValue = objMfpReferGroupSetting.ctlReferLevel01.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel02
                    strValue = objMfpReferGroupSetting.ctlReferLevel02.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel03
                    strValue = objMfpReferGroupSetting.ctlReferLevel03.GetText()
                ' Text from GetText is returned without trimming or conversion. Empty text from a
                ' selector gives the same "" as a type outside the twenty.
                Case CConst.TypeAdminSetting.ctlReferLevel04
                    strValue = objMfpReferGroupSetting.ctlReferLevel04.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel05
                    strValue = objMfpReferGroupSetting.ctlReferLevel05.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel06
                    strValue = objMfpReferGroupSetting.ctlReferLevel06.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel07
                    strValue = objMfpReferGroupSetting.ctlReferLevel07.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel08
                    strValue = objMfpReferGroupSetting.ctlReferLevel08.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel09
                    strValue = objMfpReferGroupSetting.ctlReferLevel09.GetText()
                ' Worked case: ctlReferLevel10 passes over nine cases, returns the shown text of
                ' the tenth selector and skips the rest.
                Case CConst.TypeAdminSetting.ctlReferLevel10
                    strValue = objMfpReferGroupSetting.ctlReferLevel10.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel11
                    strValue = objMfpReferGroupSetting.ctlReferLevel11.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel12
                    strValue = objMfpReferGroupSetting.ctlReferLevel12.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel13
                    strValue = objMfpReferGroupSetting.ctlReferLevel13.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel14
                    strValue = objMfpReferGroupSetting.ctlReferLevel14.GetText()
                ' Only the shown text of the live selector is read here. Nothing from the settings
                ' objects used by GetDefaultData or GUIToObject takes part.
                Case CConst.TypeAdminSetting.ctlReferLevel15
                    strValue = objMfpReferGroupSetting.ctlReferLevel15.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel16
                    strValue = objMfpReferGroupSetting.ctlReferLevel16.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel17
                    strValue = objMfpReferGroupSetting.ctlReferLevel17.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel18
                    strValue = objMfpReferGroupSetting.ctlReferLevel18.GetText()
                Case CConst.TypeAdminSetting.ctlReferLevel19
                    strValue = objMfpReferGroupSetting.ctlReferLevel19.GetText()
                ' This is the last listed type. Past it, strValue keeps the "" it was given at the
                ' start.
                Case CConst.TypeAdminSetting.ctlReferLevel20
                    strValue = objMfpReferGroupSetting.ctlReferLevel20.GetText()
            End Select

            ' Clearing the local affects only this method's variable, not the panel or its
            ' selectors.
            objMfpReferGroupSetting = Nothing
            ' GetDisplayValue and GetDisplayData take the same arguments and map types the same
            ' way. For one selector they can still return different strings, text here and value
            ' there.
            Return strValue

        End Function

        '################################################################################
        '   機能   設定画面のコントロールを返す
        '   引数   objControl                  :対象コントロール
        '          enmType                     :パネル種類
        '   戻値   items = 画面情報
        '################################################################################
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, _
                                           ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control

            ' The cast runs before enmType is looked at. Even a type outside the twenty throws if
            ' objControl is not the reference group panel.
            Dim objMfpReferGroupSetting As AdminSetting.MfpReferGroupSetting = _
                        GetControlType(objControl)

            ' Returns the selector control itself, so any change the caller makes to it shows on
            ' the screen.
            Select Case enmType
                ' Each branch returns straight out of the method. The local is not cleared on
                ' these paths, which makes no difference to what the caller receives.
                Case CConst.TypeAdminSetting.ctlReferLevel01
                    Return objMfpReferGroupSetting.ctlReferLevel01
                Case CConst.TypeAdminSetting.ctlReferLevel02
                    Return objMfpReferGroupSetting.ctlReferLevel02
                ' The return type is the base Control. A caller that wants GetValue, GetText or
                ' InitControl on the result must cast it back to the selector's own type.
                Case CConst.TypeAdminSetting.ctlReferLevel03
                    Return objMfpReferGroupSetting.ctlReferLevel03
                Case CConst.TypeAdminSetting.ctlReferLevel04
                    Return objMfpReferGroupSetting.ctlReferLevel04
                Case CConst.TypeAdminSetting.ctlReferLevel05
                    Return objMfpReferGroupSetting.ctlReferLevel05
                ' As long as the panel's field is not reassigned, every call with the same type
                ' returns the same control instance. Two calls with ctlReferLevel06 give
                ' references to one object.
                Case CConst.TypeAdminSetting.ctlReferLevel06
                    Return objMfpReferGroupSetting.ctlReferLevel06
                Case CConst.TypeAdminSetting.ctlReferLevel07
                    Return objMfpReferGroupSetting.ctlReferLevel07
                Case CConst.TypeAdminSetting.ctlReferLevel08
                    Return objMfpReferGroupSetting.ctlReferLevel08
                Case CConst.TypeAdminSetting.ctlReferLevel09
                    Return objMfpReferGroupSetting.ctlReferLevel09
                ' Worked case: ctlReferLevel10 matches after nine comparisons and returns the
                ' tenth selector field of the panel.
                Case CConst.TypeAdminSetting.ctlReferLevel10
                    Return objMfpReferGroupSetting.ctlReferLevel10
                Case CConst.TypeAdminSetting.ctlReferLevel11
                    Return objMfpReferGroupSetting.ctlReferLevel11
                Case CConst.TypeAdminSetting.ctlReferLevel12
                    Return objMfpReferGroupSetting.ctlReferLevel12
                Case CConst.TypeAdminSetting.ctlReferLevel13
                    Return objMfpReferGroupSetting.ctlReferLevel13
                Case CConst.TypeAdminSetting.ctlReferLevel14
                    Return objMfpReferGroupSetting.ctlReferLevel14
                ' The live control is handed out, so a caller that sets Visible or Enabled on it
                ' changes the screen directly, as VisibleTargetPanel does.
                Case CConst.TypeAdminSetting.ctlReferLevel15
                    Return objMfpReferGroupSetting.ctlReferLevel15
                Case CConst.TypeAdminSetting.ctlReferLevel16
                    Return objMfpReferGroupSetting.ctlReferLevel16
                Case CConst.TypeAdminSetting.ctlReferLevel17
                    Return objMfpReferGroupSetting.ctlReferLevel17
                Case CConst.TypeAdminSetting.ctlReferLevel18
                    Return objMfpReferGroupSetting.ctlReferLevel18
                Case CConst.TypeAdminSetting.ctlReferLevel19
                    Return objMfpReferGroupSetting.ctlReferLevel19
                ' This is the last listed type. Any other value reaches Case Else.
                Case CConst.TypeAdminSetting.ctlReferLevel20
                    Return objMfpReferGroupSetting.ctlReferLevel20
                ' Any other type gives Nothing, and callers must check for it. The string getters
                ' give "" instead.
                Case Else
                    ' This is the only path that clears the local before returning. The panel
                    ' itself is not affected.
                    objMfpReferGroupSetting = Nothing
                    ' Nothing here means "no selector for this type". Passing it on to code that
                    ' expects a control leads to NullReferenceException there.
                    Return Nothing
            End Select

        End Function

        '################################################################################
        '   機能   デフォルト値を返す
        '   引数   objOriginalReferLicenceSetting :参照レベル設定
        '          enmType                     :パネル種類
        '          objControl                  :対象コントロール
        '   戻値   デフォルト値
        '################################################################################
        Public Shared Function GetDefaultData(ByVal objOriginalReferLicenceSetting As Permanent.CReferLicenceSetting, _
                                               ByVal enmType As CConst.TypeAdminSetting, _
                                               ByVal objControl As System.Windows.Forms.Control) As String
            ' Left empty for a type outside the twenty. In that case neither
            ' objOriginalReferLicenceSetting nor objControl is touched.
            Dim strDefaultValue As String = ""
            ' Group N reads the licence group stored under key N and builds the default through
            ' selector N. The two sides of this mapping must change together.
            Select Case enmType
                ' Worked case: enmType = ctlReferLevel01 looks up key "1" and takes that group's
                ' ReferGroupName and ReferPossibleLevel. It returns whatever the first selector's
                ' CreateValueList builds from them.
                Case CConst.TypeAdminSetting.ctlReferLevel01
                    ' The key is the group number as an unpadded string. ctlReferLevel01 reads "1"
                    ' and ctlReferLevel10 reads "10", never "01".
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("1")
                    ' The default is whatever CreateValueList returns for the stored group name
                    ' and possible level. If the lookup gives Nothing, reading ReferGroupName
                    ' throws NullReferenceException. objControl is cast again in every branch, so
                    ' it too must be the reference group panel.
                    strDefaultValue = GetControlType(objControl).ctlReferLevel01.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    ' Setting the local to Nothing drops only this method's reference. The group
                    ' stays in ReferLicenceGroupList, and this method makes no change to
                    ' objOriginalReferLicenceSetting.
                    objReferLicence = Nothing
                ' Each Case block is its own scope in Visual Basic. That is why objReferLicence
                ' can be declared again in every branch without a name clash.
                Case CConst.TypeAdminSetting.ctlReferLevel02
                    ' objOriginalReferLicenceSetting is used only inside the cases. A Nothing
                    ' settings object throws NullReferenceException for the twenty types but not
                    ' for any other.
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("2")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel02.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                ' The default comes from the stored settings passed in, not from the screen.
                ' GetDisplayData, by contrast, reads the selector's current value.
                Case CConst.TypeAdminSetting.ctlReferLevel03
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("3")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel03.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                ' Worked case: ctlReferLevel04 looks up key "4" and passes that group's name and
                ' possible level to the fourth selector's CreateValueList. Its result is the
                ' default.
                Case CConst.TypeAdminSetting.ctlReferLevel04
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("4")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel04.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                ' Both arguments are read from the one looked-up group object, so the group name
                ' and possible level passed together always come from the same key.
                Case CConst.TypeAdminSetting.ctlReferLevel05
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("5")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel05.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                Case CConst.TypeAdminSetting.ctlReferLevel06
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("6")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel06.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                ' The group number is written as a string literal in each branch rather than
                ' worked out from enmType. Changing the numbering means editing these literals one
                ' by one.
                Case CConst.TypeAdminSetting.ctlReferLevel07
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("7")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel07.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                Case CConst.TypeAdminSetting.ctlReferLevel08
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("8")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel08.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                ' Key "9" is the last single-digit key. The two-digit keys start with the next
                ' branch.
                Case CConst.TypeAdminSetting.ctlReferLevel09
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("9")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel09.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                ' From group 10 on, the key has two digits: "10" through "20".
                Case CConst.TypeAdminSetting.ctlReferLevel10
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("10")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel10.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                ' GetItemByIndex is called with a String, so a key such as "11" must match the
                ' list's key exactly as written.
                Case CConst.TypeAdminSetting.ctlReferLevel11
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("11")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel11.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                Case CConst.TypeAdminSetting.ctlReferLevel12
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("12")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel12.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                ' This branch makes the same two reads, lookup then CreateValueList, as every
                ' other branch. If the lookup fails, no default is built.
                Case CConst.TypeAdminSetting.ctlReferLevel13
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("13")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel13.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                Case CConst.TypeAdminSetting.ctlReferLevel14
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("14")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel14.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                ' Only one branch runs per call, so GetControlType is called at most once per call
                ' here, although it appears in every case.
                Case CConst.TypeAdminSetting.ctlReferLevel15
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("15")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel15.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                Case CConst.TypeAdminSetting.ctlReferLevel16
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("16")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel16.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                Case CConst.TypeAdminSetting.ctlReferLevel17
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("17")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel17.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                Case CConst.TypeAdminSetting.ctlReferLevel18
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("18")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel18.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                Case CConst.TypeAdminSetting.ctlReferLevel19
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("19")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel19.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
                ' Last group, key "20". Any enmType beyond the twenty skips every lookup and
                ' returns "".
                Case CConst.TypeAdminSetting.ctlReferLevel20
                    Dim objReferLicence As Permanent.Parameter.CReferLicenceGroup = _
                        objOriginalReferLicenceSetting.ReferLicenceGroupList.GetItemByIndex("20")
                    strDefaultValue = GetControlType(objControl).ctlReferLevel20.CreateValueList(objReferLicence.ReferGroupName, objReferLicence.ReferPossibleLevel)
                    objReferLicence = Nothing
            End Select
            ' Holds "" only when enmType is none of the twenty types.
            Return strDefaultValue
        End Function

        '''-------------------------------------------------------------------------------
        ''' <summary>
        '''     参照レベルパネル表示処理</summary>
        ''' <param name="objControl">表示するコントロール</param>
        '''-------------------------------------------------------------------------------
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)

            ' Same cast rule as the other methods. A type outside the twenty changes nothing.
            Dim objMfpReferGroupSetting As AdminSetting.MfpReferGroupSetting = GetControlType(objControl)

            ' Visible is only ever set to True here. Selectors not named keep the visibility they
            ' had, so a caller that wants one selector alone must hide the others itself.
            Select Case enmType
                ' Worked case: ctlReferLevel01 sets Visible on the first selector only. Selectors
                ' 02 to 20 keep whatever Visible they already had.
                Case CConst.TypeAdminSetting.ctlReferLevel01
                    ' Only the selector's own Visible flag changes. In Windows Forms a child shows
                    ' only while its parents are visible too.
                    objMfpReferGroupSetting.ctlReferLevel01.Visible = True
                ' Setting Visible to True on a selector that is already visible leaves it as it
                ' is. Calling this again with the same type has no further effect.
                Case CConst.TypeAdminSetting.ctlReferLevel02
                    objMfpReferGroupSetting.ctlReferLevel02.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel03
                    objMfpReferGroupSetting.ctlReferLevel03.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel04
                    objMfpReferGroupSetting.ctlReferLevel04.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel05
                    objMfpReferGroupSetting.ctlReferLevel05.Visible = True
                ' Only Visible is touched here. The selector's value, text, items and Enabled
                ' state are left to other methods.
                Case CConst.TypeAdminSetting.ctlReferLevel06
                    objMfpReferGroupSetting.ctlReferLevel06.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel07
                    objMfpReferGroupSetting.ctlReferLevel07.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel08
                    objMfpReferGroupSetting.ctlReferLevel08.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel09
                    objMfpReferGroupSetting.ctlReferLevel09.Visible = True
                ' Worked case: ctlReferLevel10 makes the tenth selector visible and leaves the
                ' other nineteen as they were.
                Case CConst.TypeAdminSetting.ctlReferLevel10
                    objMfpReferGroupSetting.ctlReferLevel10.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel11
                    objMfpReferGroupSetting.ctlReferLevel11.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel12
                    objMfpReferGroupSetting.ctlReferLevel12.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel13
                    objMfpReferGroupSetting.ctlReferLevel13.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel14
                    objMfpReferGroupSetting.ctlReferLevel14.Visible = True
                ' A Nothing panel passes the cast but throws NullReferenceException at the field
                ' access in whichever case matches. For an unlisted type no field is accessed.
                Case CConst.TypeAdminSetting.ctlReferLevel15
                    objMfpReferGroupSetting.ctlReferLevel15.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel16
                    objMfpReferGroupSetting.ctlReferLevel16.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel17
                    objMfpReferGroupSetting.ctlReferLevel17.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel18
                    objMfpReferGroupSetting.ctlReferLevel18.Visible = True
                Case CConst.TypeAdminSetting.ctlReferLevel19
                    objMfpReferGroupSetting.ctlReferLevel19.Visible = True
                ' This is the last listed type. Past it, the method returns without changing any
                ' visibility.
                Case CConst.TypeAdminSetting.ctlReferLevel20
                    objMfpReferGroupSetting.ctlReferLevel20.Visible = True
            End Select

            ' Clearing the local does not hide or release anything. The selectors keep the Visible
            ' state set above.
            objMfpReferGroupSetting = Nothing

        End Sub

        ''' <summary>
        ''' リスト用データ作成（一覧→オブジェクト）
        ''' </summary>
        ''' <param name="objControl">一覧コントロール</param>
        ''' <param name="objReferLicenceSetting">参照レベル設定クラス</param>
        ''' <remarks>リスト用データ作成（一覧→オブジェクト）</remarks>
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objReferLicenceSetting As Permanent.CReferLicenceSetting)
            ' objReferLicenceSetting is passed ByRef straight to the panel's own GUIToObject,
            ' which writes the screen into the caller's settings object. Nothing is checked or
            ' converted on the way.
            GetControlType(objControl).GUIToObject(objReferLicenceSetting)
        End Sub


        ''' <summary>
        ''' Fills all twenty level selectors from one reference level list, in group order 1 to 20.
        ''' Each becomes an editable combo box sharing the panel's ToolTip1 and receives the
        ''' caller's objParameterInfo and the item from GetDefineItem.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)

            ' The list is built once and each selector gets its own Clone. ArrayList.Clone is a
            ' shallow copy, so adding or removing entries in one selector's list leaves the others
            ' alone, but the entry objects themselves are shared by all twenty.
            Dim objReferLevelItemList As ArrayList
            ' The cast comes first, so a wrong control throws before the level list is built or
            ' any selector is set up. GetDefineItem reads the same definition entry whatever type
            ' it is passed, so all twenty selectors receive one shared definition item.
            Dim objMfpReferGroupSetting As AdminSetting.MfpReferGroupSetting = GetControlType(objControl)

            '参照レベルリスト作成
            objReferLevelItemList = Utility.CAdmin.GetReferLevelItemList

            '********************************************************************************
            ' 参照グループ1
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel01.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel01), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)

            '********************************************************************************
            ' 参照グループ2
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel02.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel02), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)

            '********************************************************************************
            ' 参照グループ3
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel03.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel03), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)

            '********************************************************************************
            ' 参照グループ4
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel04.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel04), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)

            '********************************************************************************
            ' 参照グループ5
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel05.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel05), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)

            '********************************************************************************
            ' 参照グループ6
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel06.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel06), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)

            '********************************************************************************
            ' 参照グループ7
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel07.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel07), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)

            '********************************************************************************
            ' 参照グループ8
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel08.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel08), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)

            '********************************************************************************
            ' 参照グループ9
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel09.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel09), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)

            '********************************************************************************
            ' 参照グループ10
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel10.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel10), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)


            '********************************************************************************
            ' 参照グループ11
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel11.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel11), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)

            '********************************************************************************
            ' 参照グループ12
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel12.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel12), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)


            '********************************************************************************
            ' 参照グループ13
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel13.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel13), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)

            '********************************************************************************
            ' 参照グループ14
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel14.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel14), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)


            '********************************************************************************
            ' 参照グループ15
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel15.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel15), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)


            '********************************************************************************
            ' 参照グループ16
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel16.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel16), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)


            '********************************************************************************
            ' 参照グループ17
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel17.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel17), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)


            '********************************************************************************
            ' 参照グループ18
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel18.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel18), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)


            '********************************************************************************
            ' 参照グループ19
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel19.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel19), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)


            '********************************************************************************
            ' 参照グループ20
            '********************************************************************************
            ' アイテム設定
            objMfpReferGroupSetting.ctlReferLevel20.InitControl( _
                                GetDefineItem(CConst.TypeAdminSetting.ctlReferLevel20), _
                                CType(objReferLevelItemList.Clone, ArrayList), _
                                GUI.UserComponent.PsaInputText.ControlType.ComboBox, _
                                objMfpReferGroupSetting.ToolTip1, _
                                objParameterInfo, _
                                CConst.IsReadOnly.No, _
                                CConst.DoDispValueOnSpread.Yes)

            ' This is reached only after all twenty InitControl calls return. If any of them
            ' throws, the selectors before it are set up and the later ones are not, because
            ' nothing here catches or rolls back.
            objMfpReferGroupSetting = Nothing

        End Sub


        '''-------------------------------------------------------------------------------
        ''' <summary>
        '''     定義体を取得</summary>
        ''' <get>定義体</get>
        '''-------------------------------------------------------------------------------
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' Reads the reference licence group from the device permanent setting definitions held
            ' by the validator.
            Dim objReferLicenseGroup As Define.Objects.DevicePermanentSetting.Parameter.ReferLicence.CReferLicenceGroup = _
                Define.Validater.DefDevicePermanentSetting_ReferLicence.ReferLicenceGroupList.ReferLicenceGroup

            ' Returns the ReferGroupName definition item, not the group. InitControl passes it as
            ' the item definition of each selector.
            Return objReferLicenseGroup.ReferGroupName

        End Function


    End Class
End Namespace
