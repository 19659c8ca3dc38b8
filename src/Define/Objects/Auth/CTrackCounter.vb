' Groups the counters of one group, identified by a type item and an ID item, into per-function
' counter lists. Copy makes a new instance in which the two identifying items are assigned as they
' stand and each list is produced by its own Copy. Equals compares the same seven properties in
' the same order and returns False at the first difference. TotalSizeCounterList comes from the
' AuthCounter parameters, while the other lists come from the TrackCounter parameters.
Namespace Define.Objects.Auth
    Public Class CTrackCounter
#Region " Property "
        ' グループ種別
        Public Property TrackType As New Objects.Defines.Parameter.CDefineItem
        ' グループID
        Public Property TrackID As New Objects.Defines.Parameter.CDefineItem
        ' カウンター一覧
        Public Property TotalCounterList As New Parameter.TrackCounter.CTotalCounterList
        ' コピーカウンター一覧
        Public Property CopyCounterList As New Parameter.TrackCounter.CCopyCounterList
        ' プリントカウンター一覧
        Public Property PrintCounterList As New Parameter.TrackCounter.CPrintCounterList
        ' スキャンカウンター一覧
        Public Property ScanFaxCounterList As New Parameter.TrackCounter.CScanFaxCounterList
        ' 総送信ページ一覧
        Public Property TotalSizeCounterList As New Parameter.AuthCounter.CTotalSizeCounterList

#End Region '" Property "

#Region " Method "

        ''' <summary>
        '''コピー
        ''' </summary>
        Public Function Copy() As CTrackCounter
            Dim ret As New CTrackCounter
            With ret
                .TrackType = Me.TrackType
                .TrackID = Me.TrackID
                .TotalCounterList = Me.TotalCounterList.Copy
                .CopyCounterList = Me.CopyCounterList.Copy
                .PrintCounterList = Me.PrintCounterList.Copy
                .ScanFaxCounterList = Me.ScanFaxCounterList.Copy
                .TotalSizeCounterList = Me.TotalSizeCounterList.Copy
            End With
            Return ret
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CTrackCounter) As Boolean
            ' Declared Overloads rather than Overrides, so it is chosen only when the argument is
            ' typed as CTrackCounter. Calls made through an Object reference go to the inherited
            ' Object.Equals instead. objInfo must not be Nothing, because its members are read
            ' directly.
            With objInfo
                If Not Me.TrackType.Equals(.TrackType) Then Return False
                If Not Me.TrackID.Equals(.TrackID) Then Return False
                If Not Me.TotalCounterList.Equals(.TotalCounterList) Then Return False
                If Not Me.CopyCounterList.Equals(.CopyCounterList) Then Return False
                If Not Me.PrintCounterList.Equals(.PrintCounterList) Then Return False
                If Not Me.ScanFaxCounterList.Equals(.ScanFaxCounterList) Then Return False
                If Not Me.TotalSizeCounterList.Equals(.TotalSizeCounterList) Then Return False
            End With
            Return True
        End Function

#End Region
    End Class
End Namespace
