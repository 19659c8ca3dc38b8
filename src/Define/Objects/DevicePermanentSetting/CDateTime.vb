' Groups a CTime and a CSummerTime into the date and time part of the permanent settings, copying
' and comparing them as a pair. The Imports let both nested types be named without their
' namespaces.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.DateTime
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.System

Namespace Define.Objects.DevicePermanentSetting
    ''' <summary>
    ''' iscコマンドの個別受信値（PermanentSetting）を格納する情報クラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CDateTime

        '/*****************************************************************************/
        Private myTime As CTime
        Private mySummerTime As CSummerTime

        '/*****************************************************************************/
        Public Property Time() As CTime
            Set(value As CTime)
                myTime = value
            End Set
            Get
                Return myTime
            End Get
        End Property

        Public Property SummerTime() As CSummerTime
            Set(value As CSummerTime)
                mySummerTime = value
            End Set
            Get
                Return mySummerTime
            End Get
        End Property

        '/*****************************************************************************/
        Public Sub New()

            ' Both members start as new objects so Copy and Equals can call into them without
            ' Nothing checks.
            myTime = New CTime
            mySummerTime = New CSummerTime

        End Sub

        '/*****************************************************************************/
        Public Function Copy() As CDateTime

            Dim wkNewInfo As CDateTime

            wkNewInfo = New CDateTime

            With wkNewInfo
                ' Both members are duplicated through their own Copy methods, so this class adds
                ' no copying logic of its own.
                .Time = Me.Time.Copy()
                .SummerTime = Me.SummerTime.Copy()
            End With

            Return wkNewInfo

        End Function

        '/*****************************************************************************/
        Public Overloads Function Equals(ByVal objInfo As CDateTime) As Boolean

            With objInfo
                ' objInfo and both members must be non-Nothing; Time is compared first, and
                ' SummerTime is only checked when Time matches.
                If Not (Me.Time.Equals(.Time)) Then Return False
                If Not (Me.SummerTime.Equals(.SummerTime)) Then Return False
            End With

            Return True

        End Function

    End Class
End Namespace
