' Holds authentication-setting parameters as small container classes, each keeping a fixed set of
' CDefineItem values behind read/write properties. CServerSetting also nests a
' CActiveDirectoryTicket, a CAuthenticationServerInfoList and this namespace's CFunctionLimit.
' Every class offers the same two operations. Copy builds a new instance and fills it property by
' property. The typed Equals walks the properties in declaration order, hands each comparison to
' the member's own Equals, and returns False at the first mismatch. CServerSetting's Copy and
' Equals call down into the nested objects' Copy and Equals, so duplicating or comparing a server
' setting depends on those members too.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting

    '----------------------------------------------------------------------
    ' 共通モードオブジェクトクラス
    '----------------------------------------------------------------------
    Public Class CCommonMode

        ''' <summary>limit actionオブジェクト</summary>
        Private myLimitAction As New CDefineItem
        ''' <summary>印刷許可設定オブジェクト</summary>
        Private myNoAuthPrintOn As New CDefineItem
        ''' <summary>プルスキャン許可設定オブジェクト</summary>
        Private myNoAuthPullScanOn As New CDefineItem
        ''' <summary>ログアウト表示設定オブジェクト</summary>
        Private myLogoutDisplaySetting As New CDefineItem

        ''' <summary>limit actionオブジェクトの設定・取得</summary>
        Public Property LimitAction() As CDefineItem
            Get
                ' Each backing field starts as a New CDefineItem, so this getter returns that
                ' initial item until the setter replaces it. The setter stores whatever it is
                ' given without any check.
                Return myLimitAction
            End Get
            Set(ByVal value As CDefineItem)
                myLimitAction = value
            End Set
        End Property
        ''' <summary>印刷許可設定オブジェクトの設定・取得</summary>
        Public Property NoAuthPrintOn() As CDefineItem
            Get
                Return myNoAuthPrintOn
            End Get
            Set(ByVal value As CDefineItem)
                myNoAuthPrintOn = value
            End Set
        End Property
        ''' <summary>プルスキャン許可設定オブジェクトの設定・取得</summary>
        Public Property NoAuthPullScanOn() As CDefineItem
            Get
                Return myNoAuthPullScanOn
            End Get
            Set(ByVal value As CDefineItem)
                myNoAuthPullScanOn = value
            End Set
        End Property
        ''' <summary>ログアウト表示設定オブジェクトの設定・取得</summary>
        Public Property LogoutDisplaySetting() As CDefineItem
            Get
                Return myLogoutDisplaySetting
            End Get
            Set(ByVal value As CDefineItem)
                myLogoutDisplaySetting = value
            End Set
        End Property

        ''' <summary>コンストラクタ</summary>
        Public Sub New()
        End Sub

        ''' <summary>等価インスタンス作成</summary>
        Public Overloads Function Copy() As CCommonMode

            ' Starts from a fresh instance whose fields already hold new CDefineItem objects. The
            ' four assignments below overwrite every one of them, so none of those initial items
            ' remains in the result.
            Dim result As New CCommonMode

            ' resultAlias is a second reference to the same new object, so every assignment made
            ' through it lands on result.
            Dim resultAlias As CCommonMode = result

            ' Items are assigned as they are, with no per-item Copy call, unlike the nested
            ' objects in CServerSetting.Copy. What the result holds afterwards therefore follows
            ' from how CDefineItem assignment behaves.
            resultAlias.LimitAction = Me.LimitAction
            resultAlias.NoAuthPrintOn = Me.NoAuthPrintOn
            resultAlias.NoAuthPullScanOn = Me.NoAuthPullScanOn
            resultAlias.LogoutDisplaySetting = Me.LogoutDisplaySetting

            ' Clearing the alias only drops the local reference; result still holds the populated
            ' instance returned below.
            resultAlias = Nothing

            Return result

        End Function

        ''' <summary>等価比較</summary>
        Public Overloads Function Equals(ByVal objInfo As CCommonMode) As Boolean

            ' objInfo must not be Nothing, because the first check reads objAliase.LimitAction and
            ' would throw NullReferenceException. This overload takes a CCommonMode, so a call
            ' made through an Object-typed reference binds to the inherited Object.Equals instead,
            ' which compares references rather than item values.
            Dim objAliase As CCommonMode = objInfo

            ' Checks run in declaration order and stop at the first mismatch. For example, if
            ' LimitAction matches but NoAuthPrintOn differs, the method returns False on the
            ' second check and never looks at the last two items. Whether two items count as equal
            ' is decided by CDefineItem.Equals.
            If (Not LimitAction.Equals(objAliase.LimitAction)) Then Return False
            If (Not NoAuthPrintOn.Equals(objAliase.NoAuthPrintOn)) Then Return False
            If (Not NoAuthPullScanOn.Equals(objAliase.NoAuthPullScanOn)) Then Return False
            If (Not LogoutDisplaySetting.Equals(objAliase.LogoutDisplaySetting)) Then Return False

            ' Reached only when all four items compared equal; clearing the local alias has no
            ' effect on objInfo.
            objAliase = Nothing

            Return True

        End Function

    End Class

    '-------------------------------------------------------------------------------
    ' 機能制限モードクラス
    '-------------------------------------------------------------------------------
    Public Class CFunctionLimit

        ''' <summary>印刷オブジェクト</summary>
        Private myPrint As New CDefineItem
        ''' <summary>機能制限モードオブジェクト</summary>
        Private myScan As New CDefineItem
        ''' <summary>機能制限モードオブジェクト</summary>
        Private myPrintSend As New CDefineItem
        ''' <summary>機能制限モードオブジェクト</summary>
        Private myCopy As New CDefineItem
        ''' <summary>機能制限モードオブジェクト</summary>
        Private myFax As New CDefineItem
        ''' <summary>機能制限モードオブジェクト</summary>
        Private myBox As New CDefineItem
        ''' <summary>機能制限モードオブジェクト</summary>
        Private myScanToUsb As New CDefineItem

        ''' <summary>オブジェクトに対するアクセラレータ：Printオブジェクトを設定・取得します</summary>
        Public Property Print() As CDefineItem
            Get
                Return myPrint
            End Get
            Set(ByVal value As CDefineItem)
                myPrint = value
            End Set
        End Property
        ''' <summary>オブジェクトに対するアクセラレータ：Scanオブジェクトを設定・取得します</summary>
        Public Property Scan() As CDefineItem
            Get
                Return myScan
            End Get
            Set(ByVal value As CDefineItem)
                myScan = value
            End Set
        End Property
        ''' <summary>オブジェクトに対するアクセラレータ：PrintSendオブジェクトを設定・取得します</summary>
        Public Property PrintSend() As CDefineItem
            Get
                Return myPrintSend
            End Get
            Set(ByVal value As CDefineItem)
                myPrintSend = value
            End Set
        End Property
        ''' <summary>オブジェクトに対するアクセラレータ：Copyオブジェクトを設定・取得します</summary>
        Public Property CopyInfo() As CDefineItem
            Get
                ' Exposed as CopyInfo because a property named Copy would clash with the Copy
                ' function below: VB cannot overload a property and a method under one name.
                Return myCopy
            End Get
            Set(ByVal value As CDefineItem)
                myCopy = value
            End Set
        End Property
        ''' <summary>オブジェクトに対するアクセラレータ：Faxオブジェクトを設定・取得します</summary>
        Public Property Fax() As CDefineItem
            Get
                Return myFax
            End Get
            Set(ByVal value As CDefineItem)
                myFax = value
            End Set
        End Property
        ''' <summary>オブジェクトに対するアクセラレータ：Boxオブジェクトを設定・取得します</summary>
        Public Property Box() As CDefineItem
            Get
                Return myBox
            End Get
            Set(ByVal value As CDefineItem)
                myBox = value
            End Set
        End Property
        ''' <summary>オブジェクトに対するアクセラレータ：ScanToUsbオブジェクトを設定・取得します</summary>
        Public Property ScanToUsb() As CDefineItem
            Get
                Return myScanToUsb
            End Get
            Set(ByVal value As CDefineItem)
                myScanToUsb = value
            End Set
        End Property

        ''' <summary>コンストラクタ</summary>
        Public Sub New()
        End Sub

        ''' <summary>等価インスタンス作成</summary>
        Public Overloads Function Copy() As CFunctionLimit

            ' Follows the same pattern as CCommonMode.Copy, with all seven items replaced.
            ' CServerSetting.Copy calls this method, so a copied server setting receives its own
            ' CFunctionLimit instance.
            Dim result As New CFunctionLimit

            Dim resultAlias As CFunctionLimit = result

            ' Any item added to this class must also be assigned here and compared in Equals;
            ' otherwise copies and comparisons silently ignore it.
            resultAlias.Print = Me.Print
            resultAlias.Scan = Me.Scan
            resultAlias.PrintSend = Me.PrintSend
            resultAlias.CopyInfo = Me.CopyInfo
            resultAlias.Fax = Me.Fax
            resultAlias.Box = Me.Box
            resultAlias.ScanToUsb = Me.ScanToUsb
            resultAlias = Nothing

            Return result

        End Function

        ''' <summary>等価比較</summary>
        Public Overloads Function Equals(ByVal objInfo As CFunctionLimit) As Boolean

            ' As with the other Equals methods, passing Nothing throws as soon as objAliase.Print
            ' is read.
            Dim objAliase As CFunctionLimit = objInfo

            ' The seven checks run in a fixed order. Two instances that differ only in Box pass
            ' the first five checks and return False at the sixth.
            If (Not Print.Equals(objAliase.Print)) Then Return False
            If (Not Scan.Equals(objAliase.Scan)) Then Return False
            If (Not PrintSend.Equals(objAliase.PrintSend)) Then Return False
            If (Not CopyInfo.Equals(objAliase.CopyInfo)) Then Return False
            If (Not Fax.Equals(objAliase.Fax)) Then Return False
            If (Not Box.Equals(objAliase.Box)) Then Return False
            ' ScanToUsb is compared last, so it only affects the result when all six items above
            ' already match.
            If (Not ScanToUsb.Equals(objAliase.ScanToUsb)) Then Return False

            objAliase = Nothing

            Return True

        End Function
    End Class

    '-------------------------------------------------------------------------------
    ' LDAPサーバオブジェクトクラス
    '-------------------------------------------------------------------------------
    Public Class CLdapServerInfo
        ''' <summary>サーバアドレス</summary>
        Private myServerAddress As New CDefineItem
        ''' <summary>SSL_ON</summary>
        Private mySslOn As New CDefineItem
        ''' <summary>ポート番号</summary>
        Private myPortNo As New CDefineItem
        ''' <summary>SSLポート番号</summary>
        Private mySslPortNo As New CDefineItem
        ''' <summary>認証方式</summary>
        Private myAuthenticationMethod As New CDefineItem
        ''' <summary>タイムアウト時間</summary>
        Private myTimeOut As New CDefineItem
        ''' <summary>検索開始位置</summary>
        Private mySearchBase As New CDefineItem
        ''' <summary>検索属性</summary>
        Private mySearchAttribute As New CDefineItem

        ''' <summary>サーバアドレスオブジェクトを設定・取得します</summary>
        Public Property ServerAddress() As CDefineItem
            Get
                Return myServerAddress
            End Get
            Set(ByVal value As CDefineItem)
                myServerAddress = value
            End Set
        End Property
        ''' <summary>SSL_ON対象オブジェクトを設定・取得します</summary>
        Public Property SslOn() As CDefineItem
            Get
                Return mySslOn
            End Get
            Set(ByVal value As CDefineItem)
                mySslOn = value
            End Set
        End Property
        ''' <summary>ポート番号対象オブジェクトを設定・取得します</summary>
        Public Property PortNo() As CDefineItem
            Get
                Return myPortNo
            End Get
            Set(ByVal value As CDefineItem)
                myPortNo = value
            End Set
        End Property
        ''' <summary>SSLポート番号対象オブジェクトを設定・取得します</summary>
        Public Property SslPortNo() As CDefineItem
            Get
                Return mySslPortNo
            End Get
            Set(ByVal value As CDefineItem)
                mySslPortNo = value
            End Set
        End Property
        ''' <summary>認証方式オブジェクトを設定・取得します</summary>
        Public Property AuthenticationMethod() As CDefineItem
            Get
                Return myAuthenticationMethod
            End Get
            Set(ByVal value As CDefineItem)
                myAuthenticationMethod = value
            End Set
        End Property
        ''' <summary>タイムアウト時間対象オブジェクトを設定・取得します</summary>
        Public Property TimeOut() As CDefineItem
            Get
                Return myTimeOut
            End Get
            Set(ByVal value As CDefineItem)
                myTimeOut = value
            End Set
        End Property
        ''' <summary>検索開始位置対象オブジェクトを設定・取得します</summary>
        Public Property SearchBase() As CDefineItem
            Get
                Return mySearchBase
            End Get
            Set(ByVal value As CDefineItem)
                mySearchBase = value
            End Set
        End Property
        ''' <summary>検索属性対象オブジェクトを設定・取得します</summary>
        Public Property SearchAttribute() As CDefineItem
            Get
                Return mySearchAttribute
            End Get
            Set(ByVal value As CDefineItem)
                mySearchAttribute = value
            End Set
        End Property

        ''' <summary>コンストラクタ</summary>
        Public Sub New()
        End Sub

        ''' <summary>等価インスタンス作成</summary>
        Public Overloads Function Copy() As CLdapServerInfo

            ' All eight items are carried over as they are. Nothing here ties PortNo or SslPortNo
            ' to the SslOn value; both are copied regardless.
            Dim result As New CLdapServerInfo

            Dim resultAlias As CLdapServerInfo = result

            resultAlias.ServerAddress = Me.ServerAddress
            resultAlias.SslOn = Me.SslOn
            resultAlias.PortNo = Me.PortNo
            resultAlias.SslPortNo = Me.SslPortNo
            resultAlias.AuthenticationMethod = Me.AuthenticationMethod
            resultAlias.TimeOut = Me.TimeOut
            resultAlias.SearchBase = Me.SearchBase
            resultAlias.SearchAttribute = Me.SearchAttribute
            resultAlias = Nothing

            Return result

        End Function

        ''' <summary>等価比較</summary>
        Public Overloads Function Equals(ByVal objInfo As CLdapServerInfo) As Boolean

            Dim objAliase As CLdapServerInfo = objInfo

            ' Worked case: two servers identical except SearchAttribute pass seven checks and
            ' return False at the eighth. A differing ServerAddress returns False immediately,
            ' before any other item is compared.
            If (Not ServerAddress.Equals(objAliase.ServerAddress)) Then Return False
            If (Not SslOn.Equals(objAliase.SslOn)) Then Return False
            If (Not PortNo.Equals(objAliase.PortNo)) Then Return False
            If (Not SslPortNo.Equals(objAliase.SslPortNo)) Then Return False
            If (Not AuthenticationMethod.Equals(objAliase.AuthenticationMethod)) Then Return False
            If (Not TimeOut.Equals(objAliase.TimeOut)) Then Return False
            If (Not SearchBase.Equals(objAliase.SearchBase)) Then Return False
            If (Not SearchAttribute.Equals(objAliase.SearchAttribute)) Then Return False

            objAliase = Nothing

            ' True means all eight items matched under CDefineItem.Equals.
            Return True

        End Function

    End Class

    '----------------------------------------------------------------------
    ' NDS認証設定オブジェクトクラス
    '----------------------------------------------------------------------
    Public Class CNdsInfo
        ''' <summary>NDS TREE</summary>
        Private myNdsTree As New CDefineItem
        ''' <summary>NDS CONTEXT</summary>
        Private myNdsContext As New CDefineItem

        ''' <summary>NDS TREE対象オブジェクトを設定・取得します</summary>
        Public Property NdsTree() As CDefineItem
            Get
                Return myNdsTree
            End Get
            Set(ByVal value As CDefineItem)
                myNdsTree = value
            End Set
        End Property
        ''' <summary>NDS CONTEXT対象オブジェクトを設定・取得します</summary>
        Public Property NdsContext() As CDefineItem
            Get
                Return myNdsContext
            End Get
            Set(ByVal value As CDefineItem)
                myNdsContext = value
            End Set
        End Property

        ''' <summary>コンストラクタ</summary>
        Public Sub New()
        End Sub

        ''' <summary>等価インスタンス作成</summary>
        Public Overloads Function Copy() As CNdsInfo

            Dim result As New CNdsInfo

            Dim resultAlias As CNdsInfo = result

            ' Both items are carried over. This class places no link between NdsTree and
            ' NdsContext, so either can later be replaced on its own through its setter.
            resultAlias.NdsTree = Me.NdsTree
            resultAlias.NdsContext = Me.NdsContext
            resultAlias = Nothing

            Return result

        End Function

        ''' <summary>等価比較</summary>
        Public Overloads Function Equals(ByVal objInfo As CNdsInfo) As Boolean

            Dim objAliase As CNdsInfo = objInfo

            ' Equal only when NdsTree and NdsContext both compare equal; a differing NdsTree
            ' returns False without evaluating NdsContext.
            If (Not NdsTree.Equals(objAliase.NdsTree)) Then Return False
            If (Not NdsContext.Equals(objAliase.NdsContext)) Then Return False

            objAliase = Nothing

            Return True

        End Function

    End Class

    '----------------------------------------------------------------------
    ' NTLM認証ドメインオブジェクトクラス
    '----------------------------------------------------------------------
    Public Class CNtlmInfo
        ''' <summary>NTLM認証ドメイン</summary>
        Private myNtlmDomain As New CDefineItem

        ''' <summary>NTLM認証ドメイン対象オブジェクトを設定・取得します</summary>
        Public Property NtlmDomain() As CDefineItem
            Get
                Return myNtlmDomain
            End Get
            Set(ByVal value As CDefineItem)
                myNtlmDomain = value
            End Set
        End Property

        ''' <summary>コンストラクタ</summary>
        Public Sub New()
        End Sub

        ''' <summary>等価インスタンス作成</summary>
        Public Overloads Function Copy() As CNtlmInfo

            Dim result As New CNtlmInfo

            Dim resultAlias As CNtlmInfo = result

            ' With a single item, Copy yields a new CNtlmInfo holding the current NtlmDomain item.
            resultAlias.NtlmDomain = Me.NtlmDomain
            resultAlias = Nothing

            Return result

        End Function

        ''' <summary>等価比較</summary>
        Public Overloads Function Equals(ByVal objInfo As CNtlmInfo) As Boolean

            Dim objAliase As CNtlmInfo = objInfo

            ' Equality here comes down to NtlmDomain.Equals alone; objInfo must still be
            ' non-Nothing.
            If (Not NtlmDomain.Equals(objAliase.NtlmDomain)) Then Return False

            objAliase = Nothing

            Return True

        End Function

    End Class

    ''' <summary>
    ''' Combines the default-server item with three nested setting objects. CFunctionLimit here
    ''' resolves to the class declared in this namespace (Print, Scan, ...), not to the
    ''' AuthUserSetting class of the same name.
    ''' </summary>
    Public Class CServerSetting

        ''' <summary>認証機器がアクセスする認証サーバオブジェクト</summary>
        Private myDefaultServer As New CDefineItem
        ''' <summary>ActiveDirectory認証オブジェクト</summary>
        Private myActiveDirectoryTicket As New CActiveDirectoryTicket
        ''' <summary>認証サーバー情報の設定・取得</summary>
        Private myAuthenticationServerInfoList As New CAuthenticationServerInfoList
        ''' <summary>機能制限プロパティオブジェクト</summary>
        Private myFunctionLimit As New CFunctionLimit

        ''' <summary>認証機器がアクセスする認証オブジェクトを設定・取得します</summary>
        Public Property DefaultServer() As CDefineItem
            Get
                Return myDefaultServer
            End Get
            Set(ByVal value As CDefineItem)
                myDefaultServer = value
            End Set
        End Property

        ''' <summary>ActiveDirectory認証オブジェクトの設定・取得</summary>
        Public Property ActiveDirectoryTicket() As CActiveDirectoryTicket
            Get
                ' Created at construction like the other fields; Copy and Equals below call into
                ' it directly without any Nothing check.
                Return myActiveDirectoryTicket
            End Get
            Set(ByVal value As CActiveDirectoryTicket)
                myActiveDirectoryTicket = value
            End Set
        End Property

        ''' <summary>認証サーバー情報の設定・取得</summary>
        Public Property AuthenticationServerInfoList() As CAuthenticationServerInfoList
            Get
                Return myAuthenticationServerInfoList
            End Get
            Set(ByVal value As CAuthenticationServerInfoList)
                myAuthenticationServerInfoList = value
            End Set
        End Property

        ''' <summary>機能制限プロパティオブジェクトを設定・取得します</summary>
        Public Property FunctionLimit() As CFunctionLimit
            Get
                Return myFunctionLimit
            End Get
            Set(ByVal value As CFunctionLimit)
                myFunctionLimit = value
            End Set
        End Property

        ''' <summary>コンストラクタ</summary>
        Public Sub New()
        End Sub

        ''' <summary>等価インスタンス作成</summary>
        Public Overloads Function Copy() As CServerSetting

            Dim result As New CServerSetting

            Dim resultAlias As CServerSetting = result

            ' DefaultServer is assigned as is, while the three nested objects go through their own
            ' Copy. The quality of the duplicate therefore also rests on
            ' CActiveDirectoryTicket.Copy and CAuthenticationServerInfoList.Copy.
            resultAlias.DefaultServer = Me.DefaultServer
            resultAlias.ActiveDirectoryTicket = Me.ActiveDirectoryTicket.Copy
            resultAlias.AuthenticationServerInfoList = Me.AuthenticationServerInfoList.Copy
            ' Uses CFunctionLimit.Copy from this file, so the result gets a new CFunctionLimit
            ' instance filled with the same seven items.
            resultAlias.FunctionLimit = Me.FunctionLimit.Copy
            resultAlias = Nothing

            Return result

        End Function

        ''' <summary>等価比較</summary>
        Public Overloads Function Equals(ByVal objInfo As CServerSetting) As Boolean

            Dim objAliase As CServerSetting = objInfo

            ' Compares the single item first, then the nested objects in the order
            ' ActiveDirectoryTicket, AuthenticationServerInfoList, FunctionLimit. A DefaultServer
            ' mismatch returns False before any nested comparison runs.
            If (Not DefaultServer.Equals(objAliase.DefaultServer)) Then Return False
            If (Not ActiveDirectoryTicket.Equals(objAliase.ActiveDirectoryTicket)) Then Return False
            If (Not AuthenticationServerInfoList.Equals(objAliase.AuthenticationServerInfoList)) Then Return False
            ' Example: two settings that differ only in FunctionLimit.Fax pass the first three
            ' checks. This call then compares Print, Scan, PrintSend and CopyInfo before Fax
            ' fails, and False comes back here.
            If (Not FunctionLimit.Equals(objAliase.FunctionLimit)) Then Return False

            objAliase = Nothing

            ' True only after every nested Equals has also returned True.
            Return True

        End Function
    End Class

    '----------------------------------------------------------------------
    ' TRACKモードオブジェクト
    '----------------------------------------------------------------------
    Public Class CTrackMode

        ''' <summary>Track typeオブジェクト</summary>
        Private myTrackType As New CDefineItem

        ''' <summary>track typeオブジェクトの設定・取得</summary>
        Public Property TrackType() As CDefineItem
            Get
                Return myTrackType
            End Get
            Set(ByVal value As CDefineItem)
                myTrackType = value
            End Set
        End Property

        ''' <summary>コンストラクタ</summary>
        Public Sub New()
        End Sub

        ''' <summary>等価インスタンス作成</summary>
        Public Overloads Function Copy() As CTrackMode

            ' The fresh instance's TrackType is overwritten below, so the result carries this
            ' object's item.
            Dim result As New CTrackMode

            Dim resultAlias As CTrackMode = result

            resultAlias.TrackType = Me.TrackType

            resultAlias = Nothing

            Return result

        End Function

        ''' <summary>等価比較</summary>
        Public Overloads Function Equals(ByVal objInfo As CTrackMode) As Boolean

            Dim objAliase As CTrackMode = objInfo

            ' Equality reduces to TrackType.Equals; a Nothing objInfo throws here when its
            ' TrackType is read.
            If (Not TrackType.Equals(objAliase.TrackType)) Then Return False

            objAliase = Nothing

            Return True

        End Function

    End Class

End Namespace
