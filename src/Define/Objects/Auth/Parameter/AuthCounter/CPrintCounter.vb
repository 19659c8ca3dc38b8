' Holds one print counter as a counter type item and a count item. Copy builds a new instance from
' both items, and Equals requires both to match.
Namespace Define.Objects.Auth.Parameter.AuthCounter
    Public Class CPrintCounter
#Region " Property "
        '   カウンター種別
        Public Property CounterType As New Objects.Defines.Parameter.CDefineItem
        ' カウンター値
        Public Property Count As New Objects.Defines.Parameter.CDefineItem

#End Region '" Property "

#Region " Method "

        ''' <summary>
        ''' コピー
        ''' </summary>
        Public Function Copy() As CPrintCounter
            Dim ret As New CPrintCounter
            With ret
                .CounterType = Me.CounterType
                .Count = Me.Count
            End With
            Return ret
        End Function

        ''' <summary>
        '''比較
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CPrintCounter) As Boolean
            ' Declared Overloads, not Overrides, so only a call whose argument is typed as
            ' CPrintCounter reaches this check. objInfo must not be Nothing.
            With objInfo
                If Not Me.CounterType.Equals(.CounterType) Then
                    Return False
                End If
                If Not Me.Count.Equals(.Count) Then
                    Return False
                End If
            End With
            Return True
        End Function
#End Region
    End Class

End Namespace
