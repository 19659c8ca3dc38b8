Option Strict On
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    ''' <summary>
    ''' Pairs an ID define with a name define.
    ''' </summary>
    Public Class CFaxID
#Region "Properties"
        ' ID define
        Private myID As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ID() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myID
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myID = value
            End Set
        End Property

        ' Name define
        Private myName As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Name() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myName
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myName = value
            End Set
        End Property
#End Region

#Region "Methods"
        ''' <summary>
        ''' Copy function of class
        ''' </summary>
        ''' <returns>New item of the class</returns>
        ''' <remarks>New item content the old item's content</remarks>
        Public Function Copy() As CFaxID

            Dim result As New CFaxID
            With result
                ' Both defines are assigned as is. Setting ID or Name on the copy later leaves the
                ' source unchanged.
                .ID = Me.ID
                .Name = Me.Name

            End With

            Return result
        End Function

        ''' <summary>
        '''  Compare function of class
        ''' </summary>
        ''' <param name="objInfo">Item to compare</param>
        ''' <returns>True : Equal</returns>
        ''' <remarks>Both item are the same</remarks>
        Public Function Equals(ByVal objInfo As CFaxID) As Boolean
            ' objInfo must not be Nothing. ID is compared before Name, and the first mismatch
            ' returns False. This is an overload, not an override, so collections and Object-typed
            ' calls use Object.Equals.
            With objInfo
                If Not ID.Equals(.ID) Then Return False
                If Not Name.Equals(.Name) Then Return False
            End With

            Return True
        End Function
#End Region
    End Class
End Namespace
