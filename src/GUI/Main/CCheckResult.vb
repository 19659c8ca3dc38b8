' Holds the outcome of a settings check as two independent groups of Boolean flags: CError marks
' which categories were found in error and CEdited marks which were modified. Each group covers
' the same thirteen categories. CCheckResult builds both groups in its field initializers, so
' Errors and Edited are set on every new instance, although as public fields they can later be
' reassigned. Flags start False and change only through plain properties with no side effects.
' Each group is summarised by one read-only property, IsExistsErrorData or IsExistsEditedData,
' which is True as soon as any flag in that group is True.
Namespace GUI.Main

    ''' <summary>
    ''' チェック結果格納クラス
    ''' </summary>
    ''' <remarks>
    ''' <br>Note	: チェック結果の異常・修正の格納クラス</br>
    ''' <br>Date	: 2010.01.21</br>
    '''</remarks>
    Public Class CCheckResult

        ''' <summary>エラーデータ</summary>
        Public Errors As CError = New CError

        ''' <summary>修正データ</summary>
        Public Edited As CEdited = New CEdited

        ''' <summary>
        ''' エラー情報
        ''' </summary>
        ''' <remarks>
        ''' <br>Note	: エラー情報クラス</br>
        ''' <br>Date	: 2010.01.21</br>
        '''</remarks>
        Public Class CError

            ''' <summary>
            ''' Backing flags all default to False, so a new CError reports no errors until a caller
            ''' sets one; the thirteen fields here correspond one for one with those in CEdited.
            ''' </summary>
            Private myAdmin As Boolean = False
            Private myAuth As Boolean = False
            Private myAuthServer As Boolean = False
            Private myTrack As Boolean = False
            Private myUser As Boolean = False
            Private myAbbr As Boolean = False
            Private myGroup As Boolean = False
            Private myProgram As Boolean = False
            Private mySubject As Boolean = False
            Private myContent As Boolean = False
            Private myPrefixSuffix As Boolean = False
            Private myProgramPageName As Boolean = False
            ''' <summary>
            ''' A new category added here also needs a property and a check in IsExistsErrorData, or
            ''' setting it would never make the summary True.
            ''' </summary>
            Private myOperationLevel As Boolean = False

            ''' <summary>認証情報エラーフラグ</summary>
            Public Property Auth() As Boolean
                Set(ByVal value As Boolean)
                    ' The setter stores the value as given; setting a flag back to False clears it
                    ' with no record that it was True, so the summary reflects only current
                    ' values.
                    myAuth = value
                End Set
                Get
                    Return myAuth
                End Get
            End Property

            ''' <summary>認証サーバー情報エラーフラグ</summary>
            Public Property AuthServer() As Boolean
                Set(ByVal value As Boolean)
                    myAuthServer = value
                End Set
                Get
                    Return myAuthServer
                End Get
            End Property

            ''' <summary>トラック情報エラーフラグ</summary>
            Public Property Track() As Boolean
                Set(ByVal value As Boolean)
                    myTrack = value
                End Set
                Get
                    Return myTrack
                End Get
            End Property

            ''' <summary>ユーザー情報エラーフラグ</summary>
            Public Property User() As Boolean
                Set(ByVal value As Boolean)
                    myUser = value
                End Set
                Get
                    Return myUser
                End Get
            End Property

            ''' <summary>短縮情報エラーフラグ</summary>
            Public Property Abbr() As Boolean
                Set(ByVal value As Boolean)
                    myAbbr = value
                End Set
                Get
                    Return myAbbr
                End Get
            End Property

            ''' <summary>宛先グループ情報エラーフラグ</summary>
            Public Property Group() As Boolean
                Set(ByVal value As Boolean)
                    myGroup = value
                End Set
                Get
                    Return myGroup
                End Get
            End Property

            ''' <summary>環境設定プログラムエラーフラグ</summary>
            Public Property Program() As Boolean
                Set(ByVal value As Boolean)
                    ' Program and ProgramPageName are separate fields; setting one leaves the
                    ' other unchanged, and either alone is enough for IsExistsErrorData.
                    myProgram = value
                End Set
                Get
                    Return myProgram
                End Get
            End Property

            ''' <summary>標題情報エラーフラグ</summary>
            Public Property Subject() As Boolean
                Set(ByVal value As Boolean)
                    mySubject = value
                End Set
                Get
                    Return mySubject
                End Get
            End Property

            ''' <summary>本文情報エラーフラグ</summary>
            Public Property Content() As Boolean
                Set(ByVal value As Boolean)
                    myContent = value
                End Set
                Get
                    Return myContent
                End Get
            End Property

            ''' <summary>接頭辞/接尾辞情報情報エラーフラグ</summary>
            Public Property PrefixSuffix() As Boolean
                Set(ByVal value As Boolean)
                    myPrefixSuffix = value
                End Set
                Get
                    Return myPrefixSuffix
                End Get
            End Property

            ''' <summary>管理者情報情報エラーフラグ</summary>
            Public Property Admin() As Boolean
                Set(ByVal value As Boolean)
                    myAdmin = value
                End Set
                Get
                    Return myAdmin
                End Get
            End Property

            ''' <summary>環境設定プログラム情報エラーフラグ</summary>
            Public Property ProgramPageName() As Boolean
                Set(ByVal value As Boolean)
                    myProgramPageName = value
                End Set
                Get
                    Return myProgramPageName
                End Get
            End Property

            ''' <summary>操作レベル情報エラーフラグ</summary>
            Public Property OperationLevel() As Boolean
                Set(ByVal value As Boolean)
                    ' Nothing in the class resets flags, so a CError that is reused keeps earlier
                    ' results until a caller sets each flag back to False.
                    myOperationLevel = value
                End Set
                Get
                    Return myOperationLevel
                End Get
            End Property

            ''' <summary>エラーデータの有無</summary>
            ''' <value>エラーデータ'True'エラーデータがある、'False'エラーデータがない</value>
            Public ReadOnly Property IsExistsErrorData() As Boolean
                Get
                    ' Checks each flag in turn and returns at the first True, so the order affects
                    ' only where the scan stops, not the answer. For example, with only
                    ' OperationLevel set, the twelve earlier tests fail and the last one returns
                    ' True.
                    If myAuth Then Return True
                    If myAuthServer Then Return True
                    If myTrack Then Return True
                    If myUser Then Return True
                    If myAbbr Then Return True
                    If myGroup Then Return True
                    If myProgram Then Return True
                    If mySubject Then Return True
                    If myContent Then Return True
                    If myPrefixSuffix Then Return True
                    If myAdmin Then Return True
                    If myProgramPageName Then Return True
                    If myOperationLevel Then Return True

                    ' Reached only when all thirteen flags are False, as on a newly created
                    ' CError.
                    Return False
                End Get
            End Property

        End Class

        ''' <summary>
        ''' 修正情報
        ''' </summary>
        ''' <remarks>
        ''' <br>Note	: 修正情報クラス</br>
        ''' <br>Date	: 2010.01.21</br>
        '''</remarks>
        Public Class CEdited

            ''' <summary>
            ''' Same thirteen categories as CError but in a separate object, so a category can be
            ''' edited, in error, both or neither; setting a flag here never touches the matching
            ''' CError flag.
            ''' </summary>
            Private myAdmin As Boolean = False
            Private myAuth As Boolean = False
            Private myAuthServer As Boolean = False
            Private myTrack As Boolean = False
            Private myUser As Boolean = False
            Private myAbbr As Boolean = False
            Private myGroup As Boolean = False
            Private myProgram As Boolean = False
            Private mySubject As Boolean = False
            Private myContent As Boolean = False
            Private myPrefixSuffix As Boolean = False
            Private myProgramPageName As Boolean = False
            ''' <summary>
            ''' As in CError, a new category needs a field, a property and a check in
            ''' IsExistsEditedData to count toward the summary.
            ''' </summary>
            Private myOperationLevel As Boolean = False

            ''' <summary>認証情報エラーフラグ</summary>
            Public Property Auth() As Boolean
                Set(ByVal value As Boolean)
                    ' These flags feed only IsExistsEditedData; CCheckResult.Errors is unaffected
                    ' by anything set on Edited.
                    myAuth = value
                End Set
                Get
                    Return myAuth
                End Get
            End Property

            ''' <summary>認証サーバー情報エラーフラグ</summary>
            Public Property AuthServer() As Boolean
                Set(ByVal value As Boolean)
                    ' Independent of Auth; a caller that wants both categories marked edited has
                    ' to set both.
                    myAuthServer = value
                End Set
                Get
                    Return myAuthServer
                End Get
            End Property

            ''' <summary>トラック情報エラーフラグ</summary>
            Public Property Track() As Boolean
                Set(ByVal value As Boolean)
                    myTrack = value
                End Set
                Get
                    Return myTrack
                End Get
            End Property

            ''' <summary>ユーザー情報エラーフラグ</summary>
            Public Property User() As Boolean
                Set(ByVal value As Boolean)
                    myUser = value
                End Set
                Get
                    Return myUser
                End Get
            End Property

            ''' <summary>短縮情報エラーフラグ</summary>
            Public Property Abbr() As Boolean
                Set(ByVal value As Boolean)
                    myAbbr = value
                End Set
                Get
                    Return myAbbr
                End Get
            End Property

            ''' <summary>宛先グループ情報エラーフラグ</summary>
            Public Property Group() As Boolean
                Set(ByVal value As Boolean)
                    myGroup = value
                End Set
                Get
                    Return myGroup
                End Get
            End Property

            ''' <summary>環境設定プログラムエラーフラグ</summary>
            Public Property Program() As Boolean
                Set(ByVal value As Boolean)
                    ' Program and ProgramPageName are tracked separately here as well; either one
                    ' alone makes IsExistsEditedData True.
                    myProgram = value
                End Set
                Get
                    Return myProgram
                End Get
            End Property

            ''' <summary>標題情報エラーフラグ</summary>
            Public Property Subject() As Boolean
                Set(ByVal value As Boolean)
                    mySubject = value
                End Set
                Get
                    Return mySubject
                End Get
            End Property

            ''' <summary>本文情報エラーフラグ</summary>
            Public Property Content() As Boolean
                Set(ByVal value As Boolean)
                    myContent = value
                End Set
                Get
                    Return myContent
                End Get
            End Property

            ''' <summary>接頭辞/接尾辞情報情報エラーフラグ</summary>
            Public Property PrefixSuffix() As Boolean
                Set(ByVal value As Boolean)
                    myPrefixSuffix = value
                End Set
                Get
                    Return myPrefixSuffix
                End Get
            End Property

            ''' <summary>管理者情報情報エラーフラグ</summary>
            Public Property Admin() As Boolean
                Set(ByVal value As Boolean)
                    myAdmin = value
                End Set
                Get
                    Return myAdmin
                End Get
            End Property

            ''' <summary>環境設定プログラム情報エラーフラグ</summary>
            Public Property ProgramPageName() As Boolean
                Set(ByVal value As Boolean)
                    myProgramPageName = value
                End Set
                Get
                    Return myProgramPageName
                End Get
            End Property
            ''' <summary>操作レベル情報エラーフラグ</summary>
            Public Property OperationLevel() As Boolean
                Set(ByVal value As Boolean)
                    ' Stored as given, with no link to other flags; OperationLevel is the last
                    ' category checked by IsExistsEditedData.
                    myOperationLevel = value
                End Set
                Get
                    Return myOperationLevel
                End Get
            End Property

            ''' <summary>修正データの有無</summary>
            ''' <value>修正データ'True'修正データがある、'False'修正データがない</value>
            Public ReadOnly Property IsExistsEditedData() As Boolean
                Get
                    ' Same first-True scan as CError.IsExistsErrorData, over this object's own
                    ' fields; for example with only Auth set the first test returns True and the
                    ' rest are skipped.
                    If myAuth Then Return True
                    If myAuthServer Then Return True
                    If myTrack Then Return True
                    If myUser Then Return True
                    If myAbbr Then Return True
                    If myGroup Then Return True
                    If myProgram Then Return True
                    If mySubject Then Return True
                    If myContent Then Return True
                    If myPrefixSuffix Then Return True
                    If myAdmin Then Return True
                    If myProgramPageName Then Return True
                    If myOperationLevel Then Return True

                    ' Reached only when no category is marked edited, which is the state of a new
                    ' CEdited.
                    Return False
                End Get
            End Property

        End Class

    End Class

End Namespace
