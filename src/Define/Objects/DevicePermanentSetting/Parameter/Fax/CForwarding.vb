' Describes one forwarding setting as five CDefineItem values and gives it a copy and a
' member-wise comparison. Copy hands each value to a new instance as it is. Equals compares the
' five in declaration order and stops at the first one whose own Equals reports a difference.
Option Strict On
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    Public Class CForwarding
#Region "Properties"
        ' Line Type
        Private myLineType As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Getter and setter pass the field through with no check, so Nothing can be stored. Equals
        ''' would then throw on LineType.Equals, while Copy would simply carry the Nothing across.
        ''' </summary>
        Public Property LineType() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myLineType
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myLineType = value
            End Set
        End Property

        ' Kind
        Private myKind As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Kind() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myKind
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myKind = value
            End Set
        End Property

        ' To Info
        Private myToInfo As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ToInfo() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myToInfo
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myToInfo = value
            End Set
        End Property

        ' Target No
        Private myTargetNo As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property TargetNo() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myTargetNo
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myTargetNo = value
            End Set
        End Property

        ' Condition
        Private myCondition As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Condition is the last member Equals checks, so it is only compared when the four before
        ''' it already match.
        ''' </summary>
        Public Property Condition() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myCondition
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myCondition = value
            End Set
        End Property
#End Region
        
#Region "Methods"
        ''' <summary>
        ''' Copy function of class
        ''' </summary>
        ''' <returns>New item of the class</returns>
        ''' <remarks>New item content the old item's content</remarks>
        Public Function Copy() As CForwarding

            ' The defaults created by New are all replaced by the five assignments below.
            Dim result As New CForwarding
            With result
                ' No Copy is called on these items. When CDefineItem is a class, the result and
                ' this object share them, and a change to one item through either is seen by both.
                .LineType = Me.LineType
                .Kind = Me.Kind
                .ToInfo = Me.ToInfo
                .TargetNo = Me.TargetNo
                .Condition = Me.Condition

            End With

            Return result
        End Function

        ''' <summary>
        '''  Compare function of class
        ''' </summary>
        ''' <param name="objInfo">Item to compare</param>
        ''' <returns>True : Equal</returns>
        ''' <remarks>Both item are the same</remarks>
        Public Function Equals(ByVal objInfo As CForwarding) As Boolean
            ' objInfo must not be Nothing; the first member read through the With block would
            ' raise a NullReferenceException.
            With objInfo
                ' A difference in LineType returns False at once, so Kind, ToInfo, TargetNo and
                ' Condition are not compared in that case.
                If Not LineType.Equals(.LineType) Then Return False
                If Not Kind.Equals(.Kind) Then Return False
                If Not ToInfo.Equals(.ToInfo) Then Return False
                If Not TargetNo.Equals(.TargetNo) Then Return False
                If Not Condition.Equals(.Condition) Then Return False
            End With

            ' Reached only when all five pairs compared equal.
            Return True
        End Function
#End Region
    End Class
End Namespace
