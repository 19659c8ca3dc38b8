' Holds one domain entry as three parameter items (index, entry, domain name), and a list type
' that pairs an array-size item with a single such entry. CDomainInfoList.Copy calls
' CDomainInfo.Copy, so a copied list always gets a new CDomainInfo whose three items are assigned
' from the source without a Copy call. Equals mirrors this path. The list compares its size item
' and then hands the entry to CDomainInfo.Equals, which compares index, entry and domain name in
' that order and stops at the first difference.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
    ''' <summary>
    ''' ドメイン情報
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CDomainInfo
        ''' <summary>
        ''' インデックス
        ''' </summary>
        ''' <remarks></remarks>
        Private myIndex As New Defines.Parameter.CDefineItem()
        ''' <summary>
        ''' Index, Entry and DomainName are stored by their setters exactly as given. Copy and
        ''' Equals handle all three, so any new item added to this class must be added to both
        ''' methods.
        ''' </summary>
        Public Property Index() As Defines.Parameter.CDefineItem
            Get
                Return myIndex
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myIndex = value
            End Set
        End Property
        ''' <summary>
        ''' エントリー
        ''' </summary>
        ''' <remarks></remarks>
        Private myEntry As New Defines.Parameter.CDefineItem()
        Public Property Entry() As Defines.Parameter.CDefineItem
            Get
                Return myEntry
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myEntry = value
            End Set
        End Property
        ''' <summary>
        ''' ドメイン名
        ''' </summary>
        ''' <remarks></remarks>
        Private myDomainName As New Defines.Parameter.CDefineItem()
        Public Property DomainName() As Defines.Parameter.CDefineItem
            Get
                Return myDomainName
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myDomainName = value
            End Set
        End Property
        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CDomainInfo
            ' The fresh object's default items are all overwritten in the With block.
            Dim objNewInfo As CDomainInfo = New CDomainInfo
            With objNewInfo
                .Index = Index
                .Entry = Entry
                .DomainName = DomainName
            End With
            Return objNewInfo
        End Function
        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CDomainInfo) As Boolean
            ' objInfo must not be Nothing. Example: two entries with the same index and entry
            ' items but different domain names pass two checks and return False at the third.
            With objInfo
                If Not Index.Equals(.Index) Then
                    Return False
                End If
                If Not Entry.Equals(.Entry) Then
                    Return False
                End If
                If Not DomainName.Equals(.DomainName) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
    ''' <summary>
    ''' ドメイン情報リスト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CDomainInfoList
        ''' <summary>
        ''' 配列サイズ
        ''' </summary>
        ''' <remarks></remarks>
        Private myArraySize As New Defines.Parameter.CDefineItem()
        ''' <summary>
        ''' Only one CDomainInfo is stored beside this item, whatever value the item carries. It is
        ''' copied and compared like the entry's own items.
        ''' </summary>
        Public Property ArraySize() As Defines.Parameter.CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myArraySize = value
            End Set
        End Property
        ''' <summary>
        ''' ドメイン情報
        ''' </summary>
        ''' <remarks></remarks>
        Private myDomainInfo As New CDomainInfo()
        ''' <summary>
        ''' This must hold an object when Copy or Equals runs. Copy calls DomainInfo.Copy and Equals
        ''' calls DomainInfo.Equals on it, so Nothing would throw a NullReferenceException.
        ''' </summary>
        Public Property DomainInfo() As CDomainInfo
            Get
                Return myDomainInfo
            End Get
            Set(ByVal value As CDomainInfo)
                myDomainInfo = value
            End Set
        End Property
        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CDomainInfoList
            Dim objNewInfo As CDomainInfoList = New CDomainInfoList
            With objNewInfo
                .ArraySize = ArraySize
                ' The new list gets a new CDomainInfo from CDomainInfo.Copy rather than this
                ' list's instance.
                .DomainInfo = DomainInfo.Copy()
            End With
            Return objNewInfo
        End Function
        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CDomainInfoList) As Boolean
            With objInfo
                If Not ArraySize.Equals(.ArraySize) Then
                    Return False
                End If
                ' This is reached only when the size items match, and it delegates to
                ' CDomainInfo.Equals.
                If Not DomainInfo.Equals(.DomainInfo) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
