' Holds a copy counter as a pair of a counter type and a value, plus a list wrapper that pairs an
' array size with one such counter. Each class has a Copy that rebuilds it from its members, and
' an Equals overload that compares the same members in the same order. The list delegates to the
' counter's own Copy and Equals.
Namespace Define.Objects.Auth.Parameter.AuthCounter
    Public Class CCopyCounter
#Region " Property "
        '   カウンター種別
        Public Property CounterType As New Objects.Defines.Parameter.CDefineItem
        ' カウンター値
        Public Property Count As New Objects.Defines.Parameter.CDefineItem
#End Region '" Property "

#Region " Method "

        Public Function Copy() As CCopyCounter
            Dim ret As New CCopyCounter
            With ret
                .CounterType = Me.CounterType
                .Count = Me.Count
            End With
            Return ret
        End Function

        ''' <summary>
        '''比較
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CCopyCounter) As Boolean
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

    ''' <summary>
    ''' ArraySize is stored as its own item. Nothing in this class ties it to Counter, which holds a
    ''' single CCopyCounter.
    ''' </summary>
    Public Class CCopyCounterList
        ' 配列数
        Public Property ArraySize As New Objects.Defines.Parameter.CDefineItem
        ' カウンター
        Public Property Counter As New CCopyCounter

        Public Function Copy() As CCopyCounterList
            Dim ret As New CCopyCounterList
            With ret
                .ArraySize = Me.ArraySize
                .Counter = Me.Counter.Copy
            End With
            Return ret
        End Function

        ''' <summary>
        '''比較
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CCopyCounterList) As Boolean
            ' ArraySize is compared first, so the counter is compared only when the sizes match.
            With objInfo
                If Not Me.ArraySize.Equals(.ArraySize) Then
                    Return False
                End If
                If Not Me.Counter.Equals(.Counter) Then
                    Return False
                End If
            End With
            Return True
        End Function

    End Class
End Namespace
