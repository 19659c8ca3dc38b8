Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Auth.Parameter.AuthSetting
    ''' <summary>
    ''' Active Directory Ticket class
    ''' </summary>
    Public Class CActiveDirectoryTicket
        ''' <summary>
        ''' Reusable Time
        ''' </summary>
        Private myReusableTime As New CDefineItem
        ''' <summary>
        ''' Gets or sets Reusable Time
        ''' </summary>
        Public Property ReusableTime() As CDefineItem
            Get
                Return myReusableTime
            End Get
            Set(ByVal value As CDefineItem)
                myReusableTime = value
            End Set
        End Property

        ''' <summary>
        ''' Copy this CActiveDirectoryTicket to another Instance
        ''' </summary>
        ''' <returns>Instance of new CActiveDirectoryTicket copy from this</returns>
        Public Function Copy() As CActiveDirectoryTicket
            Dim objNew As New CActiveDirectoryTicket()
            With objNew
                ' ReusableTime is assigned as is, not through a Copy. Replacing it on the new
                ' object leaves this one unchanged.
                .ReusableTime = ReusableTime
            End With
            Return objNew
        End Function

        ''' <summary>
        ''' Compare information of 2 CActiveDirectoryTicket Instance
        ''' </summary>
        ''' <param name="objInfo">CActiveDirectoryTicket Instance</param>
        ''' <returns>
        ''' True: Equals with this instance
        ''' False: Not equal
        ''' </returns>
        Public Overloads Function Equals(ByVal objInfo As CActiveDirectoryTicket) As Boolean
            ' objInfo must not be Nothing. Equality rests on ReusableTime alone, so any field
            ' added to this class needs a check here and a line in Copy.
            With objInfo
                If Not Me.ReusableTime.Equals(.ReusableTime) Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class
End Namespace
