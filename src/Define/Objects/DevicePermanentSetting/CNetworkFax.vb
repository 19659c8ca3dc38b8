' Holds a device's network fax settings as two sub-objects: a report part and a network fax
' settings part. The constructor creates both, and Copy builds a new instance from each part's own
' Copy. Equals compares the two parts in turn and returns False at the first difference, so the
' result depends entirely on the two member types' Equals methods.
Namespace Define.Objects.DevicePermanentSetting
    Public Class CNetworkFax
        '----------------------------------------------------------------------
        ' プロパティ
        '----------------------------------------------------------------------
        ''' <summary>
        ''' レポート
        ''' </summary>
        Public Property Report As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.NetworkFax.CReport
        ''' <summary>
        ''' ネットワークファックス設定 
        ''' </summary>
        Public Property NetworkFaxSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.NetworkFax.CNetworkFaxSetting
        '----------------------------------------------------------------------
        ' コンストラクタ
        '----------------------------------------------------------------------
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' There is no Inherits clause, so this is Object's constructor. Both members are
            ' created next, so Copy and Equals never meet Nothing on a fresh instance.
            MyBase.New()

            'インスタンス生成
            Report = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.NetworkFax.CReport
            NetworkFaxSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.NetworkFax.CNetworkFaxSetting

        End Sub

        '----------------------------------------------------------------------
        ' メソッド：複製
        '----------------------------------------------------------------------
        ''' <summary>
        ''' 複製を生成します。
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks>複製されたインスタンスを返します。</remarks>
        Public Function Copy() As CNetworkFax
            ' The constructor's fresh Report and NetworkFaxSetting are replaced straight away
            ' below by copies of this instance's members.
            Copy = New CNetworkFax

            With Copy
                'レポート
                .Report = Me.Report.Copy
                'ネットワークファックス設定 
                .NetworkFaxSetting = Me.NetworkFaxSetting.Copy

            End With

        End Function

        '----------------------------------------------------------------------
        ' メソッド：比較
        '----------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CNetworkFax) As Boolean
            ' Starting at False makes each Exit Function return False, and only the final Return
            ' yields True.
            Equals = False
            ' objInfo must not be Nothing, since reading .Report from it would throw. If Report
            ' differs, NetworkFaxSetting is not checked.
            With objInfo
                'レポート
                If Not (Me.Report.Equals(.Report)) Then Exit Function
                'ネットワークファックス設定 
                If Not (Me.NetworkFaxSetting.Equals(.NetworkFaxSetting)) Then Exit Function
            End With

            Return True
        End Function
    End Class
End Namespace
