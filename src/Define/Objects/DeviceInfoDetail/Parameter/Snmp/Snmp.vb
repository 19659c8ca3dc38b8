' Holds SNMP-related parameter definitions as plain containers of CDefineItem values: a community
' entry, a community list, the two trap check items, a registered user and a user list. Every
' class follows one pattern. The constructor gives each field a new object, Copy builds a fresh
' instance and assigns every property across, and the Equals overload compares properties in a
' fixed order and stops at the first mismatch. The two list classes keep a single element object
' beside an ArraySize item. The element count lives in ArraySize, not in the number of stored
' objects, and the lists' Copy and Equals delegate to the element's own Copy and Equals.
Namespace Define.Objects.DeviceInfoDetail.Parameter.Snmp
    ''' <summary>
    ''' コミュニティ情報を定義するクラス
    ''' </summary>
    Public Class CCommunity
        '数字
        Private myIndex As Defines.Parameter.CDefineItem
        '文字列
        Private myCommunityName As Defines.Parameter.CDefineItem
        '文字列
        Private myAccessRight As Defines.Parameter.CDefineItem

        ''' <summary>
        ''' 数字を表す定義項目
        ''' </summary>
        Public Property Index As Defines.Parameter.CDefineItem
            Get
                Return Me.myIndex
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myIndex = value
            End Set
        End Property
        ''' <summary>
        ''' 文字列を表す定義項目
        ''' </summary>
        Public Property CommunityName As Defines.Parameter.CDefineItem
            Get
                Return Me.myCommunityName
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myCommunityName = value
            End Set
        End Property
        ''' <summary>
        ''' 文字列を表す定義項目
        ''' </summary>
        Public Property AccessRight As Defines.Parameter.CDefineItem
            Get
                Return Me.myAccessRight
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myAccessRight = value
            End Set
        End Property

        ''' <summary>
        ''' Gives each of the three items its own new instance, so Copy and Equals can read every
        ''' property of a freshly built object without meeting Nothing.
        ''' </summary>
        Public Sub New()
            Me.myIndex = New Defines.Parameter.CDefineItem
            Me.myCommunityName = New Defines.Parameter.CDefineItem
            Me.myAccessRight = New Defines.Parameter.CDefineItem
        End Sub

        ''' <summary>
        ''' Returns a new CCommunity whose three properties are set from this one's by plain
        ''' assignment. The items made by the new object's constructor are replaced, and no Copy is
        ''' called on the items themselves, so how independent the result is depends on how
        ''' CDefineItem behaves on assignment.
        ''' </summary>
        Public Function Copy() As CCommunity
            Dim wkData As New CCommunity
            With wkData
                .Index = Me.Index
                .CommunityName = Me.CommunityName
                .AccessRight = Me.AccessRight
            End With
            Return wkData
        End Function

        ''' <summary>
        ''' Overloads rather than overrides Object.Equals, so it is chosen only when the argument's
        ''' compile-time type is CCommunity; a call through Object goes to Object.Equals instead. It
        ''' compares Index, CommunityName and AccessRight in turn and returns False at the first
        ''' item whose Equals fails. objInfo must not be Nothing, since the With block reads its
        ''' members directly.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CCommunity) As Boolean
            With objInfo
                If Me.Index.Equals(.Index) = False Then
                    Return False
                End If
                If Me.CommunityName.Equals(.CommunityName) = False Then
                    Return False
                End If
                If Me.AccessRight.Equals(.AccessRight) = False Then
                    Return False
                End If
            End With

            ' Reached only when all three items compared equal.
            Return True
        End Function
    End Class

    ''' <summary>
    ''' コミュニティ一覧を定義するクラス
    ''' </summary>
    Public Class CCommunityList
        '数字
        Private myArraySize As Defines.Parameter.CDefineItem
        '配列
        Private myCommunity As CCommunity

        ''' <summary>
        ''' 数字を表す定義項目
        ''' </summary>
        Public Property ArraySize As Defines.Parameter.CDefineItem
            Get
                Return Me.myArraySize
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myArraySize = value
            End Set
        End Property

        ''' <summary>
        ''' 配列（要素数はArraySizeに定義する）
        ''' </summary>
        Public Property Community As CCommunity
            Get
                Return Me.myCommunity
            End Get
            Set(ByVal value As CCommunity)
                ' Replaces the single element without touching ArraySize; nothing in this class
                ' keeps the two consistent.
                Me.myCommunity = value
            End Set
        End Property

        Public Sub New()
            Me.myArraySize = New Defines.Parameter.CDefineItem
            ' Starts with an empty CCommunity rather than Nothing, which Copy and Equals rely on
            ' because both call methods on this property.
            Me.myCommunity = New CCommunity
        End Sub

        Public Function Copy() As CCommunityList
            Dim wkData As New CCommunityList
            With wkData
                .ArraySize = Me.ArraySize
                ' Unlike ArraySize, which is assigned directly, the element goes through
                ' CCommunity.Copy, so the copy gets its own CCommunity object.
                .Community = Me.Community.Copy()
            End With
            Return wkData
        End Function

        Public Overloads Function Equals(ByVal objInfo As CCommunityList) As Boolean
            With objInfo
                If Me.ArraySize.Equals(.ArraySize) = False Then
                    Return False
                End If
                ' Delegates to the CCommunity overload. For example, two lists with equal
                ' ArraySize items but different CommunityName items return False here.
                If Me.Community.Equals(.Community) = False Then
                    Return False
                End If
            End With

            Return True
        End Function
    End Class


    ''' <summary>
    ''' Snmpポート情報（SNMPv1 / v2）を定義するクラス
    ''' </summary>
    Public Class CSnmpTrap
        'チェックボックス
        Private myEnable As Defines.Parameter.CDefineItem
        'チェックボックス
        Private myAuthTrapEnable As Defines.Parameter.CDefineItem

        ''' <summary>
        ''' チェックボックスを表す定義項目
        ''' </summary>
        Public Property Enable As Defines.Parameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myEnable = value
            End Set
        End Property
        ''' <summary>
        ''' チェックボックスを表す定義項目
        ''' </summary>
        Public Property AuthTrapEnable As Defines.Parameter.CDefineItem
            Get
                Return myAuthTrapEnable
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myAuthTrapEnable = value
            End Set
        End Property

        Public Sub New()
            Me.myEnable = New Defines.Parameter.CDefineItem
            Me.myAuthTrapEnable = New Defines.Parameter.CDefineItem
        End Sub

        ''' <summary>
        ''' Same shape as CCommunity.Copy: both check items are assigned across directly onto a new
        ''' instance.
        ''' </summary>
        Public Function Copy() As CSnmpTrap
            Dim wkData As New CSnmpTrap
            With wkData
                .Enable = Me.Enable
                .AuthTrapEnable = Me.AuthTrapEnable
            End With
            Return wkData
        End Function

        ''' <summary>
        ''' True only when both Enable and AuthTrapEnable report equal. Enable is checked first, so
        ''' AuthTrapEnable is not examined once Enable differs.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CSnmpTrap) As Boolean
            With objInfo
                If Me.Enable.Equals(.Enable) = False Then
                    Return False
                End If
                If Me.AuthTrapEnable.Equals(.AuthTrapEnable) = False Then
                    Return False
                End If
            End With

            Return True
        End Function
    End Class

    ''' <summary>
    ''' 登録ユーザーを定義するクラス
    ''' </summary>
    Public Class CUser
        '数字
        Private myIndex As Defines.Parameter.CDefineItem
        '文字列
        Private myUserName As Defines.Parameter.CDefineItem
        '文字列
        Private myAuthPassword As Defines.Parameter.CDefineItem
        '文字列
        Private myPrivacyPassword As Defines.Parameter.CDefineItem
        '文字列
        Private myAccessType As Defines.Parameter.CDefineItem

        '文字列
        Private myCurrentAuthPassword As Defines.Parameter.CDefineItem

        ''' <summary>
        ''' 数字を表す定義項目
        ''' </summary>
        Public Property Index As Defines.Parameter.CDefineItem
            Get
                Return Me.myIndex
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myIndex = value
            End Set
        End Property
        ''' <summary>
        ''' 文字列を表す定義項目
        ''' </summary>
        Public Property UserName As Defines.Parameter.CDefineItem
            Get
                Return Me.myUserName
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myUserName = value
            End Set
        End Property
        ''' <summary>
        ''' 文字列を表す定義項目
        ''' </summary>
        Public Property AuthPassword As Defines.Parameter.CDefineItem
            Get
                Return Me.myAuthPassword
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myAuthPassword = value
            End Set
        End Property


        ''' <summary>
        ''' CurrentAuthPassword sits apart from the other fields but is handled the same way: the
        ''' constructor creates it, Copy assigns it and Equals compares it last.
        ''' </summary>
        Public Property CurrentAuthPassword As Defines.Parameter.CDefineItem
            Get
                Return Me.myCurrentAuthPassword
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myCurrentAuthPassword = value
            End Set
        End Property
        ''' <summary>
        ''' 文字列を表す定義項目
        ''' </summary>
        Public Property PrivacyPassword As Defines.Parameter.CDefineItem
            Get
                Return Me.myPrivacyPassword
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myPrivacyPassword = value
            End Set
        End Property
        ''' <summary>
        ''' 文字列を表す定義項目
        ''' </summary>
        Public Property AccessType As Defines.Parameter.CDefineItem
            Get
                Return Me.myAccessType
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myAccessType = value
            End Set
        End Property

        ''' <summary>
        ''' Creates all six items, including CurrentAuthPassword, so none of them is Nothing after
        ''' construction.
        ''' </summary>
        Public Sub New()
            Me.myIndex = New Defines.Parameter.CDefineItem
            Me.myUserName = New Defines.Parameter.CDefineItem
            Me.myAuthPassword = New Defines.Parameter.CDefineItem
            Me.myPrivacyPassword = New Defines.Parameter.CDefineItem
            Me.myAccessType = New Defines.Parameter.CDefineItem

            Me.myCurrentAuthPassword = New Defines.Parameter.CDefineItem
        End Sub

        ''' <summary>
        ''' Assigns all six items across directly. A property added to CUser must also be added
        ''' here, in the constructor and in Equals; otherwise copies keep the constructor's fresh
        ''' item for it and comparisons ignore it.
        ''' </summary>
        Public Function Copy() As CUser
            Dim wkData As New CUser
            With wkData
                .Index = Me.Index
                .UserName = Me.UserName
                .AuthPassword = Me.AuthPassword
                .PrivacyPassword = Me.PrivacyPassword
                .AccessType = Me.AccessType

                .CurrentAuthPassword = Me.CurrentAuthPassword
            End With
            Return wkData
        End Function

        ''' <summary>
        ''' Checks Index, UserName, AuthPassword, PrivacyPassword, AccessType and then
        ''' CurrentAuthPassword, returning False at the first mismatch. As with the other overloads,
        ''' objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CUser) As Boolean
            With objInfo
                If Me.Index.Equals(.Index) = False Then
                    Return False
                End If
                If Me.UserName.Equals(.UserName) = False Then
                    Return False
                End If
                If Me.AuthPassword.Equals(.AuthPassword) = False Then
                    Return False
                End If
                If Me.PrivacyPassword.Equals(.PrivacyPassword) = False Then
                    Return False
                End If
                If Me.AccessType.Equals(.AccessType) = False Then
                    Return False
                End If

                ' CurrentAuthPassword takes part in equality, so two users whose other five items
                ' agree but whose CurrentAuthPassword items differ are not equal.
                If Me.CurrentAuthPassword.Equals(.CurrentAuthPassword) = False Then
                    Return False
                End If
            End With

            Return True
        End Function
    End Class

    ''' <summary>
    ''' 登録ユーザー一覧を定義するクラス
    ''' </summary>
    Public Class CUserList
        '数字
        Private myArraySize As Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Single CUser element; the number of users is carried by ArraySize, not by this field.
        ''' </summary>
        Private myUser As CUser

        ''' <summary>
        ''' 数字を表す定義項目
        ''' </summary>
        Public Property ArraySize As Defines.Parameter.CDefineItem
            Get
                Return Me.myArraySize
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myArraySize = value
            End Set
        End Property

        ''' <summary>
        ''' 配列（要素数はArraySizeに定義する）
        ''' </summary>
        Public Property User As CUser
            Get
                Return Me.myUser
            End Get
            Set(ByVal value As CUser)
                Me.myUser = value
            End Set
        End Property

        Public Sub New()
            Me.myArraySize = New Defines.Parameter.CDefineItem
            ' Initialised to an empty CUser so Copy and Equals can call into it straight away.
            Me.myUser = New CUser
        End Sub

        Public Function Copy() As CUserList
            Dim wkData As New CUserList
            With wkData
                .ArraySize = Me.ArraySize
                ' The element is copied through CUser.Copy, giving the copy its own CUser whose
                ' six items are assigned as in that method.
                .User = Me.User.Copy()
            End With
            Return wkData
        End Function

        Public Overloads Function Equals(ByVal objInfo As CUserList) As Boolean
            With objInfo
                If Me.ArraySize.Equals(.ArraySize) = False Then
                    Return False
                End If
                ' Delegates to the CUser overload. ArraySize is compared first, so a count
                ' mismatch returns False before any user item is examined.
                If Me.User.Equals(.User) = False Then
                    Return False
                End If
            End With

            Return True
        End Function
    End Class

End Namespace
