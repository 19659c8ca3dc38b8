' Groups the header/footer stamp settings: five CDefineItem values (enable, header/footer ID,
' first page only, color and character size) plus four nested objects for distribution number,
' date/time, header and footer. Copy treats the two kinds differently. Plain items are assigned as
' they are, while each nested object is duplicated through its own Copy, so the new stamp gets
' separate nested objects. Equals walks the same nine members in order and stops at the first
' mismatch.
Option Explicit On 
Option Strict On

'======================================================================================
'クラス定義
'======================================================================================
Namespace Define.Objects.Address.Parameter.ProgramKey
''' <summary>
''' （スタンプ情報）ヘッダ／フッタ
''' </summary>
Public Class CHeaderFooterStamp

    Private myEnable As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myHeaderFooterID As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myOnly1stPage As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myColor As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myCharacterSize As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    ''' <summary>
    ''' The nested members start as new instances, so Copy and Equals can call into them straight
    ''' away on a newly built stamp.
    ''' </summary>
    Private myDistributionNumberInf As CDistributionNumberInf = New CDistributionNumberInf()
    Private myDateTimeInf As CDateTimeInf = New CDateTimeInf()
    ''' <summary>
    ''' Header and Footer are both declared as CFooter, so the two parts hold the same set of
    ''' settings and are copied and compared by the same methods.
    ''' </summary>
    Private myHeader As CFooter = New CFooter()
    Private myFooter As CFooter = New CFooter()

    Public Property Enable() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myEnable
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myEnable = Value
        End Set
    End Property

    Public Property HeaderFooterID() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myHeaderFooterID
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myHeaderFooterID = Value
        End Set
    End Property

    Public Property Only1stPage() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myOnly1stPage
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myOnly1stPage = Value
        End Set
    End Property

    Public Property Color() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myColor
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myColor = Value
        End Set
    End Property

    Public Property CharacterSize() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myCharacterSize
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myCharacterSize = Value
        End Set
    End Property

    Public Property DistributionNumberInf() As CDistributionNumberInf
        Get
            Return myDistributionNumberInf
        End Get
        Set(ByVal Value As CDistributionNumberInf)
            myDistributionNumberInf = Value
        End Set
    End Property

    Public Property DateTimeInf() As CDateTimeInf
        Get
            Return myDateTimeInf
        End Get
        Set(ByVal Value As CDateTimeInf)
            myDateTimeInf = Value
        End Set
    End Property

    Public Property Header() As CFooter
        Get
            Return myHeader
        End Get
        Set(ByVal Value As CFooter)
            myHeader = Value
        End Set
    End Property

    Public Property Footer() As CFooter
        Get
            Return myFooter
        End Get
        Set(ByVal Value As CFooter)
            myFooter = Value
        End Set
    End Property

    '------------------------------------------
    ' コピー処理
    '-----------------------------------------
    ''' <summary>
    ''' 全てのプロパティをコピーした新しいオブジェクトを返します。
    ''' </summary>
    ''' <returns>この構造体の新しいコピー</returns>
    Public Function Copy() As CHeaderFooterStamp
        ' The new stamp's default members are replaced below: the five items by assignment and the
        ' four nested objects by their copies.
        Dim objNew As CHeaderFooterStamp = New CHeaderFooterStamp()

        With objNew
            .Enable = Me.Enable
            .HeaderFooterID = Me.HeaderFooterID
            .Only1stPage = Me.Only1stPage
            .Color = Me.Color
            .CharacterSize = Me.CharacterSize
            ' Calling Copy on each nested object keeps the new stamp from holding the same nested
            ' instances as this one; how deep that copy goes further down depends on each class's
            ' Copy. Setting any of these four properties to Nothing makes this step throw.
            .DistributionNumberInf = Me.DistributionNumberInf.Copy()
            .DateTimeInf = Me.DateTimeInf.Copy()
            .Header = Me.Header.Copy()
            .Footer = Me.Footer.Copy()
        End With

        Return objNew
    End Function

    '------------------------------------------
    ' 等価処理
    '-----------------------------------------
    ''' <summary>
    ''' 全てのプロパティが等しい場合、Trueを返します。
    ''' </summary>
    ''' <param name="objInfo">比較する値</param>
    Public Function Equals(ByVal objInfo As CHeaderFooterStamp) As Boolean
        ' objInfo must not be Nothing. The five items are compared first, then the four nested
        ' objects; for example, if Color differs, CharacterSize and every nested object are never
        ' compared.
        With objInfo
            If Me.Enable.Equals(.Enable) = False Then Return False
            If Me.HeaderFooterID.Equals(.HeaderFooterID) = False Then Return False
            If Me.Only1stPage.Equals(.Only1stPage) = False Then Return False
            If Me.Color.Equals(.Color) = False Then Return False
            If Me.CharacterSize.Equals(.CharacterSize) = False Then Return False
            If Me.DistributionNumberInf.Equals(.DistributionNumberInf) = False Then Return False
            If Me.DateTimeInf.Equals(.DateTimeInf) = False Then Return False
            ' Header is compared only with the other stamp's Header, and Footer with Footer, so
            ' two stamps with swapped header and footer settings count as different.
            If Me.Header.Equals(.Header) = False Then Return False
            If Me.Footer.Equals(.Footer) = False Then Return False
        End With

        ' True means all nine member comparisons passed.
        Return True
    End Function

End Class
End Namespace
