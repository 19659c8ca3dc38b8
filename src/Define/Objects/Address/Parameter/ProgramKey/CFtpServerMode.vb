' Holds the eight FTP server settings of a program entry (user, password, folder, address, port
' number, proxy, anonymous and passive), each as a CDefineItem that starts as a new instance. A
' freshly built object therefore has an item behind every property. Copy builds a new holder and
' assigns all eight items across. Equals compares the same eight items pair by pair. A setting
' added later must appear in the fields, a property, Copy and Equals together, or copies and
' comparisons will leave it out.
Option Explicit On 
Option Strict On

'======================================================================================
'クラス定義
'======================================================================================
Namespace Define.Objects.Address.Parameter.ProgramKey
''' <summary>
''' Ftpサーバの構造体（プログラム）
''' </summary>
Public Class CFtpServerMode

    ''' <summary>
    ''' Every field gets its own new CDefineItem, so a new object can be copied or compared at once.
    ''' A setter may still store Nothing, and Equals then needs a non-Nothing item on this side
    ''' because it calls Equals on it.
    ''' </summary>
    Private myUser As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myPassword As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myFolder As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myAddress As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myPortNo As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myProxy As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myAnonymous As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()
    Private myPassive As Define.Objects.Defines.Parameter.CDefineItem = New Define.Objects.Defines.Parameter.CDefineItem()

    ''' <summary>
    ''' The properties are plain get/set pairs over the fields with no checks, so any caller can
    ''' swap an item for another instance.
    ''' </summary>
    Public Property User() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myUser
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myUser = Value
        End Set
    End Property

    Public Property Password() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myPassword
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myPassword = Value
        End Set
    End Property

    Public Property Folder() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myFolder
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myFolder = Value
        End Set
    End Property

    Public Property Address() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myAddress
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myAddress = Value
        End Set
    End Property

    Public Property PortNo() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myPortNo
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myPortNo = Value
        End Set
    End Property

    Public Property Proxy() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myProxy
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myProxy = Value
        End Set
    End Property

    Public Property Anonymous() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myAnonymous
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myAnonymous = Value
        End Set
    End Property

    Public Property Passive() As Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myPassive
        End Get
        Set(ByVal Value As Define.Objects.Defines.Parameter.CDefineItem)
            myPassive = Value
        End Set
    End Property

    '------------------------------------------
    ' コピー処理
    '-----------------------------------------
    ''' <summary>
    ''' 全てのプロパティをコピーした新しいオブジェクトを返します。
    ''' </summary>
    ''' <returns>この構造体の新しいコピー</returns>
    Public Function Copy() As CFtpServerMode
        ' Copy starts from a new object whose default items are then overwritten one by one.
        Dim objNew As CFtpServerMode = New CFtpServerMode()

        With objNew
            ' Each item is assigned directly, with no Copy call on it. If CDefineItem is a class,
            ' the copy and the original refer to the same item objects, so editing an item's
            ' contents through either one shows in both. Reassigning a property on one of them
            ' does not affect the other.
            .User = Me.User
            .Password = Me.Password
            .Folder = Me.Folder
            .Address = Me.Address
            .PortNo = Me.PortNo
            .Proxy = Me.Proxy
            .Anonymous = Me.Anonymous
            .Passive = Me.Passive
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
    Public Function Equals(ByVal objInfo As CFtpServerMode) As Boolean
        ' objInfo must not be Nothing, since With reads its members at once. Items are checked in
        ' declaration order and the first mismatch returns False; for example, a differing
        ' Password stops the check before Folder is looked at.
        With objInfo
            If Me.User.Equals(.User) = False Then Return False
            If Me.Password.Equals(.Password) = False Then Return False
            If Me.Folder.Equals(.Folder) = False Then Return False
            If Me.Address.Equals(.Address) = False Then Return False
            If Me.PortNo.Equals(.PortNo) = False Then Return False
            If Me.Proxy.Equals(.Proxy) = False Then Return False
            If Me.Anonymous.Equals(.Anonymous) = False Then Return False
            If Me.Passive.Equals(.Passive) = False Then Return False
        End With

        ' True is reached only when all eight item comparisons have passed.
        Return True
    End Function

End Class
End Namespace
