Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthCounter
    ''' <summary>
    ''' List Of Print Counter class
    ''' </summary>
    Public Class CPrintCounterList
        ''' <summary>
        ''' Array Size
        ''' </summary>
        Dim myArraySize As New CDefineItem
        ''' <summary>
        ''' Gets or sets Array Size
        ''' </summary>
        Public Property ArraySize() As CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal value As CDefineItem)
                myArraySize = value
            End Set
        End Property

        ''' <summary>
        ''' Counter of this list
        ''' </summary>
        Private myCounter As New CPrintCounter()
        ''' <summary>
        ''' Gets or sets Counter Info
        ''' </summary>
        Public Property Counter() As CPrintCounter
            Get
                Return myCounter
            End Get
            Set(ByVal Value As CPrintCounter)
                ' Nothing is accepted here, but Copy and Equals then call into Counter and throw a
                ' NullReferenceException.
                myCounter = Value
            End Set
        End Property

        ''' <summary>
        ''' Copy this CPrintCounterList to another Instance
        ''' </summary>
        ''' <returns>Instance of new CPrintCounterList copy from this</returns>
        Public Function Copy() As CPrintCounterList
            Dim objNew As New CPrintCounterList()
            With objNew
                .ArraySize = ArraySize
                ' ArraySize is assigned as is. Counter is taken through CPrintCounter.Copy rather
                ' than handed over directly.
                .Counter = Counter.Copy
            End With

            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CPrintCounterList Instance
        ''' </summary>
        ''' <param name="objInfo">CPrintCounterList Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CPrintCounterList) As Boolean
            ' objInfo must not be Nothing. This overload is chosen only for a CPrintCounterList
            ' argument. A call typed as Object goes to Object.Equals.
            With objInfo
                If Not Me.ArraySize.Equals(.ArraySize) Then
                    Return False
                End If
                ' Reached only when ArraySize matched. CPrintCounter.Equals decides what counts as
                ' equal inside the counter.
                If Not Me.Counter.Equals(.Counter) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
