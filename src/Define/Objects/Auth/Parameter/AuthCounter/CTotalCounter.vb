Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthCounter
    ''' <summary>
    ''' Total Counter class
    ''' </summary>
    Public Class CTotalCounter

        ''' <summary>
        ''' Counter Type
        ''' </summary>
        Private myCounterType As New CDefineItem()
        ''' <summary>
        ''' Gets or sets Counter Type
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
        ''' Gets or sets Total Counter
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
        ''' Copy this CTotalCounter to another Instance
        ''' </summary>
        ''' <returns>Instance of new CTotalCounter copy from this</returns>
        Public Function Copy() As CTotalCounter
            Dim objNew As New CTotalCounter()
            With objNew
                ' Both items are assigned as is, not through a Copy. The new CTotalCounter is a
                ' separate object, so replacing one of its properties leaves this instance
                ' unchanged.
                .CounterType = CounterType
                .Count = Count
            End With
            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CTotalCounter Instance
        ''' </summary>
        ''' <param name="objInfo">CTotalCounter Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CTotalCounter) As Boolean
            ' objInfo must not be Nothing. Both CounterType and Count must match by
            ' CDefineItem.Equals. A field added to this class needs a check here and a line in
            ' Copy, or copies and comparisons will ignore it.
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
