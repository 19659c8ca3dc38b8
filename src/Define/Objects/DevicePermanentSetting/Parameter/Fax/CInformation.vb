' Groups three CDefineItem settings and provides a copy and a member-wise comparison over them.
' Copy moves the items to a new instance without copying them. Equals compares Tti, Rti and
' PrintReceiversName in that order and returns at the first difference.
Option Strict On
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    Public Class CInformation
#Region "Properties"
        ' TTI define
        Private myTti As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' The property neither checks nor copies the value, so a stored Nothing makes Equals throw
        ''' at Tti.Equals.
        ''' </summary>
        Public Property Tti() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myTti
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myTti = value
            End Set
        End Property

        ' RTI define
        Private myRti As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Rti() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myRti
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myRti = value
            End Set
        End Property

        ' Print Receiver's Name define
        Private myPrintReceiversName As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property PrintReceiversName() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myPrintReceiversName
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myPrintReceiversName = value
            End Set
        End Property
#End Region
  
#Region "Methods"
        ''' <summary>
        ''' Copy function of class
        ''' </summary>
        ''' <returns>New item of the class</returns>
        ''' <remarks>New item content the old item's content</remarks>
        Public Function Copy() As CInformation

            ' The new instance's default items are all replaced by the assignments below.
            Dim result As New CInformation
            With result
                ' Assigned without Copy, so when CDefineItem is a class both objects hold the same
                ' three instances afterwards.
                .Tti = Me.Tti
                .Rti = Me.Rti
                .PrintReceiversName = Me.PrintReceiversName

            End With

            Return result
        End Function

        ''' <summary>
        '''  Compare function of class
        ''' </summary>
        ''' <param name="objInfo">Item to compare</param>
        ''' <returns>True : Equal</returns>
        ''' <remarks>Both item are the same</remarks>
        Public Function Equals(ByVal objInfo As CInformation) As Boolean
            ' objInfo must be an instance; Nothing raises a NullReferenceException when .Tti is
            ' read.
            With objInfo
                ' A Tti mismatch returns False before Rti or PrintReceiversName are looked at.
                If Not Tti.Equals(.Tti) Then Return False
                If Not Rti.Equals(.Rti) Then Return False
                If Not PrintReceiversName.Equals(.PrintReceiversName) Then Return False
            End With

            ' Only reached when every pair matched under its own Equals.
            Return True
        End Function
#End Region
    End Class
End Namespace
