' Holds four CDefineItem settings for fax functions and offers a copy and a member-wise comparison
' over them. Copy passes each item across to a new instance unchanged, and Equals checks the four
' in declaration order, stopping at the first difference.
Option Strict On
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    Public Class CFaxFunctionInfo
#Region "Properties"
        ' F-Code define
        Private myFCode As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' The property stores and returns the item without checks, so a caller may set Nothing,
        ''' after which Equals fails when it calls FCode.Equals.
        ''' </summary>
        Public Property FCode() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myFCode
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myFCode = value
            End Set
        End Property

        ' Number Display define
        Private myNumberDisplay As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NumberDisplay() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myNumberDisplay
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myNumberDisplay = value
            End Set
        End Property

        ' Name Display define
        Private myNameDisplay As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NameDisplay() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myNameDisplay
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myNameDisplay = value
            End Set
        End Property

        ' Bind define
        Private myBind As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Bind() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myBind
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myBind = value
            End Set
        End Property
#End Region
        
#Region "Methods"
        ''' <summary>
        ''' Copy function of class
        ''' </summary>
        ''' <returns>New item of the class</returns>
        ''' <remarks>New item content the old item's content</remarks>
        Public Function Copy() As CFaxFunctionInfo

            ' The new instance's own default items are all replaced by the four assignments that
            ' follow.
            Dim result As New CFaxFunctionInfo
            With result
                ' Items are passed across without any Copy. When CDefineItem is a class, the copy
                ' and this object share the same four instances, and changes made through one are
                ' seen by the other.
                .FCode = Me.FCode
                .NumberDisplay = Me.NumberDisplay
                .NameDisplay = Me.NameDisplay
                .Bind = Me.Bind

            End With

            Return result
        End Function

        ''' <summary>
        '''  Compare function of class
        ''' </summary>
        ''' <param name="objInfo">Item to compare</param>
        ''' <returns>True : Equal</returns>
        ''' <remarks>Both item are the same</remarks>
        Public Function Equals(ByVal objInfo As CFaxFunctionInfo) As Boolean
            ' objInfo has to be a real instance; with Nothing, reading .FCode raises a
            ' NullReferenceException before any comparison.
            With objInfo
                ' Each check returns False as soon as its pair differs, so a mismatch in FCode
                ' means the display and Bind items are never examined.
                If Not FCode.Equals(.FCode) Then Return False
                If Not NumberDisplay.Equals(.NumberDisplay) Then Return False
                If Not NameDisplay.Equals(.NameDisplay) Then Return False
                If Not Bind.Equals(.Bind) Then Return False
            End With

            ' Reached only after all four pairs matched under their own Equals.
            Return True
        End Function
#End Region
    End Class
End Namespace
