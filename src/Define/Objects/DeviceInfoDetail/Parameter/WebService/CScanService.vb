' Groups five web scan service setting items, Enable, ScannerName, PlaceName, ScannerInfo and
' TimeOut, into one object that can be duplicated and compared. Every item is a CDefineItem, and
' the class itself reads none of their contents. The constructor, Copy and Equals each name the
' five items explicitly, so they stay in step only as long as all three are edited together.
Imports System

Namespace Define.Objects.DeviceInfoDetail.Parameter.WebService

    Public Class CScanService
        '/*****************************************************************************/

        Private myEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myScannerName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myPlaceName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myScannerInfo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myTimeOut As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
            Get
                Return myEnable
            End Get
        End Property

        Public Property ScannerName() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myScannerName = value
            End Set
            Get
                Return myScannerName
            End Get
        End Property

        Public Property PlaceName() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myPlaceName = value
            End Set
            Get
                Return myPlaceName
            End Get
        End Property

        Public Property ScannerInfo() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myScannerInfo = value
            End Set
            Get
                Return myScannerInfo
            End Get
        End Property

        Public Property TimeOut() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myTimeOut = value
            End Set
            Get
                Return myTimeOut
            End Get
        End Property

        ''' <summary>
        ''' Each of the five fields receives a separate new item here, which lets Copy and Equals
        ''' call into them without first testing for Nothing.
        ''' </summary>
        Public Sub New()
            myEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myScannerName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myPlaceName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myScannerInfo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myTimeOut = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        End Sub

        ''' <summary>
        ''' The new object first gets fresh items from its constructor, then each is overwritten
        ''' with the source's item; no item-level copy is made, so any sharing between the two
        ''' objects follows from how CDefineItem is declared.
        ''' </summary>
        Public Function Copy() As CScanService
            Dim wkNewInfo As New CScanService

            With wkNewInfo
                .Enable = Me.Enable
                .ScannerName = Me.ScannerName
                .PlaceName = Me.PlaceName
                .ScannerInfo = Me.ScannerInfo
                .TimeOut = Me.TimeOut
            End With

            Return wkNewInfo
        End Function

        ''' <summary>
        ''' Selected only for arguments whose static type is CScanService; comparison of each item
        ''' is left to that item's own Equals.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CScanService) As Boolean
            ' A Nothing objInfo, or any item set to Nothing on either side, makes the member
            ' access below throw NullReferenceException.
            With objInfo
                ' The five checks run in declaration order and stop at the first mismatch; objects
                ' that differ only in TimeOut pass the first four checks and are rejected at the
                ' fifth.
                If Not Me.Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not Me.ScannerName.Equals(.ScannerName) Then
                    Return False
                End If
                If Not Me.PlaceName.Equals(.PlaceName) Then
                    Return False
                End If
                If Not Me.ScannerInfo.Equals(.ScannerInfo) Then
                    Return False
                End If
                If Not Me.TimeOut.Equals(.TimeOut) Then
                    Return False
                End If
            End With
            ' Reached only after all five items compared equal.
            Return True
        End Function

        '/*****************************************************************************/
    End Class

End Namespace
