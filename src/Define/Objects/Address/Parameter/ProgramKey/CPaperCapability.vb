' Groups three CDefineItem settings for fax original widths, numbered 1 to 3, behind plain
' properties. Copy creates a new instance and assigns the three items across. Equals compares them
' in the same 1-2-3 order and stops at the first mismatch. Neither method has anything nested to
' delegate to, so the whole structure is flat.
Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 用紙の能力に関する情報を保持します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CPaperCapability
        ''' <summary>
        ''' Each width starts as its own new CDefineItem, so a fresh instance can be compared
        ''' immediately without a Nothing member.
        ''' </summary>
        Private myFaxOriginalWidth1 As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem      'FAX 原稿幅１
        Private myFaxOriginalWidth2 As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem      'FAX 原稿幅２
        Private myFaxOriginalWidth3 As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem      'FAX 原稿幅３

#Region "プロパティ"
        ''' <summary>
        ''' FAX 原稿幅１
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FaxOriginalWidth1() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myFaxOriginalWidth1
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myFaxOriginalWidth1 = Value
            End Set
        End Property

        ''' <summary>
        ''' FAX 原稿幅２
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FaxOriginalWidth2() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myFaxOriginalWidth2
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myFaxOriginalWidth2 = Value
            End Set
        End Property

        ''' <summary>
        ''' FAX 原稿幅３
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FaxOriginalWidth3() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myFaxOriginalWidth3
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myFaxOriginalWidth3 = Value
            End Set
        End Property
#End Region


        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピーしたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CPaperCapability
            ' The constructor's fresh items are overwritten at once by the source's items, so the
            ' clone ends up holding whatever assigning a CDefineItem yields. Whether those items
            ' are shared objects depends on CDefineItem.
            Dim cloneObj As New CPaperCapability

            With cloneObj
                .FaxOriginalWidth1 = Me.FaxOriginalWidth1
                .FaxOriginalWidth2 = Me.FaxOriginalWidth2
                .FaxOriginalWidth3 = Me.FaxOriginalWidth3
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">比較元</param>
        ''' <returns>結果</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CPaperCapability) As Boolean
            ' A Nothing objInfo throws NullReferenceException at the first .FaxOriginalWidth1
            ' access.
            With objInfo
                ' Example: if only width 3 differs, the first two checks pass and the method
                ' returns False on the third. If width 1 differs, it returns before widths 2 and 3
                ' are looked at.
                If Not Me.FaxOriginalWidth1.Equals(.FaxOriginalWidth1) Then Return False
                If Not Me.FaxOriginalWidth2.Equals(.FaxOriginalWidth2) Then Return False
                If Not Me.FaxOriginalWidth3.Equals(.FaxOriginalWidth3) Then Return False
            End With
            ' True means all three widths matched. Because this does not override Object.Equals,
            ' code comparing through an Object reference does not reach this method.
            Return True
        End Function
    End Class

End Namespace
