' Combines two nested groups of paper settings, an A4/Letter group and a print-paper group, and
' hands both copying and comparison to them. Copy calls each member's own Copy, so the clone
' receives new CA4WithLetter and CPrintPaperInfo objects. Equals asks each member in turn and
' returns at the first one that reports a difference.
Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 用紙設定に関する情報を保持します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CPaperConfiguration
        ''' <summary>
        ''' Both members start as new objects. Copy and Equals call methods on them directly, so
        ''' either method throws NullReferenceException if a member has been set to Nothing.
        ''' </summary>
        Private myA4WithLetter As New CA4WithLetter
        Private myPrintPaperInfo As New CPrintPaperInfo

#Region "プロパティ"
        ''' <summary>
        ''' A4とLetterの自動切換に関する情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property A4WithLetter() As CA4WithLetter
            Get
                Return Me.myA4WithLetter
            End Get
            Set(ByVal Value As CA4WithLetter)
                Me.myA4WithLetter = Value
            End Set
        End Property

        ''' <summary>
        ''' 印刷用紙に関する情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PrintPaperInfo() As CPrintPaperInfo
            Get
                Return Me.myPrintPaperInfo
            End Get
            Set(ByVal Value As CPrintPaperInfo)
                Me.myPrintPaperInfo = Value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピーしたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CPaperConfiguration
            Dim cloneObj As New CPaperConfiguration

            With cloneObj
                .A4WithLetter = Me.A4WithLetter.Copy()
                ' Copy without parentheses is the same parameterless call as Copy().
                ' CPrintPaperInfo.Copy then assigns its four CDefineItem members directly into a
                ' new CPrintPaperInfo.
                .PrintPaperInfo = Me.PrintPaperInfo.Copy
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">比較元</param>
        ''' <returns>結果</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CPaperConfiguration) As Boolean
            With objInfo
                If Not Me.A4WithLetter.Equals(.A4WithLetter) Then Return False
                If Not Me.PrintPaperInfo.Equals(.PrintPaperInfo) Then Return False
            End With
            Return True
        End Function
    End Class

End Namespace
