' Sits at the top of the print-settings tree: it owns seven nested setting groups and holds no
' CDefineItem values of its own. Copy builds a new instance and replaces every group with that
' group's own Copy, so cloning recurses down the whole tree. Equals likewise hands off to each
' group's Equals in declaration order and stops at the first mismatch. Each group is created with
' New, and both methods rely on that.
Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 印刷設定に関する情報を保持します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CPrintConfiguration
        ''' <summary>
        ''' All seven fields are composites created with As New. Setting any of them to Nothing
        ''' makes both Copy and Equals throw NullReferenceException when they reach it.
        ''' </summary>
        Private myPrintCommon As New CPrintCommon                                           '印刷共通に関する情報
        Private myFinishing As New CFinishing                                               '仕上げに関する情報
        Private myImagePrintPositionInfo As New CImagePrintPositionInfo                     '画像印刷位置に関する情報を保持します
        Private myPageEditInfo As New CPageEditInfo                                         'ページ編集に関する情報を保持します。
        ''' <summary>
        ''' TextPrintInfo, ImageAdjustInfo and PaperConfiguration take part in Copy and Equals
        ''' exactly like the commented groups above. Adding a new group requires changing the field
        ''' list, a property, Copy and Equals together.
        ''' </summary>
        Private myTextPrintInfo As New CTextPrintInfo
        Private myImageAdjustInfo As New CImageAdjustInfo
        Private myPaperConfiguration As New CPaperConfiguration


#Region "プロパティ"
        ''' <summary>
        ''' 印刷共通に関する情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PrintCommon() As CPrintCommon
            Get
                Return Me.myPrintCommon
            End Get
            Set(ByVal Value As CPrintCommon)
                Me.myPrintCommon = Value
            End Set
        End Property

        ''' <summary>
        ''' 仕上げに関する情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Finishing() As CFinishing
            Get
                Return Me.myFinishing
            End Get
            Set(ByVal Value As CFinishing)
                Me.myFinishing = Value
            End Set
        End Property

        ''' <summary>
        ''' 画像印刷位置
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ImagePrintPositionInfo() As CImagePrintPositionInfo
            Get
                Return Me.myImagePrintPositionInfo
            End Get
            Set(ByVal Value As CImagePrintPositionInfo)
                Me.myImagePrintPositionInfo = Value
            End Set
        End Property

        ''' <summary>
        ''' ページ編集
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PageEditInfo() As CPageEditInfo
            Get
                Return myPageEditInfo
            End Get
            Set(ByVal Value As CPageEditInfo)
                myPageEditInfo = Value
            End Set
        End Property

        ''' <summary>
        ''' 文字
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TextPrintInfo() As CTextPrintInfo
            Get
                Return myTextPrintInfo
            End Get
            Set(ByVal Value As CTextPrintInfo)
                myTextPrintInfo = Value
            End Set
        End Property

        ''' <summary>
        ''' イメージ調整
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ImageAdjustInfo() As CImageAdjustInfo
            Get
                Return myImageAdjustInfo
            End Get
            Set(ByVal Value As CImageAdjustInfo)
                myImageAdjustInfo = Value
            End Set
        End Property

        ''' <summary>
        ''' 用紙設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PaperConfiguration() As CPaperConfiguration
            Get
                Return Me.myPaperConfiguration
            End Get
            Set(ByVal Value As CPaperConfiguration)
                Me.myPaperConfiguration = Value
            End Set
        End Property
#End Region


        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピーしたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CPrintConfiguration
            Dim cloneObj As New CPrintConfiguration

            With cloneObj
                'プロパティの値について各クラス指定
                .PrintCommon = Me.PrintCommon.Copy
                ' Calls without parentheses, such as this one, are the same parameterless Copy
                ' calls as the ones with parentheses below.
                .Finishing = Me.Finishing.Copy
                .ImagePrintPositionInfo = Me.ImagePrintPositionInfo.Copy
                .PageEditInfo = Me.PageEditInfo.Copy()
                .TextPrintInfo = Me.TextPrintInfo.Copy()
                .ImageAdjustInfo = Me.ImageAdjustInfo.Copy()
                ' Worked path: PaperConfiguration.Copy creates a new CPaperConfiguration, which
                ' calls CA4WithLetter.Copy and CPrintPaperInfo.Copy. CPrintPaperInfo.Copy assigns
                ' its four CDefineItem values directly, so along this branch the recursion ends at
                ' the CDefineItem level.
                .PaperConfiguration = Me.PaperConfiguration.Copy()
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">比較元</param>
        ''' <returns>結果</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CPrintConfiguration) As Boolean
            ' objInfo must not be Nothing, because the first .PrintCommon access would throw
            ' NullReferenceException.
            With objInfo
                ' Each check defers to the group's own Equals, so a single mismatch deep in the
                ' tree fails the whole comparison. For example, a different DuplexMode inside
                ' PrintCommon makes this first check fail, and the method returns False before
                ' Finishing or any later group is compared.
                If Not Me.PrintCommon.Equals(.PrintCommon) Then Return False
                If Not Me.Finishing.Equals(.Finishing) Then Return False
                If Not Me.ImagePrintPositionInfo.Equals(.ImagePrintPositionInfo) Then Return False
                If Not Me.PageEditInfo.Equals(.PageEditInfo) Then Return False
                If Not Me.TextPrintInfo.Equals(.TextPrintInfo) Then Return False
                If Not Me.ImageAdjustInfo.Equals(.ImageAdjustInfo) Then Return False
                If Not Me.PaperConfiguration.Equals(.PaperConfiguration) Then Return False
            End With
            ' True is returned only when all seven groups reported equality.
            Return True
        End Function
    End Class

End Namespace
