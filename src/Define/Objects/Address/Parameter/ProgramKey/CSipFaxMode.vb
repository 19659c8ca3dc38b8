' Stores the phone number item of a SIP fax destination, with Copy and Equals that handle only
' that item.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
#Region "CSipFaxMode"
    Public Class CSipFaxMode
        Public Sub New()
        End Sub

        Public Property PhoneNumber As New CDefineItem

        ''' <summary>
        ''' PhoneNumber is assigned as-is to the new instance.
        ''' </summary>
        Public Function Copy() As CSipFaxMode
            Dim sipFax As New CSipFaxMode
            With sipFax
                .PhoneNumber = Me.PhoneNumber
            End With
            Return sipFax
        End Function

        ''' <summary>
        ''' Nothing as argument throws NullReferenceException on the PhoneNumber access.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CSipFaxMode) As Boolean
            With objInfo
                If Not Me.PhoneNumber.Equals(.PhoneNumber) Then Return False
            End With
            Return True
        End Function
    End Class
#End Region
End Namespace
