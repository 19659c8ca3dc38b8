' Stores three administrator setting items, the administrator name, internal telephone and
' location, each as a CDefineItem, and can duplicate and compare them as a set. The constructor
' allocates every item, Copy hands the items to a new instance, and Equals checks them in the
' order Name, InternalTelephone, Address.
Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' IWB機器のMSP（MSA SERVER PARAMETER）を格納する情報クラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CAdmin

        '/*****************************************************************************/

#Region " MSP 宣言 "

        ''管理者名   0001 
        Private myName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        ''内線電話   0002 
        Private myInternalTelephone As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        ''所在地     0003 
        Private myAddress As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

#End Region '" MSP 宣言 "

        '/*****************************************************************************/

#Region " MSP プロパティー "

        Public Property Name() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myName = value
            End Set
            Get
                Return myName
            End Get
        End Property

        Public Property InternalTelephone() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myInternalTelephone = value
            End Set
            Get
                Return myInternalTelephone
            End Get
        End Property

        Public Property Address() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myAddress = value
            End Set
            Get
                Return myAddress
            End Get
        End Property

#End Region 'MSP プロパティー

        '/*****************************************************************************/

        Public Sub New()
            '' MSP //
            myName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            ' With myName set just before, every field now has its own new item, so Copy and
            ' Equals can be called on a fresh object without Nothing checks.
            myInternalTelephone = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myAddress = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub

        '/*****************************************************************************/

        Public Function Copy() As CAdmin

            Dim wkNewInfo As CAdmin

            wkNewInfo = New CAdmin

            With wkNewInfo

#Region " MSP コピー処理 "

                ' All three items are assigned directly, with no item-level copy, so whether the
                ' copy and the source share items depends on how CDefineItem is declared; the
                ' fresh items made by New are discarded.
                .Name = Me.Name
                .InternalTelephone = Me.InternalTelephone
                .Address = Me.Address

#End Region 'MSP コピー処理

            End With

            Return wkNewInfo

        End Function

        '/*****************************************************************************/

        Public Overloads Function Equals(ByVal objInfo As CAdmin) As Boolean

            ' This overload applies only to arguments statically typed CAdmin, and objInfo and all
            ' three items on both sides must be non-Nothing or the checks throw
            ' NullReferenceException.
            With objInfo

#Region " MSP 比較処理 "

                ' Each check returns False at the first mismatch, so two administrators with the
                ' same name but different telephone items are rejected at the second check and
                ' Address is never compared.
                If Not (Me.Name.Equals(.Name)) Then Return False '管理者名
                If Not (Me.InternalTelephone.Equals(.InternalTelephone)) Then Return False '内線電話
                If Not (Me.Address.Equals(.Address)) Then Return False '所在地

#End Region '" MSP 比較処理 "

            End With 'objInfo 

            ' Reached only when all three items matched.
            Return True

        End Function

        '/*****************************************************************************/

    End Class
End Namespace
