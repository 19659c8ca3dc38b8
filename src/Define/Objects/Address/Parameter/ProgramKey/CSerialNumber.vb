' Wraps a single Enable item, with Copy and Equals that each touch only that item.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
#Region "CSerialNumber"
    Public Class CSerialNumber
#Region "Constructor"
        Public Sub New()
        End Sub
#End Region

#Region "Properties"
        Public Property Enable As New CDefineItem
#End Region

#Region "Methods"
        ''' <summary>
        ''' The copy receives the Enable item by assignment rather than through a Copy() call.
        ''' </summary>
        Public Function Copy() As CSerialNumber
            Dim serialNumber As New CSerialNumber
            With serialNumber
                .Enable = Me.Enable
            End With
            Return serialNumber
        End Function

        ''' <summary>
        ''' Equality depends solely on Enable.Equals; Nothing as argument throws
        ''' NullReferenceException.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CSerialNumber) As Boolean
            With objInfo
                If Not Me.Enable.Equals(.Enable) Then Return False
            End With
            Return True
        End Function
#End Region
    End Class
#End Region
End Namespace
