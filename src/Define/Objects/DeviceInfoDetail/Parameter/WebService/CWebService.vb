' Holds the general web service settings: three flat CDefineItem entries for SSL, friendly name
' and publication service, plus a nested CVerificationStrength object. Equals compares all four
' members alike through their own Equals, while Copy passes the flat items across unchanged and
' duplicates only the nested object.
Imports System

Namespace Define.Objects.DeviceInfoDetail.Parameter.WebService

    Public Class CWebService
        '/*****************************************************************************/

        Private myEnableSsl As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myFriendlyName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myPublicationService As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myVerificationStrength As CVerificationStrength

        Public Property EnableSsl() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnableSsl = value
            End Set
            Get
                Return myEnableSsl
            End Get
        End Property

        Public Property FriendlyName() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myFriendlyName = value
            End Set
            Get
                Return myFriendlyName
            End Get
        End Property

        Public Property PublicationService() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myPublicationService = value
            End Set
            Get
                Return myPublicationService
            End Get
        End Property

        Public Property VerificationStrength() As CVerificationStrength
            Set(value As CVerificationStrength)
                myVerificationStrength = value
            End Set
            Get
                Return myVerificationStrength
            End Get
        End Property

        ''' <summary>
        ''' Every field, including the nested CVerificationStrength, starts as a new instance, so no
        ''' member is Nothing after construction.
        ''' </summary>
        Public Sub New()
            myEnableSsl = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myFriendlyName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myPublicationService = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myVerificationStrength = New CVerificationStrength
        End Sub

        ''' <summary>
        ''' The three CDefineItem entries are assigned as is, while VerificationStrength is replaced
        ''' with the result of its own Copy, so the nested object is duplicated by its own rules
        ''' rather than by this class.
        ''' </summary>
        Public Function Copy() As CWebService
            Dim wkNewInfo As New CWebService

            With wkNewInfo
                .EnableSsl = Me.EnableSsl
                .FriendlyName = Me.FriendlyName
                .PublicationService = Me.PublicationService
                .VerificationStrength = Me.VerificationStrength.Copy()
            End With

            Return wkNewInfo
        End Function

        ''' <summary>
        ''' Only used when the argument is statically a CWebService; objInfo and every member on
        ''' both sides must be non-Nothing or the checks throw NullReferenceException.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CWebService) As Boolean
            With objInfo
                ' Returns at the first unequal member in field order, so VerificationStrength is
                ' compared last and only after the three flat items have matched.
                If Not Me.EnableSsl.Equals(.EnableSsl) Then
                    Return False
                End If
                If Not Me.FriendlyName.Equals(.FriendlyName) Then
                    Return False
                End If
                If Not Me.PublicationService.Equals(.PublicationService) Then
                    Return False
                End If
                If Not Me.VerificationStrength.Equals(.VerificationStrength) Then
                    Return False
                End If
            End With
            ' True only when all four members matched.
            Return True
        End Function

        '/*****************************************************************************/
    End Class

End Namespace
