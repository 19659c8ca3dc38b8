Option Strict On
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    ''' <summary>
    ''' Holds an array size define and one CFaxSenderInfo entry. Both fields start as new instances,
    ''' so a fresh object has no Nothing members.
    ''' </summary>
    Public Class CFaxSenderInfoList
#Region "Properties"
        ' Array size
        Private myArraySize As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ArraySize() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myArraySize
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myArraySize = value
            End Set
        End Property

        ' Fax Sender Information
        Private myFaxSenderInfo As New CFaxSenderInfo
        Public Property FaxSenderInfo() As CFaxSenderInfo
            Get
                Return myFaxSenderInfo
            End Get
            Set(ByVal value As CFaxSenderInfo)
                myFaxSenderInfo = value
            End Set
        End Property
#End Region

#Region "Methods"
        ''' <summary>
        ''' Copy function of class
        ''' </summary>
        ''' <returns>New item of the class</returns>
        ''' <remarks>New item content the old item's content</remarks>
        Public Function Copy() As CFaxSenderInfoList

            Dim result As New CFaxSenderInfoList
            With result
                .ArraySize = Me.ArraySize
                ' The sender info goes through its own Copy, while ArraySize is assigned as is. A
                ' Nothing FaxSenderInfo, possible through its setter, throws
                ' NullReferenceException here.
                .FaxSenderInfo = Me.FaxSenderInfo.Copy

            End With

            Return result
        End Function

        ''' <summary>
        '''  Compare function of class
        ''' </summary>
        ''' <param name="objInfo">Item to compare</param>
        ''' <returns>True : Equal</returns>
        ''' <remarks>Both item are the same</remarks>
        Public Function Equals(ByVal objInfo As CFaxSenderInfoList) As Boolean
            ' objInfo must not be Nothing, or reading its members throws. The check stops at the
            ' first member that differs.
            With objInfo
                If Not ArraySize.Equals(.ArraySize) Then Return False
                If Not FaxSenderInfo.Equals(.FaxSenderInfo) Then Return False
            End With

            Return True
        End Function
#End Region
    End Class
End Namespace
