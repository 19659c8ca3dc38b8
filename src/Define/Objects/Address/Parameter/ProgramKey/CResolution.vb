' Holds one resolution setting made of a Dpi object and a type item; Copy builds a fresh holder
' from them and Equals compares them member by member.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
#Region "CResolution"
    Public Class CResolution
        Public Property Dpi As New CDpi
        Public Property Type As New CDefineItem
#Region "Constructor"
        Public Sub New()
        End Sub
#End Region

#Region "Methods"
        Public Function Copy() As CResolution
            Dim newClass As New CResolution
            With newClass
                ' Dpi is duplicated through its own Copy(), whereas Type is assigned as-is.
                .Dpi = Me.Dpi.Copy()
                .Type = Me.Type
            End With
            Return newClass
        End Function

        ''' <summary>
        ''' Passing Nothing throws NullReferenceException at the first member access.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CResolution) As Boolean
            With objInfo
                If Not Me.Dpi.Equals(.Dpi) Then Return False
                If Not Me.Type.Equals(.Type) Then Return False
            End With
            Return True
        End Function
#End Region
    End Class
#End Region
End Namespace
