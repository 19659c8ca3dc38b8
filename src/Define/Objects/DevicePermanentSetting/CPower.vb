' Holds a device's power settings: low-power and sleep-mode sub-objects plus a CDefineItem for the
' power-save key setting. The constructor creates all three, so none starts as Nothing. Copy
' builds a new CPower from this instance's members, and Equals compares the three in declaration
' order, returning False at the first difference.
Namespace Define.Objects.DevicePermanentSetting

    Public Class CPower
        '----------------------------------------------------------------------
        ' プロパティ
        '----------------------------------------------------------------------
        ''' <summary>
        ''' 低電力
        ''' </summary>
        Public Property LowPower As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Power.CLowPower
        ''' <summary>
        ''' スリープモード
        ''' </summary>
        Public Property SleepMode As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Power.CSleepMode
        ''' <summary>
        ''' 省電力キー設定
        ''' </summary>
        Public Property SavePowerKey As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        '----------------------------------------------------------------------
        ' コンストラクタ
        '----------------------------------------------------------------------
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' There is no Inherits clause, so Object's constructor runs. Each of the three members
            ' is created afterwards, so a fresh CPower never holds Nothing.
            MyBase.New()

            'インスタンス生成
            LowPower = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Power.CLowPower
            SleepMode = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.Power.CSleepMode
            SavePowerKey = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        End Sub

        '----------------------------------------------------------------------
        ' メソッド：複製
        '----------------------------------------------------------------------
        ''' <summary>
        ''' 複製を生成します。
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks>複製されたインスタンスを返します。</remarks>
        Public Function Copy() As CPower
            ' The members the constructor gives the new instance are overwritten below with values
            ' taken from this instance.
            Copy = New CPower

            ' Members are filled in declaration order. Each right-hand side reads from Me, so
            ' every member of this instance must be non-Nothing, or the copy throws.
            With Copy
                '低電力
                .LowPower = Me.LowPower.Copy
                'スリープモード
                .SleepMode = Me.SleepMode.Copy
                '省電力キー設定
                .SavePowerKey = Me.SavePowerKey

            End With

        End Function

        '----------------------------------------------------------------------
        ' メソッド：比較
        '----------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CPower) As Boolean
            ' Starts as False so that each Exit Function returns False, and only the final Return
            ' yields True. What counts as equal is decided by each member's own Equals.
            Equals = False
            ' objInfo must not be Nothing. For example, if LowPower matches but SleepMode differs,
            ' the function returns False and SavePowerKey is never compared.
            With objInfo
                '低電力
                If Not (Me.LowPower.Equals(.LowPower)) Then Exit Function
                'スリープモード
                If Not (Me.SleepMode.Equals(.SleepMode)) Then Exit Function
                '省電力キー設定
                If Not (Me.SavePowerKey.Equals(.SavePowerKey)) Then Exit Function
            End With

            Return True
        End Function
    End Class
End Namespace
