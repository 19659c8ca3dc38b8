Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthCounter
    ''' <summary>
    ''' Total Size Counter class
    ''' </summary>
    Public Class CTotalSizeCounter

        ''' <summary>
        ''' Size Code
        ''' </summary>
        Dim mySizeCode As New CDefineItem
        ''' <summary>
        ''' Gets or sets Size Code
        ''' </summary>
        Public Property SizeCode() As CDefineItem
            Get
                Return mySizeCode
            End Get
            Set(ByVal value As CDefineItem)
                mySizeCode = value
            End Set
        End Property

        ''' <summary>
        ''' Count
        ''' </summary>
        Private myCount As New CDefineItem
        ''' <summary>
        ''' Gets or sets Count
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
        ''' Copy this CTotalSizeCounter to another Instance
        ''' </summary>
        ''' <returns>Instance of new CTotalSizeCounter copy from this</returns>
        Public Function Copy() As CTotalSizeCounter
            Dim objNew As New CTotalSizeCounter()
            With objNew
                ' SizeCode and Count are assigned as is, not through a Copy. The new object is
                ' separate, so replacing one of its properties leaves this one unchanged.
                .SizeCode = SizeCode
                .Count = Count
            End With

            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CTotalSizeCounter Instance
        ''' </summary>
        ''' <param name="objInfo">CTotalSizeCounter Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CTotalSizeCounter) As Boolean
            ' objInfo must not be Nothing. A counter with the same size code but a different count
            ' compares unequal, and so does the same count under another size code. Fields added
            ' to this class need a check here and a line in Copy.
            With objInfo
                If Not Me.SizeCode.Equals(.SizeCode) Then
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
