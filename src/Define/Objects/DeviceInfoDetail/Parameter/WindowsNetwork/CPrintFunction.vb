' Combines the print function's Enable item with a nested SMB printer list so the whole print
' configuration can be copied and compared as a unit. Copy and Equals pass through CSmbPrinterList
' into CSmbPrinter, giving a three-level chain for each operation.
Imports System

Namespace Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork
    ''' <summary>
    ''' プリント機能の定義項目群
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CPrintFunction
        '/*****************************************************************************/

        Private myEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private mySmbPrinterList As CSmbPrinterList
        '/*****************************************************************************/

        Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
            Get
                Return myEnable
            End Get
        End Property

        Public Property SmbPrinterList() As CSmbPrinterList
            Set(value As CSmbPrinterList)
                mySmbPrinterList = value
            End Set
            Get
                Return mySmbPrinterList
            End Get
        End Property

        '/*****************************************************************************/

        Public Sub New()
            myEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            mySmbPrinterList = New CSmbPrinterList
        End Sub

        '/*****************************************************************************/

        Public Function Copy() As CPrintFunction
            Dim wkNewInfo As New CPrintFunction

            With wkNewInfo
                .Enable = Me.Enable
                ' Goes through CSmbPrinterList.Copy, which in turn calls CSmbPrinter.Copy, so the
                ' copy gets new list and printer objects while the innermost CDefineItem entries
                ' are handed over as they stand.
                .SmbPrinterList = Me.SmbPrinterList.Copy()
            End With

            Return wkNewInfo
        End Function

        '/*****************************************************************************/

        Public Overloads Function Equals(ByVal objInfo As CPrintFunction) As Boolean
            ' objInfo and both members on each side must be non-Nothing; Enable is compared first,
            ' and only if it matches is the printer list compared via CSmbPrinterList.Equals,
            ' which checks ArraySize and then the printer's Index and Name.
            With objInfo
                If Not Me.Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not Me.SmbPrinterList.Equals(.SmbPrinterList) Then
                    Return False
                End If
            End With
            Return True
        End Function

        '/*****************************************************************************/
    End Class

End Namespace
