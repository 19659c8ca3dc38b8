Option Strict On
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    ''' <summary>
    ''' Default value define plus the list of sender infos.
    ''' </summary>
    Public Class CFaxSender
#Region "Properties"
        ' Default value
        Private myDefaultVal As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property DefaultVal() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myDefaultVal
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myDefaultVal = value
            End Set
        End Property

        ' Fax Sender Information list
        Private myFaxSenderInfoList As New CFaxSenderInfoList
        Public Property FaxSenderInfoList() As CFaxSenderInfoList
            Get
                Return myFaxSenderInfoList
            End Get
            Set(ByVal value As CFaxSenderInfoList)
                myFaxSenderInfoList = value
            End Set
        End Property
#End Region

#Region "Methods"
        ''' <summary>
        ''' Copy function of class
        ''' </summary>
        ''' <returns>New item of the class</returns>
        ''' <remarks>New item content the old item's content</remarks>
        Public Function Copy() As CFaxSender

            Dim result As New CFaxSender
            With result
                .DefaultVal = Me.DefaultVal
                ' The list goes through CFaxSenderInfoList.Copy, which in turn copies its sender
                ' info. Replacing either nested object on the copy therefore leaves the source's
                ' unchanged.
                .FaxSenderInfoList = Me.FaxSenderInfoList.Copy

            End With

            Return result
        End Function

        ''' <summary>
        '''  Compare function of class
        ''' </summary>
        ''' <param name="objInfo">Item to compare</param>
        ''' <returns>True : Equal</returns>
        ''' <remarks>Both item are the same</remarks>
        Public Function Equals(ByVal objInfo As CFaxSender) As Boolean
            ' objInfo must not be Nothing. A Nothing DefaultVal or FaxSenderInfoList on this
            ' instance, possible through the setters, also throws here.
            With objInfo
                If Not DefaultVal.Equals(.DefaultVal) Then Return False
                If Not FaxSenderInfoList.Equals(.FaxSenderInfoList) Then Return False
            End With

            Return True
        End Function
#End Region
    End Class
End Namespace
