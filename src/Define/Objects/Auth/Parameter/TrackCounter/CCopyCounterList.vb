' Holds an array size item and one CCopyCounter, and copies and compares both. Copy passes the
' size item over as is, but gives the new list its own counter through CCopyCounter.Copy. Equals
' compares the size first and then delegates to the counter's typed Equals.
Namespace Define.Objects.Auth.Parameter.TrackCounter

    Public Class CCopyCounterList
        ''' <summary>
        ''' Array size item; no code here relates it to, or checks it against, the single Counter
        ''' held.
        ''' </summary>
        Private myArraySize As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myCounter As CCopyCounter

        '------------------------------------------------------------------------------------------------------------------------------------------
        ' 配列サイズ
        '------------------------------------------------------------------------------------------------------------------------------------------
        Public Property ArraySize() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myArraySize = Value
            End Set
        End Property

        '------------------------------------------------------------------------------------------------------------------------------------------
        ' カウンター
        '------------------------------------------------------------------------------------------------------------------------------------------
        Public Property Counter() As CCopyCounter
            Get
                Return myCounter
            End Get
            Set(ByVal Value As CCopyCounter)
                ' A stored Nothing makes Copy and Equals throw when they call into the counter.
                myCounter = Value
            End Set
        End Property

        Public Sub New()
            myArraySize = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem()
            ' Created so Copy and Equals can call into the counter without a check.
            myCounter = New CCopyCounter()

        End Sub


        '************************************************************************************************
        ' 機能 : コピー
        '
        ' 返り値 : 自クラスのコピー
        '
        ' 機能説明 : 自クラスのコピーを返す
        '
        ' 備考 : なし
        '************************************************************************************************
        Public Function Copy() As CCopyCounterList
            Dim objCopy As CCopyCounterList = New CCopyCounterList
            With objCopy
                .ArraySize = Me.ArraySize
                ' CCopyCounter.Copy creates a separate counter object, so later assignments to the
                ' copy's counter properties do not reach this list's counter.
                .Counter = Me.Counter.Copy
            End With
            Return objCopy
        End Function
        ''' <summary>
        ''' Typed overload; neither objInfo nor its Counter may be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CCopyCounterList) As Boolean
            With objInfo
                If Not Me.ArraySize.Equals(.ArraySize) Then
                    ' A differing size returns False before the counters are compared.
                    Return False
                End If
                If Not Me.Counter.Equals(.Counter) Then
                    ' Example: equal sizes but counters with different counts make
                    ' CCopyCounter.Equals return False, which comes back here.
                    Return False
                End If
            End With
            ' Size and counter both matched.
            Return True
        End Function
    End Class

End Namespace
