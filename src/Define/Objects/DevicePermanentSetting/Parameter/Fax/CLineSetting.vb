Option Strict On
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    Public Class CLineSetting
#Region "Properties"
        ' Line 2 Setting define
        Private myLine2Setting As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Line2Setting() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myLine2Setting
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myLine2Setting = value
            End Set
        End Property
#End Region
  
#Region "Methods"
        ''' <summary>
        ''' Copy function of class
        ''' </summary>
        ''' <returns>New item of the class</returns>
        ''' <remarks>New item content the old item's content</remarks>
        Public Function Copy() As CLineSetting

            Dim result As New CLineSetting
            With result
                ' Assigned as is, matching how CMultiLinesSetting copies MultiLinesFaxID.
                .Line2Setting = Me.Line2Setting

            End With

            Return result
        End Function

        ''' <summary>
        '''  Compare function of class
        ''' </summary>
        ''' <param name="objInfo">Item to compare</param>
        ''' <returns>True : Equal</returns>
        ''' <remarks>Both item are the same</remarks>
        Public Function Equals(ByVal objInfo As CLineSetting) As Boolean
            ' objInfo must not be Nothing. The result is Line2Setting.Equals of the two, passed
            ' through unchanged.
            With objInfo
                If Not Line2Setting.Equals(.Line2Setting) Then Return False
            End With

            Return True
        End Function
#End Region
    End Class
End Namespace
