' Holds three CDefineItem function settings and gives them a copy and a member-wise comparison;
' CMultiLinesSetting calls both from its own Copy and Equals. Copy hands each item to the new
' instance unchanged, and Equals compares them in declaration order until one differs.
Option Strict On
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    Public Class CFunctionInfo
#Region "Properties"
        ' PC-Fax Setting define
        Private myPcFaxSetting As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' The setter accepts any value, including Nothing. With Nothing stored, Equals throws on
        ''' PcFaxSetting.Equals, while Copy passes the Nothing along.
        ''' </summary>
        Public Property PcFaxSetting() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myPcFaxSetting
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myPcFaxSetting = value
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
#End Region
  
#Region "Methods"
        ''' <summary>
        ''' Copy function of class
        ''' </summary>
        ''' <returns>New item of the class</returns>
        ''' <remarks>New item content the old item's content</remarks>
        Public Function Copy() As CFunctionInfo

            ' Each default item built by New is overwritten by the three lines below.
            Dim result As New CFunctionInfo
            With result
                ' Items are not copied. Where CDefineItem is a class, the copy CMultiLinesSetting
                ' gets from this method still shares them with the source.
                .PcFaxSetting = Me.PcFaxSetting
                .NumberDisplay = Me.NumberDisplay
                .NameDisplay = Me.NameDisplay

            End With

            Return result
        End Function

        ''' <summary>
        '''  Compare function of class
        ''' </summary>
        ''' <param name="objInfo">Item to compare</param>
        ''' <returns>True : Equal</returns>
        ''' <remarks>Both item are the same</remarks>
        Public Function Equals(ByVal objInfo As CFunctionInfo) As Boolean
            ' Passing Nothing raises a NullReferenceException at the first member read.
            With objInfo
                ' Returns False on the first unequal pair, so a PcFaxSetting mismatch skips both
                ' display checks.
                If Not PcFaxSetting.Equals(.PcFaxSetting) Then Return False
                If Not NumberDisplay.Equals(.NumberDisplay) Then Return False
                If Not NameDisplay.Equals(.NameDisplay) Then Return False
            End With

            ' Reached only when all three pairs matched.
            Return True
        End Function
#End Region
    End Class
End Namespace
