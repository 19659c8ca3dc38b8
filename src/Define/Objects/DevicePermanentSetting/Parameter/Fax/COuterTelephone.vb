' Holds two CDefineItem settings and gives them a copy and a comparison, both called from
' CFaxCircuitParameter's Copy and Equals. Copy passes the two items to a new instance as they are,
' and Equals compares Sound and then CallTime.
Option Strict On
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    Public Class COuterTelephone
#Region "Properties"
        ' Sound define
        Private mySound As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' No check is made on set, so Nothing can be stored, after which Equals throws at
        ''' Sound.Equals.
        ''' </summary>
        Public Property Sound() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return mySound
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                mySound = value
            End Set
        End Property

        ' Call Time define
        Private myCallTime As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property CallTime() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myCallTime
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myCallTime = value
            End Set
        End Property
#End Region

#Region "Methods"
        ''' <summary>
        ''' Copy function of class
        ''' </summary>
        ''' <returns>New item of the class</returns>
        ''' <remarks>New item content the old item's content</remarks>
        Public Function Copy() As COuterTelephone

            Dim result As New COuterTelephone
            With result
                ' No Copy is called on the items. Where CDefineItem is a class, the copy made for
                ' CFaxCircuitParameter.Copy shares them with the source.
                .Sound = Me.Sound
                .CallTime = Me.CallTime

            End With

            Return result
        End Function

        ''' <summary>
        '''  Compare function of class
        ''' </summary>
        ''' <param name="objInfo">Item to compare</param>
        ''' <returns>True : Equal</returns>
        ''' <remarks>Both item are the same</remarks>
        Public Function Equals(ByVal objInfo As COuterTelephone) As Boolean
            ' A Nothing objInfo raises a NullReferenceException when .Sound is read.
            With objInfo
                ' A Sound mismatch returns False without comparing CallTime.
                If Not Sound.Equals(.Sound) Then Return False
                If Not CallTime.Equals(.CallTime) Then Return False
            End With

            ' Reached only when both items matched.
            Return True
        End Function
#End Region
    End Class
End Namespace
