Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.WeeklyTimer

    ''' <summary>
    ''' 昼休みの定義
    ''' </summary>
    Public Class CLunchTime

        ''' <summary>
        ''' Every property starts with a new instance, so Copy can call Copy on each; setting any of
        ''' them to Nothing makes Copy throw.
        ''' </summary>
        Public Property Enable As New CDefineItem
        ''' <summary>
        ''' OnTime and OffTime are two separate CTimeOfDay objects, each with its own Hour and
        ''' Minute items.
        ''' </summary>
        Public Property OnTime As New CTimeOfDay
        Public Property OffTime As New CTimeOfDay

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CLunchTime
        '------------------------------------------------------------------------------
        Public Function Copy() As CLunchTime

            Dim objReturn As New CLunchTime
            With objReturn
                .Enable = Me.Enable.Copy()
                ' CTimeOfDay.Copy builds a new CTimeOfDay for each time, so changing the copy's
                ' OnTime or OffTime leaves the original's times untouched.
                .OnTime = Me.OnTime.Copy()
                .OffTime = Me.OffTime.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
