' Holds an ArraySize item together with a single CSheet; Copy duplicates the sheet through
' CSheet.Copy and Equals compares size, then sheet.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
#Region "CSheetList"
    Public Class CSheetList
        Public Property ArraySize As New CDefineItem
        Public Property Sheet As New CSheet

#Region "Constructor"
        Public Sub New()
        End Sub
#End Region

#Region "Methods"
        ''' <summary>
        ''' Only Sheet is copied through Copy(); ArraySize is assigned as-is.
        ''' </summary>
        Public Function Copy() As CSheetList
            Dim newClass As New CSheetList
            With newClass
                .ArraySize = Me.ArraySize
                .Sheet = Me.Sheet.Copy()
            End With
            Return newClass
        End Function

        ''' <summary>
        ''' Sheet equality is delegated to CSheet.Equals, which checks PaperSource and then Page.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CSheetList) As Boolean
            With objInfo
                If Not Me.ArraySize.Equals(.ArraySize) Then Return False
                If Not Me.Sheet.Equals(.Sheet) Then Return False
            End With
            Return True
        End Function
#End Region
    End Class
#End Region
End Namespace
