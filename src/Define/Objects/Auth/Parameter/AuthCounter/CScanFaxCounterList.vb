Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthCounter
    ''' <summary>
    ''' List of Scan/Fax Counter class
    ''' </summary>
    Public Class CScanFaxCounterList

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
        ''' Scan/Fax Counter of this list
        ''' </summary>
        Private myCounter As New CScanFaxCounter()
        ''' <summary>
        ''' Gets or sets Scan/Fax Counter of this list
        ''' </summary>
        Public Property Counter() As CScanFaxCounter
            Get
                Return myCounter
            End Get
            Set(ByVal Value As CScanFaxCounter)
                ' Nothing is accepted here, but Copy and Equals then call into Counter and throw a
                ' NullReferenceException.
                myCounter = Value
            End Set
        End Property

        ''' <summary>
        ''' Copy this CScanFaxCounterList to another Instance
        ''' </summary>
        ''' <returns>Instance of new CScanFaxCounterList copy from this</returns>
        Public Function Copy() As CScanFaxCounterList
            Dim objNew As New CScanFaxCounterList()
            With objNew
                .ArraySize = ArraySize
                ' ArraySize is assigned as is. Counter goes through CScanFaxCounter.Copy, so the
                ' new list holds its own counter object.
                .Counter = Counter.Copy()
            End With
            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CScanFaxCounterList Instance
        ''' </summary>
        ''' <param name="objInfo">CScanFaxCounterList Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CScanFaxCounterList) As Boolean
            ' objInfo must not be Nothing. This overload is chosen only for a CScanFaxCounterList
            ' argument. A call typed as Object goes to Object.Equals.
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
