' Groups five items keyed by resolution pair; Copy transfers each of them to a new instance and
' Equals requires all five to match.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
#Region "CResolutionCapability"
    Public Class CResolutionCapability
        Public Property Resol200_100 As New CDefineItem
        Public Property Resol200_200 As New CDefineItem
        Public Property Resol300_300 As New CDefineItem
        Public Property Resol400_400 As New CDefineItem
        Public Property Resol600_600 As New CDefineItem

        Public Sub New()
        End Sub

        ''' <summary>
        ''' None of the five items goes through a Copy() call; each is assigned as-is, so a member
        ''' added to the class must also be added here or the copy keeps the default item created by
        ''' its As New initializer.
        ''' </summary>
        Public Function Copy() As CResolutionCapability
            Dim newClass As New CResolutionCapability
            With newClass
                .Resol200_100 = Me.Resol200_100
                .Resol200_200 = Me.Resol200_200
                .Resol300_300 = Me.Resol300_300
                .Resol400_400 = Me.Resol400_400
                .Resol600_600 = Me.Resol600_600
            End With
            Return newClass
        End Function

        ''' <summary>
        ''' Stops at the first mismatch; e.g. instances differing only in Resol600_600 pass four
        ''' checks and return False on the fifth.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CResolutionCapability) As Boolean
            With objInfo
                If Not Me.Resol200_100.Equals(.Resol200_100) Then Return False
                If Not Me.Resol200_200.Equals(.Resol200_200) Then Return False
                If Not Me.Resol300_300.Equals(.Resol300_300) Then Return False
                If Not Me.Resol400_400.Equals(.Resol400_400) Then Return False
                If Not Me.Resol600_600.Equals(.Resol600_600) Then Return False
            End With
            Return True
        End Function
    End Class
#End Region
End Namespace
