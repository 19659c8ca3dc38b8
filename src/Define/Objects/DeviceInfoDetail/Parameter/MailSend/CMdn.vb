' Holds the two CDefineItem values Enable and MdnTo and supports copying them and comparing them
' item by item, with no nested objects.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailSend
Public Class CMdn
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

    Private myMdnTo As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property MdnTo() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myMdnTo
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myMdnTo = value
        End Set
    End Property
#End Region
#Region "Method"
    ''' <summary>
    ''' Both items are assigned onto the new instance without a Copy call, so whether the result
    ''' shares them with Me rests on CDefineItem.
    ''' </summary>
    Public Function Copy() As CMdn
        Dim objTemp As New CMdn()
        With objTemp
            .Enable = Me.Enable
            .MdnTo = Me.MdnTo
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Returns False as soon as Enable, and then MdnTo, differ by CDefineItem.Equals, and returns
    ''' True only when both match. A Nothing argument raises NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CMdn) As Boolean
        With objInfo
            If Me.Enable.Equals(.Enable) = False Then Return False
            If Me.MdnTo.Equals(.MdnTo) = False Then Return False
        End With
        Return True
    End Function
#End Region
End Class
End Namespace
