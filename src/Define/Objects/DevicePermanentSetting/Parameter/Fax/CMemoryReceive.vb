Option Strict On
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    ''' <summary>
    ''' Holds only the receive-on define.
    ''' </summary>
    Public Class CMemoryReceive
#Region "Properties"
        ' Receive On define
        Private myReceiveOn As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ReceiveOn() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myReceiveOn
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myReceiveOn = value
            End Set
        End Property
#End Region
  
#Region "Methods"
        ''' <summary>
        ''' Copy function of class
        ''' </summary>
        ''' <returns>New item of the class</returns>
        ''' <remarks>New item content the old item's content</remarks>
        Public Function Copy() As CMemoryReceive

            Dim result As New CMemoryReceive
            With result
                ' Assigned as is. Replacing ReceiveOn on the copy leaves the source unchanged.
                .ReceiveOn = Me.ReceiveOn

            End With

            Return result
        End Function

        ''' <summary>
        '''  Compare function of class
        ''' </summary>
        ''' <param name="objInfo">Item to compare</param>
        ''' <returns>True : Equal</returns>
        ''' <remarks>Both item are the same</remarks>
        Public Function Equals(ByVal objInfo As CMemoryReceive) As Boolean
            ' objInfo must not be Nothing. With one member, the result is just ReceiveOn.Equals of
            ' the two.
            With objInfo
                If Not ReceiveOn.Equals(.ReceiveOn) Then Return False
            End With

            Return True
        End Function
#End Region
    End Class
End Namespace
