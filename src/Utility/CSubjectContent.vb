' Serves the subject, body text and page-name registration screens. It validates single settings
' through Validater and turns a failure into an error resource string. On import it marks
' page-name entries that fail validation as edit errors. It decides whether subject or body
' settings changed by first comparing the selected number with the original setting, then asking
' the list. It answers error and edited questions by delegating to the setting collections. It
' also builds the three-column list definitions that ResetListColumns applies to a ListView.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter
Namespace Utility
    ''' <summary>
    '''     件名本文設定（件名・本文単位の個別設定）に関するユーティリティクラス
    ''' </summary>
    Public Class CSubjectContent
#Region "定数定義"

        ''' <summary>件名・本文リストの編集モード列のサブアイテムインデックス</summary>
        Public Const SUBITEM_EDIT_MODE As Integer = 0

        ''' <summary>件名・本文リストのNo~列のサブアイテムインデックス</summary>
        Public Const SUBITEM_NUMBER As Integer = 1

        ''' <summary>件名・本文リストの件名~列のサブアイテムインデックス</summary>
        Public Const SUBITEM_NAME As Integer = 2

        ''' <summary>件名・本文リストの列(ListColumn の ItemNo)</summary>
        Public Enum ITEMINFO
            ''' <summary>
            ''' Each enum value equals the matching subitem constant, so the enum and the constants
            ''' can index the same list column; changing a constant moves the enum value with it.
            ''' </summary>
            EDITFLAG = SUBITEM_EDIT_MODE
            TITLE = SUBITEM_NUMBER
            SUBJECT = SUBITEM_NAME
        End Enum

#End Region

        ''' <summary>
        ''' 件名・本文単位の設定に対して、定義されたバリデータでチェック
        ''' </summary>
        ''' <param name="objScan">件名・本文の設定</param>
        ''' <param name="strErrorResource">エラー時のリソース文字列</param>
        ''' <returns>検証処理結果 True=OK False=NG</returns>
        Public Shared Function Validator( _
            ByVal objScan As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan, _
            ByRef strErrorResource As String) As Boolean
            ' The output is cleared first, so a caller that gets True never sees an error string
            ' left from an earlier call.
            strErrorResource = ""
            ' The reason for a failure is read back from Validater's ErrorStatus and
            ' ErrorFormatPatternValue right after the failed call, before any other validation can
            ' replace them, and turned into a resource string by CValidateError.
            If Not Validater.Execute(objScan) Then
                strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
                Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' ページ名単位の設定に対して、定義されたバリデータでチェック
        ''' </summary>
        ''' <param name="objPageName">ページ名の設定</param>
        ''' <param name="strErrorResource">エラー時のリソース文字列</param>
        ''' <returns>検証処理結果 True=OK False=NG</returns>
        Public Shared Function Validator( _
            ByVal objPageName As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CProgramPageName, _
            ByRef strErrorResource As String) As Boolean
            strErrorResource = ""
            ' This overload is picked when the argument is a CProgramPageName and calls Executes
            ' rather than Execute; the error is turned into a string the same way as for scans.
            If Not Validater.Executes(objPageName) Then
                strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
                Return False
            End If
            Return True
        End Function

        ''' <summary>
        '''     入力値検証を行い、検証エラーの場合は編集エラーとする
        ''' </summary>
        ''' <remarks>
        ''' 単位登録情報のインポート時に入力値検証を行い、検証エラーの場合は
        ''' 編集エラーとする
        ''' </remarks>
        Public Shared Sub ImportDataValidator(ByVal objPageNameList As CProgramPageNameList)
            Dim strErrorResource As String = ""

            ' The bounds are read once when the loop starts, and an empty list runs no iterations.
            ' Each item is checked in place, so nothing is removed or reordered.
            For i As Integer = 0 To objPageNameList.Count - 1 Step 1
                ' Only entries with IsEntry set are validated. An entry that fails has its
                ' EditFlag set to Error; an entry that passes keeps its current flag, and the
                ' error string from the check is discarded.
                If objPageNameList.Item(i).IsEntry Then
                    If (Not Validator(objPageNameList.Item(i), strErrorResource)) Then
                        objPageNameList.Item(i).EditFlag = CEnumDefine.EEditFlag.Error
                    End If
                End If
            Next
        End Sub

        ''' <summary>
        ''' 指定された設定情報オブジェクトのスキャン件名設定についてが編集されているかどうかを返す
        ''' </summary>
        ''' <param name="objDevicePermanentSetting">編集対象のスキャン件名設定を含む設定情報オブジェクト</param>
        ''' <param name="objOriginalDevicePermanentSetting">参照される元の設定情報オブジェクト</param>
        ''' <returns>編集されている場合は True 、されていない場合は False</returns>
        Public Shared Function IsSubjectEdited( _
            ByVal objDevicePermanentSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDevicePermanentSetting, _
            ByVal objOriginalDevicePermanentSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDevicePermanentSetting) As Boolean

            Dim subjectNo As Integer
            ' A non-numeric SubjectNo, including Nothing or an empty string, counts as 0, so ""
            ' and "0" compare equal. CInt rounds to even, so "2.5" and "2" both become 2, and a
            ' numeric string outside the Integer range makes CInt throw OverflowException.
            If IsNumeric(objDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo) Then
                subjectNo = CInt(objDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo)
            Else
                subjectNo = 0
            End If
            Dim origSubjectNo As Integer
            If IsNumeric(objOriginalDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo) Then
                origSubjectNo = _
                    CInt(objOriginalDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo)
            Else
                origSubjectNo = 0
            End If
            ' A different selected subject number counts as an edit straight away, for example "3"
            ' against "abc" gives 3 and 0, so the list is not asked.
            If subjectNo <> origSubjectNo Then
                Return True
            End If
            ' When the numbers match, the result depends only on the edited setting's own subject
            ' list; the original setting's list is not read.
            Return objDevicePermanentSetting.Scan.SubjectSettingList.IsEdited()
        End Function

        ''' <summary>
        '''     件名設定にエラーが含まれるかどうかを返す
        ''' </summary>
        ''' <param name="objSubjectSettingCollection">検査する件名設定情報</param>
        ''' <returns>エラーが含まれる場合は True 、含まれない場合は False </returns>
        Public Shared Function IsSubjectError( _
            ByVal objSubjectSettingCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection) As Boolean

            ' The error state is decided entirely by the collection's IsError; nothing here looks
            ' at single entries.
            Return objSubjectSettingCollection.IsError()
        End Function

        ''' <summary>
        ''' 指定された設定情報オブジェクトの本文設定についてが編集されているかどうかを返す
        ''' </summary>
        ''' <param name="objDevicePermanentSetting">編集対象の本文設定を含む設定情報オブジェクト</param>
        ''' <param name="objOriginalDevicePermanentSetting">参照される元の設定情報オブジェクト</param>
        ''' <returns>編集されている場合は True 、されていない場合は False</returns>
        Public Shared Function IsContentEdited( _
            ByVal objDevicePermanentSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDevicePermanentSetting, _
            ByVal objOriginalDevicePermanentSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDevicePermanentSetting) As Boolean

            Dim contentNo As Integer
            ' The selected body number is normalised like SubjectNo in IsSubjectEdited:
            ' non-numeric becomes 0 and numeric text is rounded by CInt.
            If IsNumeric(objDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo) Then
                contentNo = CInt(objDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo)
            Else
                contentNo = 0
            End If
            Dim origContentNo As Integer
            If IsNumeric(objOriginalDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo) Then
                origContentNo = _
                    CInt(objOriginalDevicePermanentSetting.Scan.ScanDefault.SendDetailMode.Email.ContentNo)
            Else
                origContentNo = 0
            End If
            If contentNo <> origContentNo Then
                Return True
            End If
            ' As with subjects, only the edited setting's body list is asked, and only when the
            ' selected numbers are equal.
            Return objDevicePermanentSetting.Scan.ContentSettingList.IsEdited()
        End Function

        ''' <summary>
        '''     本文設定にエラーが含まれるかどうかを返す
        ''' </summary>
        ''' <param name="objContentSettingCollection">検査する本文設定情報</param>
        ''' <returns>エラーが含まれる場合は True 、含まれない場合は False </returns>
        Public Shared Function IsContentError( _
            ByVal objContentSettingCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection) As Boolean

            Return objContentSettingCollection.IsError()
        End Function

        ''' <summary>
        '''     本文登録リスト用カラム定義のインスタンス生成と初期化処理
        ''' </summary>
        ''' <returns>生成・初期化されたインスタンス</returns>
        Public Shared Function CreateListContentColumns() As CListView.CListColumnCollection
            Dim objListColumns As CListView.CListColumnCollection = New CListView.CListColumnCollection

            With objListColumns
                .Add(New CListView.CListColumn( _
                    0, _
                    CResource.GetResource("ListColumn_Status", "", ""), _
                    65, _
                    HorizontalAlignment.Left, _
                    True _
                ))
                .Add(New CListView.CListColumn( _
                     1, _
                     CResource.GetResource("ListColumn_No", "", ""), _
                     40, _
                     HorizontalAlignment.Center, _
                     True _
                ))
                ' The third column differs from the first two: it uses width -2 rather than a
                ' fixed number, and its header comes from the body-text resource key.
                .Add(New CListView.CListColumn( _
                    2, _
                    CResource.GetResource("ListColumn_MailText", "", ""), _
                    -2, _
                    HorizontalAlignment.Left, _
                    True _
                ))
            End With
            Return objListColumns
        End Function

        ''' <summary>
        '''     件名登録リスト用カラム定義のインスタンス生成と初期化処理
        ''' </summary>
        ''' <returns>生成・初期化されたインスタンス</returns>
        Public Shared Function CreateListSubjectColumns() As CListView.CListColumnCollection
            Dim objListColumns As CListView.CListColumnCollection = New CListView.CListColumnCollection

            With objListColumns
                .Add(New CListView.CListColumn( _
                    0, _
                    CResource.GetResource("ListColumn_Status", "", ""), _
                    65, _
                    HorizontalAlignment.Left, _
                    True _
                ))
                .Add(New CListView.CListColumn( _
                     1, _
                     CResource.GetResource("ListColumn_No", "", ""), _
                     40, _
                     HorizontalAlignment.Center, _
                     True _
                ))
                ' This definition differs from the body-text list only in the header key of the
                ' third column; the status and number columns are the same.
                .Add(New CListView.CListColumn( _
                    2, _
                    CResource.GetResource("ListColumn_MailTitle", "", ""), _
                    -2, _
                    HorizontalAlignment.Left, _
                    True _
                ))
            End With
            Return objListColumns
        End Function

        ''' <summary>
        '''     件名登録リストのカラム定義情報を更新する
        ''' </summary>
        ''' <param name="objListColumnCollection">カラム定義情報</param>
        ''' <param name="lstView">更新される ListView インスタンス</param>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, _
                                           ByVal lstView As ListView)
            With lstView
                ' Clearing removes both the items and the columns of the view, so callers must
                ' fill the items again after resetting the columns.
                .Clear()
                Dim objListColumn As CListView.CListColumn
                For Each objListColumn In objListColumnCollection
                    ' Columns are added in the collection's enumeration order, so the on-screen
                    ' order follows the order the Create methods added them.
                    objListColumn.AddColumn(.Columns)
                Next
            End With
        End Sub

        ''' <summary>
        '''     ページ名登録リスト用カラム定義のインスタンス生成と初期化処理
        ''' </summary>
        ''' <returns>生成・初期化されたインスタンス</returns>
        Public Shared Function CreateListPageNameColumns() As CListView.CListColumnCollection
            Dim objListColumns As CListView.CListColumnCollection = New CListView.CListColumnCollection
            With objListColumns
                .Add(New CListView.CListColumn( _
                     0, _
                     CResource.GetResource("ListColumn_Status", "", ""), _
                     65, _
                     HorizontalAlignment.Left, _
                     True _
                ))
                ' The number column here is 70 wide, while the subject and body lists use 40 for
                ' the same column.
                .Add(New CListView.CListColumn( _
                     1, _
                     CResource.GetResource("ListColumn_No", "", ""), _
                     70, _
                     HorizontalAlignment.Center, _
                     True _
                ))
                .Add(New CListView.CListColumn( _
                     2, _
                     CResource.GetResource("ListColumn_PageName", "", ""), _
                     -2, _
                     HorizontalAlignment.Left, _
                     True _
                ))
            End With
            Return objListColumns
        End Function

        ''' <summary>
        '''     ページ名登録にエラーが含まれるかどうかを返す
        ''' </summary>
        ''' <param name="objPageNameSettingCollection">検査するページ名登録</param>
        ''' <returns>エラーが含まれる場合は True 、含まれない場合は False </returns>
        Public Shared Function IsPageNameError(ByVal objPageNameSettingCollection _
                                      As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CProgramPageNameList) As Boolean

            ' Error detection for page names, like subjects and bodies, is left entirely to the
            ' list's IsError.
            Return objPageNameSettingCollection.IsError()
        End Function

        ''' <summary>
        '''     ページ名設定が編集されたかどうかを返す
        ''' </summary>
        ''' <param name="objPageNameSetting">ページ名設定情報</param>
        ''' <returns>編集されたかの結果</returns>
        Public Shared Function IsPageNameEdited(ByVal objPageNameSetting As CProgramPageNameList) As Boolean
            ' Unlike the subject and body checks, there is no selected number to compare, so the
            ' result is only the list's own IsEdited.
            Return objPageNameSetting.IsEdited()
        End Function


    End Class
End Namespace
