' Holds a device's fax settings as fifteen sub-objects, one per settings area, such as sender,
' circuit parameters, PBX, report, forwarding and multi-line settings. The constructor fills every
' property with a new instance, so Copy and Equals can call into each member without checking for
' Nothing. Copy builds a new CFax and then replaces each member with the result of that member's
' own Copy. Equals walks the same fifteen members in the same order and stops at the first one
' whose own Equals reports a difference.
Namespace Define.Objects.DevicePermanentSetting

    ''' <summary>
    ''' Adding a settings area means adding the property here and a matching line in New, Copy and
    ''' Equals. A member left out of Copy keeps the fresh instance from New. A member left out of
    ''' Equals is ignored when two instances are compared.
    ''' </summary>
    Public Class CFax
        '----------------------------------------------------------------------
        ' プロパティ
        '----------------------------------------------------------------------
        ''' <summary>
        ''' ファックスID
        ''' </summary>
        Public Property FaxID As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CFaxID
        ''' <summary>
        ''' ファックス送信者
        ''' </summary>
        Public Property FaxSender As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CFaxSender
        ''' <summary>
        ''' 案内
        ''' </summary>
        Public Property Information As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CInformation
        ''' <summary>
        ''' 回線パラメータ
        ''' </summary>
        Public Property CircuitParameter As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CFaxCircuitParameter
        ''' <summary>
        ''' 送受信モード
        ''' </summary>
        Public Property SendReceiveMode As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CSendReceiveMode
        ''' <summary>
        ''' PBX
        ''' </summary>
        Public Property Pbx As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CPbx
        ''' <summary>
        ''' レポート
        ''' </summary>
        Public Property Report As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CReport
        ''' <summary>
        ''' ファックスファンクション情報
        ''' </summary>
        Public Property FunctionInfo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CFaxFunctionInfo
        ''' <summary>
        ''' 転送
        ''' </summary>
        Public Property Forwarding As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CForwarding
        ''' <summary>
        ''' 直接ダイアルイン
        ''' </summary>
        Public Property DialIn As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CDialIn
        ''' <summary>
        ''' リモートオン
        ''' </summary>
        Public Property RemoteOn As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CRemoteOn
        ''' <summary>
        ''' メモリ受信
        ''' </summary>
        Public Property MemoryReceive As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CMemoryReceive
        ''' <summary>
        ''' 再送
        ''' </summary>
        Public Property Resend As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CResend
        ''' <summary>
        ''' 受信クローズ
        ''' </summary>
        Public Property CloseReceive As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CCloseReceive
        ''' <summary>
        ''' マルチライン設定 
        ''' </summary>
        Public Property MultiLinesSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CMultiLinesSetting
        '----------------------------------------------------------------------
        ' コンストラクタ
        '----------------------------------------------------------------------
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' CFax has no Inherits clause, so this runs the Object constructor, and the real setup
            ' is the member creation below.
            MyBase.New()

            'インスタンス生成
            FaxID = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CFaxID
            FaxSender = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CFaxSender
            Information = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CInformation
            CircuitParameter = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CFaxCircuitParameter
            SendReceiveMode = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CSendReceiveMode
            Pbx = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CPbx
            Report = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CReport
            FunctionInfo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CFaxFunctionInfo
            Forwarding = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CForwarding
            DialIn = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CDialIn
            RemoteOn = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CRemoteOn
            MemoryReceive = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CMemoryReceive
            Resend = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CResend
            CloseReceive = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CCloseReceive
            MultiLinesSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CMultiLinesSetting

        End Sub

        '----------------------------------------------------------------------
        ' メソッド：複製
        '----------------------------------------------------------------------
        ''' <summary>
        ''' 複製を生成します。
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks>複製されたインスタンスを返します。</remarks>
        Public Function Copy() As CFax
            ' Assigning to the function name sets the return value. New CFax first fills every
            ' member with a fresh instance, and the block below overwrites all fifteen of them, so
            ' nothing made by the constructor survives in the result.
            Copy = New CFax

            ' Each member is duplicated through its own Copy method, so how independent the
            ' returned object is from this one depends on those methods. Every member of Me must
            ' be non-Nothing, or the Copy call on it throws and no result is returned.
            With Copy
                'ファックスID
                .FaxID = Me.FaxID.Copy
                'ファックス送信者
                .FaxSender = Me.FaxSender.Copy
                '案内
                .Information = Me.Information.Copy
                '回線パラメータ
                .CircuitParameter = Me.CircuitParameter.Copy
                '送受信モード
                .SendReceiveMode = Me.SendReceiveMode.Copy
                'PBX
                .Pbx = Me.Pbx.Copy
                'レポート
                .Report = Me.Report.Copy
                'ファックスファンクション情報
                .FunctionInfo = Me.FunctionInfo.Copy
                '転送
                .Forwarding = Me.Forwarding.Copy
                '直接ダイアルイン
                .DialIn = Me.DialIn.Copy
                'リモートオン
                .RemoteOn = Me.RemoteOn.Copy
                'メモリ受信
                .MemoryReceive = Me.MemoryReceive.Copy
                '再送
                .Resend = Me.Resend.Copy
                '受信クローズ
                .CloseReceive = Me.CloseReceive.Copy
                'マルチライン設定
                .MultiLinesSetting = Me.MultiLinesSetting.Copy


            End With


        End Function

        '----------------------------------------------------------------------
        ' メソッド：比較
        '----------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CFax) As Boolean
            ' Starting at False means every Exit Function below returns False, and only reaching
            ' the final Return gives True. Each member's own Equals decides what counts as equal,
            ' so this result is only as strict as those methods.
            Equals = False
            ' objInfo must not be Nothing, because the first .FaxID read would throw. The checks
            ' run in declaration order and stop at the first mismatch. For example, when only
            ' Report differs, the six checks from FaxID to Pbx pass, Report fails, and the
            ' remaining eight members are never compared.
            With objInfo
                'ファックスID
                If Not (Me.FaxID.Equals(.FaxID)) Then Exit Function
                'ファックス送信者
                If Not (Me.FaxSender.Equals(.FaxSender)) Then Exit Function
                '案内
                If Not (Me.Information.Equals(.Information)) Then Exit Function
                '回線パラメータ
                If Not (Me.CircuitParameter.Equals(.CircuitParameter)) Then Exit Function
                '送受信モード
                If Not (Me.SendReceiveMode.Equals(.SendReceiveMode)) Then Exit Function
                'PBX
                If Not (Me.Pbx.Equals(.Pbx)) Then Exit Function
                'レポート
                If Not (Me.Report.Equals(.Report)) Then Exit Function
                'ファックスファンクション情報
                If Not (Me.FunctionInfo.Equals(.FunctionInfo)) Then Exit Function
                '転送
                If Not (Me.Forwarding.Equals(.Forwarding)) Then Exit Function
                '直接ダイアルイン
                If Not (Me.DialIn.Equals(.DialIn)) Then Exit Function
                'リモートオン
                If Not (Me.RemoteOn.Equals(.RemoteOn)) Then Exit Function
                'メモリ受信
                If Not (Me.MemoryReceive.Equals(.MemoryReceive)) Then Exit Function
                '再送
                If Not (Me.Resend.Equals(.Resend)) Then Exit Function
                '受信クローズ
                If Not (Me.CloseReceive.Equals(.CloseReceive)) Then Exit Function
                'マルチライン設定
                If Not (Me.MultiLinesSetting.Equals(.MultiLinesSetting)) Then Exit Function
            End With

            ' Reached only when all fifteen member comparisons succeeded.
            Return True
        End Function
    End Class
End Namespace
