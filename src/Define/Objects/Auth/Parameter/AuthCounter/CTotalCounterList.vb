Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthCounter
    ''' <summary>
    ''' List of Total Counter class
    ''' </summary>
    Public Class CTotalCounterList

        ''' <summary>
        ''' Array Size
        ''' </summary>
        Private myArraySize As New CDefineItem()
        ''' <summary>
        ''' Gets or sets Array Size
        ''' </summary>
        Public Property ArraySize() As CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal Value As CDefineItem)
                myArraySize = Value
            End Set
        End Property

        ''' <summary>
        ''' Total Counter of this List
        ''' </summary>
        Private myCounter As New CTotalCounter()
        ''' <summary>
        ''' Gets or sets Total Counter of this List
        ''' </summary>
        Public Property Counter() As CTotalCounter
            Get
                Return myCounter
            End Get
            Set(ByVal Value As CTotalCounter)
                ' Nothing is accepted here, but Copy and Equals then call into Counter and throw a
                ' NullReferenceException.
                myCounter = Value
            End Set
        End Property

        ''' <summary>
        ''' Copy this CTotalCounterList to another Instance
        ''' </summary>
        ''' <returns>Instance of new CTotalCounterList copy from this</returns>
        Public Function Copy() As CTotalCounterList
            Dim objNew As New CTotalCounterList()
            With objNew
                ' ArraySize is assigned as is. Only Counter goes through its own Copy, so the new
                ' list gets a separate CTotalCounter.
                .ArraySize = ArraySize
                .Counter = Counter.Copy
            End With
            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CTotalCounterList Instance
        ''' </summary>
        ''' <param name="objInfo">CTotalCounterList Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CTotalCounterList) As Boolean
            ' objInfo must not be Nothing, since the first check reads its ArraySize. This
            ' overload is chosen only for a CTotalCounterList argument. A call typed as Object
            ' goes to Object.Equals.
            With objInfo
                If Not Me.ArraySize.Equals(.ArraySize) Then
                    Return False
                End If
                ' Reached only when ArraySize matched. The first differing field returns False.
                If Not Me.Counter.Equals(.Counter) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
