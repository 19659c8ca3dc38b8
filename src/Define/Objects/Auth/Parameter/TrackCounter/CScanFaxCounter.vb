' Holds one scan/fax counter as a counter type item and a count item. The constructor creates
' both, Copy moves them to a new instance through the setters, and Equals compares type first and
' count second.
Namespace Define.Objects.Auth.Parameter.TrackCounter
    ''' <summary>
    ''' Used as the Counter of CScanFaxCounterList, which calls the Copy and Equals below.
    ''' </summary>
    Public Class CScanFaxCounter
        ''' <summary>
        ''' Counter type item, checked first by Equals.
        ''' </summary>
        Private myCounterType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myCount As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        '------------------------------------------------------------------------------------------------------------------------------------------
        ' カウンタ種別
        '------------------------------------------------------------------------------------------------------------------------------------------
        Public Property CounterType() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myCounterType
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' The setter does not reject Nothing; a stored Nothing makes Equals throw at
                ' CounterType.Equals.
                myCounterType = Value
            End Set
        End Property

        '------------------------------------------------------------------------------------------------------------------------------------------
        ' カウント
        '------------------------------------------------------------------------------------------------------------------------------------------
        Public Property Count() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myCount
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myCount = Value
            End Set
        End Property

        Public Sub New()
            myCounterType = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem()
            ' Creating both items here lets Equals run on a counter that has only been
            ' constructed.
            myCount = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem()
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
        Public Function Copy() As CScanFaxCounter
            Dim objCopy As CScanFaxCounter = New CScanFaxCounter
            With objCopy
                .CounterType = Me.CounterType
                ' Neither item goes through a Copy call; whether the copy shares them depends on
                ' CDefineItem.
                .Count = Me.Count
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Typed overload next to Object.Equals; objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CScanFaxCounter) As Boolean
            With objInfo
                If Not Me.CounterType.Equals(.CounterType) Then
                    ' Example: different counter types give False here, whatever the counts are.
                    Return False
                End If
                If Not Me.Count.Equals(.Count) Then
                    ' Reached once the types match; a differing count still gives False.
                    Return False
                End If
            End With
            ' Type and count both matched.
            Return True
        End Function

    End Class

End Namespace
