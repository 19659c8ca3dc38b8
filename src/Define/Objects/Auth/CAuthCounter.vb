Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth

    ''' <summary>
    ''' ユーザー別カウンターの定義
    ''' </summary>
    Public Class CAuthCounter

        ''' <summary>
        ''' Two scalar definitions followed by five counter-list objects, each created per instance
        ''' so no two CAuthCounter objects share them.
        ''' </summary>
        Public Property AuthNo As New CDefineItem
        Public Property UserType As New CDefineItem
        Public Property TotalCounterList As New Parameter.AuthCounter.CTotalCounterList
        Public Property CopyCounterList As New Parameter.AuthCounter.CCopyCounterList
        Public Property PrintCounterList As New Parameter.AuthCounter.CPrintCounterList
        Public Property ScanFaxCounterList As New Parameter.AuthCounter.CScanFaxCounterList
        Public Property TotalSizeCounterList As New Parameter.AuthCounter.CTotalSizeCounterList

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CAuthCounter
        '------------------------------------------------------------------------------
        Public Function Copy() As CAuthCounter

            ' The clone starts with its own new members, each of which is then replaced by a copy
            ' of this object's matching member.
            Dim objReturn As New CAuthCounter
            With objReturn
                .AuthNo = Me.AuthNo.Copy()
                .UserType = Me.UserType.Copy()
                ' Each counter list is copied through its own Copy, so the clone's lists are
                ' separate objects from this object's lists.
                .TotalCounterList = Me.TotalCounterList.Copy()
                .CopyCounterList = Me.CopyCounterList.Copy()
                .PrintCounterList = Me.PrintCounterList.Copy()
                .ScanFaxCounterList = Me.ScanFaxCounterList.Copy()
                ' The size counter list is copied last; the order of these assignments has no
                ' effect on the result.
                .TotalSizeCounterList = Me.TotalSizeCounterList.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
