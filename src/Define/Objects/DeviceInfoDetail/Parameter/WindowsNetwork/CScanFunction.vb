' Collects four scan function setting items, Enable, NtlmSetting, NtlmUserAuthentication and
' DfsSetting, all held as flat CDefineItem entries with no nested objects. The class only stores,
' duplicates and compares them and reads no item contents itself. Because the constructor, Copy
' and Equals each spell out the four items, they must be changed together whenever an item is
' added or removed.
Imports System

Namespace Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork
    ''' <summary>
    ''' スキャン機能の定義項目群クラスです。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CScanFunction
        '/*****************************************************************************/

        Private myEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myNtlmSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myNtlmUserAuthentication As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myDfsSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        '/*****************************************************************************/

        Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
            Get
                Return myEnable
            End Get
        End Property

        Public Property NtlmSetting() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myNtlmSetting = value
            End Set
            Get
                Return myNtlmSetting
            End Get
        End Property

        Public Property NtlmUserAuthentication() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myNtlmUserAuthentication = value
            End Set
            Get
                Return myNtlmUserAuthentication
            End Get
        End Property

        Public Property DfsSetting() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myDfsSetting = value
            End Set
            Get
                Return myDfsSetting
            End Get
        End Property

        '/*****************************************************************************/

        Public Sub New()
            ' Creates a separate item for every field so that Copy and Equals can dereference all
            ' four without Nothing checks on a newly built object.
            myEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myNtlmSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myNtlmUserAuthentication = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myDfsSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub

        '/*****************************************************************************/

        Public Function Copy() As CScanFunction
            ' The constructor's fresh items are immediately replaced by the source's items,
            ' assigned directly without any item-level copy, so item sharing between source and
            ' copy depends on how CDefineItem is declared.
            Dim wkNewInfo As New CScanFunction

            With wkNewInfo
                .Enable = Me.Enable
                .NtlmSetting = Me.NtlmSetting
                .NtlmUserAuthentication = Me.NtlmUserAuthentication
                .DfsSetting = Me.DfsSetting
            End With

            Return wkNewInfo
        End Function

        '/*****************************************************************************/

        Public Overloads Function Equals(ByVal objInfo As CScanFunction) As Boolean
            ' Chosen only for arguments statically typed CScanFunction; a Nothing objInfo, or any
            ' item left as Nothing on either side, raises NullReferenceException at the first
            ' member access.
            With objInfo
                ' Checks follow field order and exit at the first mismatch; objects differing only
                ' in DfsSetting pass three checks and are rejected at the fourth, while a
                ' difference in Enable ends the method without touching the NTLM or DFS items.
                If Not Me.Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not Me.NtlmSetting.Equals(.NtlmSetting) Then
                    Return False
                End If
                If Not Me.NtlmUserAuthentication.Equals(.NtlmUserAuthentication) Then
                    Return False
                End If
                If Not Me.DfsSetting.Equals(.DfsSetting) Then
                    Return False
                End If
            End With
            ' Returned only when all four items matched.
            Return True
        End Function

        '/*****************************************************************************/
    End Class

End Namespace
