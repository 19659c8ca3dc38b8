' Carries one fax sender entry as three CDefineItem values and provides a copy and a member-wise
' comparison. CFaxSenderInfoList holds one of these and calls its Copy and Equals from its own.
Option Strict On
Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    Public Class CFaxSenderInfo
#Region "Properties"
        ' Index define
        Private myIndex As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' No validation is done in the setter; a Nothing stored here makes Equals throw when it
        ''' calls Index.Equals.
        ''' </summary>
        Public Property Index() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myIndex
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myIndex = value
            End Set
        End Property

        ' Entry define
        Private myEntry As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property Entry() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myEntry
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEntry = value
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
        Public Function Copy() As CFaxSenderInfo

            ' The new instance's default items are all overwritten by the assignments below.
            Dim result As New CFaxSenderInfo
            With result
                ' The three items move to the new instance without Copy. Where CDefineItem is a
                ' class, the entry returned by CFaxSenderInfoList.Copy still shares them with the
                ' source.
                .Index = Me.Index
                .Entry = Me.Entry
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
        Public Function Equals(ByVal objInfo As CFaxSenderInfo) As Boolean
            ' A Nothing objInfo raises a NullReferenceException when the With block reads .Index.
            With objInfo
                ' Comparison order is Index, Entry, Name, and the method returns False at the
                ' first mismatch, so later items are skipped.
                If Not Index.Equals(.Index) Then Return False
                If Not Entry.Equals(.Entry) Then Return False
                If Not Name.Equals(.Name) Then Return False
            End With

            ' Reached only when all three items matched under their own Equals.
            Return True
        End Function
#End Region
    End Class
End Namespace
