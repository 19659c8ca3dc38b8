Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthCounter
    ''' <summary>
    ''' Scan/Fax Counter class
    ''' </summary>
    Public Class CScanFaxCounter

        ''' <summary>
        ''' Counter Type
        ''' </summary>
        Private myCounterType As New CDefineItem()
        ''' <summary>
        ''' Gets or sets Counter type
        ''' </summary>
        Public Property CounterType() As CDefineItem
            Get
                Return myCounterType
            End Get
            Set(ByVal Value As CDefineItem)
                myCounterType = Value
            End Set
        End Property

        ''' <summary>
        ''' Count
        ''' </summary>
        Private myCount As New CDefineItem()
        ''' <summary>
        ''' Gets or sets Scan/Fax Counter
        ''' </summary>
        Public Property Count() As CDefineItem
            Get
                Return myCount
            End Get
            Set(ByVal Value As CDefineItem)
                myCount = Value
            End Set
        End Property

        ''' <summary>
        ''' Copy this CScanFaxCounter to another Instance
        ''' </summary>
        ''' <returns>Instance of new CScanFaxCounter copy from this</returns>
        Public Function Copy() As CScanFaxCounter
            Dim objNew As New CScanFaxCounter()
            With objNew
                ' CounterType and Count are assigned as is, not through a Copy. The new
                ' CScanFaxCounter is a separate object, so replacing its properties leaves this
                ' one unchanged.
                .CounterType = CounterType
                .Count = Count
            End With
            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CScanFaxCounter Instance
        ''' </summary>
        ''' <param name="objInfo">CScanFaxCounter Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CScanFaxCounter) As Boolean
            ' objInfo must not be Nothing. Two counters match only when both CounterType and Count
            ' match, so the same count under another counter type compares unequal. Keep these
            ' checks in step with the fields assigned in Copy.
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
    End Class
End Namespace
