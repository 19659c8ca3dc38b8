' Pairs an enable item with a nested hour-and-minute value. Copy reuses the Enable item but
' duplicates the time value through CTimeAccessValue.Copy, so a copied timer's time can be changed
' without touching the source. Equals checks Enable first, then the time value.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CTimer
#Region "Member Area"
        Private myEnable As New CDefineItem
        ''' <summary>
        ''' Created with the instance, so TimeAccessValue is never Nothing unless a setter stores
        ''' Nothing.
        ''' </summary>
        Private myTimeAccessValue As New CTimeAccessValue
#End Region

#Region "property"

        Public Property Enable() As CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal value As CDefineItem)
                Me.myEnable = value
            End Set
        End Property

        Public Property TimeAccessValue() As CTimeAccessValue
            Get
                Return Me.myTimeAccessValue
            End Get
            Set(ByVal value As CTimeAccessValue)
                Me.myTimeAccessValue = value
            End Set
        End Property

#End Region

#Region "function area"

        Public Function Copy() As CTimer
            Dim ret As New CTimer()
            With ret
                .Enable = Me.Enable
                ' Without this Copy call the two timers would hold the same CTimeAccessValue
                ' object, and editing one time would edit both.
                .TimeAccessValue = Me.TimeAccessValue.Copy()
            End With
            Return ret
        End Function

        Public Overloads Function Equals(ByVal objInfo As CTimer) As Boolean
            ' Returns False at Enable without comparing the time when the flags differ. A Nothing
            ' argument raises NullReferenceException.
            With objInfo
                If Not Me.Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not Me.TimeAccessValue.Equals(.TimeAccessValue) Then
                    Return False
                End If
            End With
            Return True
        End Function
#End Region

    End Class
End Namespace
