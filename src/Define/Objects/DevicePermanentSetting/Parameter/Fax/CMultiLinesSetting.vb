' Combines a circuit parameter block, a function block, a line setting block and one CDefineItem,
' and copies and compares that whole tree. Copy calls each nested block's Copy but passes the
' CDefineItem across as it is. Equals delegates to each block's own Equals in declaration order
' and stops at the first difference.
Option Strict On
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    Public Class CMultiLinesSetting
#Region "Properties"
        ' Fax Circuit Parameter
        Private myCircuitParameter As New CFaxCircuitParameter
        ''' <summary>
        ''' Copy and Equals call into this object, so it must not be set to Nothing while either may
        ''' be used.
        ''' </summary>
        Public Property CircuitParameter() As CFaxCircuitParameter
            Get
                Return myCircuitParameter
            End Get
            Set(ByVal value As CFaxCircuitParameter)
                myCircuitParameter = value
            End Set
        End Property

        ' Fax Function
        Private myFunctionInfo As New CFunctionInfo
        Public Property FunctionInfo() As CFunctionInfo
            Get
                Return myFunctionInfo
            End Get
            Set(ByVal value As CFunctionInfo)
                myFunctionInfo = value
            End Set
        End Property

        ' Line Setting
        Private myLineSetting As New CLineSetting
        Public Property LineSetting() As CLineSetting
            Get
                Return myLineSetting
            End Get
            Set(ByVal value As CLineSetting)
                myLineSetting = value
            End Set
        End Property

        ' Multi-Lines Fax ID Define
        Private myMultiLinesFaxID As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property MultiLinesFaxID() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myMultiLinesFaxID
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myMultiLinesFaxID = value
            End Set
        End Property
#End Region
  
#Region "Methods"
        ''' <summary>
        ''' Copy function of class
        ''' </summary>
        ''' <returns>New item of the class</returns>
        ''' <remarks>New item content the old item's content</remarks>
        Public Function Copy() As CMultiLinesSetting

            ' All four defaults created here are overwritten below.
            Dim result As New CMultiLinesSetting
            With result
                ' CFaxCircuitParameter.Copy in turn copies its COuterTelephone and circuit monitor
                ' sound objects. The nested objects of the result are therefore new, while the
                ' CDefineItem values inside them come from the source unchanged.
                .CircuitParameter = Me.CircuitParameter.Copy
                .FunctionInfo = Me.FunctionInfo.Copy
                .LineSetting = Me.LineSetting.Copy
                ' This is the only member assigned without Copy at this level.
                .MultiLinesFaxID = Me.MultiLinesFaxID

            End With

            Return result
        End Function
        
        ''' <summary>
        '''  Compare function of class
        ''' </summary>
        ''' <param name="objInfo">Item to compare</param>
        ''' <returns>True : Equal</returns>
        ''' <remarks>Both item are the same</remarks>
        Public Function Equals(ByVal objInfo As CMultiLinesSetting) As Boolean
            ' objInfo must not be Nothing, or reading .CircuitParameter raises a
            ' NullReferenceException.
            With objInfo
                ' This runs the full nine-member CFaxCircuitParameter comparison before the
                ' simpler blocks are checked. A mismatch anywhere inside it returns False here.
                If Not CircuitParameter.Equals(.CircuitParameter) Then Return False
                If Not FunctionInfo.Equals(.FunctionInfo) Then Return False
                If Not LineSetting.Equals(.LineSetting) Then Return False
                If Not MultiLinesFaxID.Equals(.MultiLinesFaxID) Then Return False
            End With

            ' Reached only when every block and the fax ID item compared equal.
            Return True
        End Function
#End Region
    End Class
End Namespace
