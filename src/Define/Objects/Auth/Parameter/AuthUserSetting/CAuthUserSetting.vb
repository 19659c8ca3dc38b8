' Holds per-user authentication parameters: black-and-white and color print limits (each made of
' LimitOn, Print and Limit items) and a CFunctionLimit of Enable-prefixed items for device
' functions. Every class stores CDefineItem values behind plain properties. Copy assigns each
' property onto a new instance. Equals calls each item's Equals in declaration order and stops at
' the first difference. This CFunctionLimit is a separate type from the one in the AuthSetting
' namespace, and neither can stand in for the other.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    ''' <summary>
    ''' CBwPrint and CColorPrint share the same three items and identical Copy and Equals logic but
    ''' are distinct types. A call such as color.Equals(bw) therefore binds to the inherited
    ''' Object.Equals and compares references.
    ''' </summary>
    Public Class CBwPrint
        ''' <summary>制限項目対象オブジェクト</summary>
        Private myLimitOn As New CDefineItem
        ''' <summary>印刷オブジェクト</summary>
        Private myPrint As New CDefineItem
        ''' <summary>制限枚数オブジェクト</summary>
        Private myLimit As New CDefineItem

        ''' <summary>制限項目対象オブジェクトを設定・取得します</summary>
        Public Property LimitOn() As CDefineItem
            Get
                Return myLimitOn
            End Get
            Set(ByVal value As CDefineItem)
                myLimitOn = value
            End Set
        End Property
        ''' <summary>印刷オブジェクトを設定・取得します</summary>
        Public Property Print() As CDefineItem
            Get
                Return myPrint
            End Get
            Set(ByVal value As CDefineItem)
                myPrint = value
            End Set
        End Property
        ''' <summary>制限枚数オブジェクトを設定・取得します</summary>
        Public Property Limit() As CDefineItem
            Get
                Return myLimit
            End Get
            Set(ByVal value As CDefineItem)
                myLimit = value
            End Set
        End Property

        ''' <summary>コンストラクタ</summary>
        Public Sub New()
        End Sub

        ''' <summary>等価インスタンス作成</summary>
        Public Overloads Function Copy() As CBwPrint

            ' The three assignments replace all of the new instance's initial items, so the result
            ' reflects this object's LimitOn, Print and Limit.
            Dim result As New CBwPrint

            Dim resultAlias As CBwPrint = result

            ' Any new item must be added here and in Equals, or copies and comparisons will ignore
            ' it.
            resultAlias.LimitOn = Me.LimitOn
            resultAlias.Print = Me.Print
            resultAlias.Limit = Me.Limit
            resultAlias = Nothing

            Return result

        End Function

        ''' <summary>等価比較</summary>
        Public Overloads Function Equals(ByVal objInfo As CBwPrint) As Boolean

            Dim objAliase As CBwPrint = objInfo

            ' Example: two CBwPrint objects with equal LimitOn but different Print return False at
            ' the second check, and Limit is never compared.
            If (Not LimitOn.Equals(objAliase.LimitOn)) Then Return False
            If (Not Print.Equals(objAliase.Print)) Then Return False
            If (Not Limit.Equals(objAliase.Limit)) Then Return False

            objAliase = Nothing

            Return True

        End Function
    End Class

    ''' <summary>
    ''' Same layout and logic as CBwPrint, declared as a separate type.
    ''' </summary>
    Public Class CColorPrint
        ''' <summary>制限項目対象オブジェクト</summary>
        Private myLimitOn As New CDefineItem
        ''' <summary>印刷オブジェクト</summary>
        Private myPrint As New CDefineItem
        ''' <summary>制限枚数オブジェクト</summary>
        Private myLimit As New CDefineItem

        ''' <summary>制限項目対象オブジェクトを設定・取得します</summary>
        Public Property LimitOn() As CDefineItem
            Get
                Return myLimitOn
            End Get
            Set(ByVal value As CDefineItem)
                myLimitOn = value
            End Set
        End Property
        ''' <summary>印刷オブジェクトを設定・取得します</summary>
        Public Property Print() As CDefineItem
            Get
                Return myPrint
            End Get
            Set(ByVal value As CDefineItem)
                myPrint = value
            End Set
        End Property
        ''' <summary>制限枚数オブジェクトを設定・取得します</summary>
        Public Property Limit() As CDefineItem
            Get
                Return myLimit
            End Get
            Set(ByVal value As CDefineItem)
                myLimit = value
            End Set
        End Property

        ''' <summary>コンストラクタ</summary>
        Public Sub New()
        End Sub

        ''' <summary>等価インスタンス作成</summary>
        Public Overloads Function Copy() As CColorPrint

            ' Mirrors CBwPrint.Copy: the fresh instance's three items are overwritten with this
            ' object's items.
            Dim result As New CColorPrint

            Dim resultAlias As CColorPrint = result

            resultAlias.LimitOn = Me.LimitOn
            resultAlias.Print = Me.Print
            resultAlias.Limit = Me.Limit
            resultAlias = Nothing

            Return result

        End Function

        ''' <summary>等価比較</summary>
        Public Overloads Function Equals(ByVal objInfo As CColorPrint) As Boolean

            ' Requires a non-Nothing objInfo, since objAliase.LimitOn is read before any check can
            ' fail.
            Dim objAliase As CColorPrint = objInfo

            If (Not LimitOn.Equals(objAliase.LimitOn)) Then Return False
            If (Not Print.Equals(objAliase.Print)) Then Return False
            If (Not Limit.Equals(objAliase.Limit)) Then Return False

            objAliase = Nothing

            Return True

        End Function

    End Class

    ''' <summary>
    ''' Differs from the AuthSetting CFunctionLimit: the items carry an Enable prefix and the fax
    ''' item is EnableFaxSend. Because no property here is named Copy, the Copy function has no name
    ''' clash.
    ''' </summary>
    Public Class CFunctionLimit
        ''' <summary>機能制限モードオブジェクト</summary>
        Private myEnablePrint As New CDefineItem
        ''' <summary>機能制限モードオブジェクト</summary>
        Private myEnableScan As New CDefineItem
        ''' <summary>機能制限モードオブジェクト</summary>
        Private myEnablePrintSend As New CDefineItem
        ''' <summary>機能制限モードオブジェクト</summary>
        Private myEnableCopy As New CDefineItem
        ''' <summary>機能制限モードオブジェクト</summary>
        Private myEnableFaxSend As New CDefineItem
        ''' <summary>機能制限モードオブジェクト</summary>
        Private myEnableBox As New CDefineItem
        ''' <summary>機能制限モードオブジェクト</summary>
        Private myEnableScanToUsb As New CDefineItem

        ''' <summary>オブジェクトに対するアクセラレータ：EnablePrintオブジェクトを設定・取得します</summary>
        Public Property EnablePrint() As CDefineItem
            Get
                Return myEnablePrint
            End Get
            Set(ByVal value As CDefineItem)
                myEnablePrint = value
            End Set
        End Property
        ''' <summary>オブジェクトに対するアクセラレータ：EnableScanオブジェクトを設定・取得します</summary>
        Public Property EnableScan() As CDefineItem
            Get
                Return myEnableScan
            End Get
            Set(ByVal value As CDefineItem)
                myEnableScan = value
            End Set
        End Property
        ''' <summary>
        ''' Works like its neighbours: the getter returns the stored item and the setter replaces it
        ''' without a check.
        ''' </summary>
        Public Property EnablePrintSend() As CDefineItem
            Get
                Return myEnablePrintSend
            End Get
            Set(ByVal value As CDefineItem)
                myEnablePrintSend = value
            End Set
        End Property
        ''' <summary>オブジェクトに対するアクセラレータ：EnableCopyオブジェクトを設定・取得します</summary>
        Public Property EnableCopy() As CDefineItem
            Get
                Return myEnableCopy
            End Get
            Set(ByVal value As CDefineItem)
                myEnableCopy = value
            End Set
        End Property
        ''' <summary>オブジェクトに対するアクセラレータ：EnableFaxSendオブジェクトを設定・取得します</summary>
        Public Property EnableFaxSend() As CDefineItem
            Get
                Return myEnableFaxSend
            End Get
            Set(ByVal value As CDefineItem)
                myEnableFaxSend = value
            End Set
        End Property
        ''' <summary>オブジェクトに対するアクセラレータ：EnableBoxオブジェクトを設定・取得します</summary>
        Public Property EnableBox() As CDefineItem
            Get
                Return myEnableBox
            End Get
            Set(ByVal value As CDefineItem)
                myEnableBox = value
            End Set
        End Property
        ''' <summary>オブジェクトに対するアクセラレータ：EnableScanToUsbオブジェクトを設定・取得します</summary>
        Public Property EnableScanToUsb() As CDefineItem
            Get
                Return myEnableScanToUsb
            End Get
            Set(ByVal value As CDefineItem)
                myEnableScanToUsb = value
            End Set
        End Property

        ''' <summary>コンストラクタ</summary>
        Public Sub New()
        End Sub

        ''' <summary>等価インスタンス作成</summary>
        Public Overloads Function Copy() As CFunctionLimit

            Dim result As New CFunctionLimit

            Dim resultAlias As CFunctionLimit = result

            ' Seven assignments, one per item, in field order; every initial item of the new
            ' instance is replaced.
            resultAlias.EnablePrint = Me.EnablePrint
            resultAlias.EnableScan = Me.EnableScan
            resultAlias.EnablePrintSend = Me.EnablePrintSend
            resultAlias.EnableCopy = Me.EnableCopy
            resultAlias.EnableFaxSend = Me.EnableFaxSend
            resultAlias.EnableBox = Me.EnableBox
            resultAlias.EnableScanToUsb = Me.EnableScanToUsb
            resultAlias = Nothing

            Return result

        End Function

        ''' <summary>等価比較</summary>
        Public Overloads Function Equals(ByVal objInfo As CFunctionLimit) As Boolean

            ' objInfo must not be Nothing; reading objAliase.EnablePrint would throw first.
            Dim objAliase As CFunctionLimit = objInfo

            ' Worked case: instances that differ only in EnableFaxSend pass four checks and return
            ' False at the fifth. EnableBox and EnableScanToUsb are then never compared.
            If (Not EnablePrint.Equals(objAliase.EnablePrint)) Then Return False
            If (Not EnableScan.Equals(objAliase.EnableScan)) Then Return False
            If (Not EnablePrintSend.Equals(objAliase.EnablePrintSend)) Then Return False
            If (Not EnableCopy.Equals(objAliase.EnableCopy)) Then Return False
            If (Not EnableFaxSend.Equals(objAliase.EnableFaxSend)) Then Return False
            If (Not EnableBox.Equals(objAliase.EnableBox)) Then Return False
            If (Not EnableScanToUsb.Equals(objAliase.EnableScanToUsb)) Then Return False

            objAliase = Nothing

            ' True only when all seven Enable items compared equal under CDefineItem.Equals.
            Return True

        End Function
    End Class

End Namespace
