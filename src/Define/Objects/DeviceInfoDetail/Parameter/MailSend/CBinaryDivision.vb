' Carries two CDefineItem values, Enable and DivisionSize, and supports copying and comparing
' them. There are no nested objects, so Copy only assigns the two items onto a new instance and
' Equals only compares those two.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailSend
Public Class CBinaryDivision
#Region "Define"
    Private myEnable As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myEnable
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myEnable = value
        End Set
    End Property

    Private myDivisionSize As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property DivisionSize() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myDivisionSize
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myDivisionSize = value
        End Set
    End Property
#End Region
#Region "Method"
    ''' <summary>
    ''' The new instance's initializers create two CDefineItem objects that the assignments then
    ''' replace. No Copy is called on the items.
    ''' </summary>
    Public Function Copy() As CBinaryDivision
        Dim objTemp As New CBinaryDivision()
        With objTemp
            .Enable = Me.Enable
            .DivisionSize = Me.DivisionSize
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Enable is checked first, so a pair that differs in both items returns False without reaching
    ''' DivisionSize. Nothing as objInfo raises NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CBinaryDivision) As Boolean
        With objInfo
            If Me.Enable.Equals(.Enable) = False Then Return False
            If Me.DivisionSize.Equals(.DivisionSize) = False Then Return False
        End With
        Return True
    End Function
#End Region
End Class
End Namespace
