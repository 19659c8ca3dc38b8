' Holds an hour and a minute as two definition items. Copy passes both items to a new object as
' they are. Equals compares Hour then Minute, returning False on the first mismatch. CTimer keeps
' one instance as its time value and copies it through Copy.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    Public Class CTimeAccessValue
#Region "Member Area"
        ''' <summary>
        ''' Both fields start as new items, so Hour and Minute return an object on a fresh instance.
        ''' </summary>
        Private myHour As New CDefineItem
        Private myMinute As New CDefineItem
#End Region

#Region "property"

        Public Property Hour() As CDefineItem
            Get
                Return Me.myHour
            End Get
            Set(ByVal value As CDefineItem)
                Me.myHour = value
            End Set
        End Property

        Public Property Minute() As CDefineItem
            Get
                Return Me.myMinute
            End Get
            Set(ByVal value As CDefineItem)
                Me.myMinute = value
            End Set
        End Property

#End Region

#Region "function area"

        Public Function Copy() As CTimeAccessValue
            Dim ret As New CTimeAccessValue()
            With ret
                .Hour = Me.Hour
                .Minute = Me.Minute
            End With
            Return ret
        End Function

        Public Overloads Function Equals(ByVal objInfo As CTimeAccessValue) As Boolean
            ' Returns True only when both Hour and Minute match. A Nothing argument raises
            ' NullReferenceException.
            With objInfo
                If Not Me.Hour.Equals(.Hour) Then
                    Return False
                End If
                If Not Me.Minute.Equals(.Minute) Then
                    Return False
                End If
            End With
            Return True
        End Function
#End Region

    End Class
End Namespace
