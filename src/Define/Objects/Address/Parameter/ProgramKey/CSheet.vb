' Pairs a paper source item with a page item; Copy assigns both to a new instance and Equals
' requires both to match.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
#Region "CSheet"
    Public Class CSheet
        Public Property PaperSource As New CDefineItem
        Public Property Page As New CDefineItem
#Region "Constructor"
        Public Sub New()
        End Sub
#End Region

#Region "Methods"
        ''' <summary>
        ''' Neither item is passed through Copy(); both are assigned as-is.
        ''' </summary>
        Public Function Copy() As CSheet
            Dim newClass As New CSheet
            With newClass
                .PaperSource = Me.PaperSource
                .Page = Me.Page
            End With
            Return newClass
        End Function

        ''' <summary>
        ''' PaperSource is compared first, so a differing PaperSource returns False without checking
        ''' Page.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CSheet) As Boolean
            With objInfo
                If Not Me.PaperSource.Equals(.PaperSource) Then Return False
                If Not Me.Page.Equals(.Page) Then Return False
            End With
            Return True
        End Function
#End Region
    End Class
#End Region
End Namespace
