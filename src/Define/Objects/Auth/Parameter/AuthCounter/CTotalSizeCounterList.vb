Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthCounter
    ''' <summary>
    ''' List of Total Size Counter class
    ''' </summary>
    Public Class CTotalSizeCounterList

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
        ''' Total Size Counter of this list 
        ''' </summary>
        Private mySizeCounter As New CTotalSizeCounter()
        ''' <summary>
        ''' Gets or sets Size Counter of this list
        ''' </summary>
        Public Property SizeCounter() As CTotalSizeCounter
            Get
                Return mySizeCounter
            End Get
            Set(ByVal Value As CTotalSizeCounter)
                ' Nothing is accepted here, but Copy and Equals then call into SizeCounter and
                ' throw a NullReferenceException.
                mySizeCounter = Value
            End Set
        End Property

        ''' <summary>
        ''' Copy this CTotalSizeCounterList to another Instance
        ''' </summary>
        ''' <returns>Instance of new CTotalSizeCounterList copy from this</returns>
        Public Function Copy() As CTotalSizeCounterList
            Dim objNew As New CTotalSizeCounterList()
            With objNew
                .ArraySize = ArraySize
                ' Unlike ArraySize, SizeCounter is taken through its own Copy, so the new list
                ' holds a separate CTotalSizeCounter.
                .SizeCounter = SizeCounter.Copy
            End With

            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CTotalSizeCounterList Instance
        ''' </summary>
        ''' <param name="objInfo">CTotalSizeCounterList Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CTotalSizeCounterList) As Boolean
            ' objInfo must not be Nothing. This overload is chosen only for a
            ' CTotalSizeCounterList argument. A call typed as Object goes to Object.Equals
            ' instead.
            With objInfo
                If Not Me.ArraySize.Equals(.ArraySize) Then
                    Return False
                End If
                ' Reached only when ArraySize matched. The nested counter then compares its size
                ' code and count.
                If Not Me.SizeCounter.Equals(.SizeCounter) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
