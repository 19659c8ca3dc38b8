' Groups the fax circuit settings as CDefineItem values plus two nested objects, an
' outer-telephone block and a circuit monitor sound block, and gives the group a copy and a
' member-wise comparison. Every field starts as a new instance, so a freshly built object can be
' copied and compared without setting anything first. Copy duplicates the two nested objects
' through their own Copy but carries the CDefineItem values over as they are. Equals walks the
' same members in the same order and stops at the first one whose own Equals reports a difference.
Option Strict On
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    Public Class CFaxCircuitParameter
#Region "Properties"
        ' Dial Type define
        Private myDialType As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' The getter hands out the stored item itself, and the setter stores whatever it is given,
        ''' Nothing included, with no check. A Nothing stored here makes Equals throw, since it
        ''' calls DialType.Equals directly.
        ''' </summary>
        Public Property DialType() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myDialType
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myDialType = value
            End Set
        End Property

        ' Receive Type define
        Private myReceiveType As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ReceiveType() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myReceiveType
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myReceiveType = value
            End Set
        End Property

        ' Number Of Receive define
        Private myNumberOfReceive As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NumberOfReceive() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myNumberOfReceive
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myNumberOfReceive = value
            End Set
        End Property

        ' Number Of Redial define
        Private myNumberOfReDial As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property NumberOfReDial() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myNumberOfReDial
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myNumberOfReDial = value
            End Set
        End Property

        ' Interval Of Redial define
        Private myIntervalOfReDial As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property IntervalOfReDial() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myIntervalOfReDial
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myIntervalOfReDial = value
            End Set
        End Property

        ' Auto Circuit Change define
        Private myAutoCircuitChange As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AutoCircuitChange() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myAutoCircuitChange
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myAutoCircuitChange = value
            End Set
        End Property

        ' Outer Telephone
        Private myOuterTelephone As New COuterTelephone
        ''' <summary>
        ''' Unlike the CDefineItem properties, this object has its own Copy and Equals in
        ''' COuterTelephone, and Copy and Equals below call them. Replacing it with Nothing
        ''' therefore makes both throw.
        ''' </summary>
        Public Property OuterTelephone() As COuterTelephone
            Get
                Return myOuterTelephone
            End Get
            Set(ByVal value As COuterTelephone)
                myOuterTelephone = value
            End Set
        End Property

        ' Answering Device define
        Private myAnsweringDevice As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property AnsweringDevice() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myAnsweringDevice
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myAnsweringDevice = value
            End Set
        End Property

        ' Circuit Monitor Sound
        Private myCircuitMonitorSound As New CFaxCircuitMonitorSound
        ''' <summary>
        ''' Copy and Equals below call Copy and Equals on this object, so it has to hold a
        ''' CFaxCircuitMonitorSound, not Nothing, whenever either is used.
        ''' </summary>
        Public Property CircuitMonitorSound() As CFaxCircuitMonitorSound
            Get
                Return myCircuitMonitorSound
            End Get
            Set(ByVal value As CFaxCircuitMonitorSound)
                myCircuitMonitorSound = value
            End Set
        End Property
#End Region

#Region "Methods"
        ''' <summary>
        ''' Copy function of class
        ''' </summary>
        ''' <returns>New item of the class</returns>
        ''' <remarks>New item content the old item's content</remarks>
        Public Function Copy() As CFaxCircuitParameter

            ' The result is built with New, so it starts with its own fresh members; all nine are
            ' then overwritten below, and none of those defaults survive.
            Dim result As New CFaxCircuitParameter
            With result
                ' The CDefineItem members are assigned straight across without a Copy. Where
                ' CDefineItem is a class, the result and the source hold the same instances, and a
                ' change made through one shows in the other; only OuterTelephone and
                ' CircuitMonitorSound are duplicated.
                .DialType = Me.DialType
                .ReceiveType = Me.ReceiveType
                .NumberOfReceive = Me.NumberOfReceive
                .NumberOfReDial = Me.NumberOfReDial
                .IntervalOfReDial = Me.IntervalOfReDial
                .AutoCircuitChange = Me.AutoCircuitChange
                ' COuterTelephone.Copy builds a new COuterTelephone whose Sound and CallTime are
                ' taken from this one in the same uncopied way.
                .OuterTelephone = Me.OuterTelephone.Copy
                .AnsweringDevice = Me.AnsweringDevice
                .CircuitMonitorSound = Me.CircuitMonitorSound.Copy

            End With

            Return result
        End Function

        ''' <summary>
        '''  Compare function of class
        ''' </summary>
        ''' <param name="objInfo">Item to compare</param>
        ''' <returns>True : Equal</returns>
        ''' <remarks>Both item are the same</remarks>
        Public Function Equals(ByVal objInfo As CFaxCircuitParameter) As Boolean
            ' objInfo must not be Nothing, because the With block reads its members and would
            ' raise a NullReferenceException on the first one.
            With objInfo
                ' Checks run in declaration order and return False on the first mismatch, so if
                ' DialType differs the other eight members are never compared. Each verdict comes
                ' from that member's own Equals.
                If Not DialType.Equals(.DialType) Then Return False
                If Not ReceiveType.Equals(.ReceiveType) Then Return False
                If Not NumberOfReceive.Equals(.NumberOfReceive) Then Return False
                If Not NumberOfReDial.Equals(.NumberOfReDial) Then Return False
                If Not IntervalOfReDial.Equals(.IntervalOfReDial) Then Return False
                If Not AutoCircuitChange.Equals(.AutoCircuitChange) Then Return False
                ' This resolves to COuterTelephone.Equals, which compares Sound and then CallTime.
                If Not OuterTelephone.Equals(.OuterTelephone) Then Return False
                If Not AnsweringDevice.Equals(.AnsweringDevice) Then Return False
                If Not CircuitMonitorSound.Equals(.CircuitMonitorSound) Then Return False

            End With

            ' Reached only when all nine members compared equal.
            Return True
        End Function
#End Region
    End Class
End Namespace
