' Holds the image adjustment settings of a program entry: thirteen CDefineItem values (exposure,
' brightness, contrast, saturation, the red, green and blue levels, hue, density, monochrome and
' background density, sharpness and create mode) plus one nested CBalance. Copy assigns the
' thirteen items as they are and duplicates the balance through CBalance.Copy, so only the balance
' becomes a separate object in the copy. Equals checks all fourteen members in declaration order,
' ending with CreateMode after Balance, and returns False at the first difference.
Option Explicit On 
Option Strict On

'======================================================================================
'クラス定義
'======================================================================================
Namespace Define.Objects.Address.Parameter.ProgramKey
''' <summary>
''' イメージ調整（プログラム）
''' </summary>
Public Class CImageAdjust

    ''' <summary>
    ''' Each field starts as a new instance, so a newly built object is ready for Copy and Equals.
    ''' The setters accept any value, including Nothing, without checks.
    ''' </summary>
    Private myAutoExpo As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myBrightness As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myContrast As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private mySaturation As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    ''' <summary>
    ''' Red, Green and Blue are three independent items; nothing here links them to each other or
    ''' checks them against Saturation or Hue.
    ''' </summary>
    Private myRed As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myGreen As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myBlue As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myHue As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myDensity As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    ''' <summary>
    ''' Density and MonochromeDensity are separate items, and both take part in copying and
    ''' comparison, so changing only one of them still makes two objects unequal.
    ''' </summary>
    Private myMonochromeDensity As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myBackGroundDensity As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private mySharpness As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    ''' <summary>
    ''' Balance is the only nested object here, and the only member whose own Copy is called by
    ''' Copy.
    ''' </summary>
    Private myBalance As CBalance = New CBalance()
    ''' <summary>
    ''' CreateMode is declared after Balance, and Copy and Equals keep that same order.
    ''' </summary>
    Private myCreateMode As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()

    Public Property AutoExpo() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myAutoExpo
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myAutoExpo = Value
        End Set
    End Property

    Public Property Brightness() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myBrightness
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myBrightness = Value
        End Set
    End Property

    Public Property Contrast() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myContrast
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myContrast = Value
        End Set
    End Property

    Public Property Saturation() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return mySaturation
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            mySaturation = Value
        End Set
    End Property


    Public Property Red() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myRed
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myRed = Value
        End Set
    End Property

    Public Property Green() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myGreen
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myGreen = Value
        End Set
    End Property

    Public Property Blue() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myBlue
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myBlue = Value
        End Set
    End Property

    Public Property Hue() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myHue
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myHue = Value
        End Set
    End Property

    Public Property Density() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myDensity
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myDensity = Value
        End Set
    End Property

    Public Property MonochromeDensity() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myMonochromeDensity
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myMonochromeDensity = Value
        End Set
    End Property

    Public Property BackGroundDensity() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myBackGroundDensity
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myBackGroundDensity = Value
        End Set
    End Property

    Public Property Sharpness() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return mySharpness
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            mySharpness = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting Balance to Nothing makes both Copy and Equals throw when they call into it.
    ''' </summary>
    Public Property Balance() As CBalance
        Get
            Return myBalance
        End Get
        Set(ByVal Value As CBalance)
            myBalance = Value
        End Set
    End Property

    Public Property CreateMode() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myCreateMode
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myCreateMode = Value
        End Set
    End Property

    '------------------------------------------
    ' コピー処理
    '-----------------------------------------
    ''' <summary>
    ''' 全てのプロパティをコピーした新しいオブジェクトを返します。
    ''' </summary>
    ''' <returns>この構造体の新しいコピー</returns>
    Public Function Copy() As CImageAdjust
        ' The defaults of the new object are all overwritten below, so no member keeps its initial
        ' value.
        Dim objNew As CImageAdjust = New CImageAdjust()

        With objNew
            ' Plain items are assigned directly; if CDefineItem is a class, the copy and this
            ' object then refer to the same item objects, and editing one item's contents shows
            ' through both.
            .AutoExpo = Me.AutoExpo
            .Brightness = Me.Brightness
            .Contrast = Me.Contrast
            .Saturation = Me.Saturation
            .Red = Me.Red
            .Green = Me.Green
            .Blue = Me.Blue
            .Hue = Me.Hue
            .Density = Me.Density
            .MonochromeDensity = Me.MonochromeDensity
            .BackGroundDensity = Me.BackGroundDensity
            .Sharpness = Me.Sharpness
            ' Balance is duplicated through its own Copy, so the copy gets its own balance object
            ' and changes inside it do not reach this object's balance, as far as CBalance.Copy
            ' separates them.
            .Balance = Me.Balance.Copy()
            .CreateMode = Me.CreateMode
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
    Public Function Equals(ByVal objInfo As CImageAdjust) As Boolean
        ' objInfo must not be Nothing. Members are compared from top to bottom; for example, two
        ' objects that differ only in Sharpness pass the first eleven checks and return False at
        ' the twelfth, with Balance and CreateMode never compared.
        With objInfo
            If Me.AutoExpo.Equals(.AutoExpo) = False Then Return False
            If Me.Brightness.Equals(.Brightness) = False Then Return False
            If Me.Contrast.Equals(.Contrast) = False Then Return False
            If Me.Saturation.Equals(.Saturation) = False Then Return False
            If Me.Red.Equals(.Red) = False Then Return False
            If Me.Green.Equals(.Green) = False Then Return False
            If Me.Blue.Equals(.Blue) = False Then Return False
            If Me.Hue.Equals(.Hue) = False Then Return False
            If Me.Density.Equals(.Density) = False Then Return False
            If Me.MonochromeDensity.Equals(.MonochromeDensity) = False Then Return False
            If Me.BackGroundDensity.Equals(.BackGroundDensity) = False Then Return False
            If Me.Sharpness.Equals(.Sharpness) = False Then Return False
            ' Whether the balances match is decided by CBalance.Equals, which receives the other
            ' object's balance.
            If Me.Balance.Equals(.Balance) = False Then Return False
            If Me.CreateMode.Equals(.CreateMode) = False Then Return False
        End With

        ' True means all fourteen checks passed.
        Return True
    End Function

End Class
End Namespace
