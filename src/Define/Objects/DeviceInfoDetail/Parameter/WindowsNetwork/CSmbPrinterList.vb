' Holds an ArraySize item together with one CSmbPrinter and lets the pair be copied and compared;
' CPrintFunction reaches this class through its SmbPrinterList property. The class has a single
' printer field and does not use ArraySize to size anything.
Imports System

Namespace Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork
    ''' <summary>
    ''' ＳＭＢプリンタ一覧オブジェクトです。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CSmbPrinterList
        '/*****************************************************************************/

        Private myArraySize As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private mySmbPrinter As CSmbPrinter

        '/*****************************************************************************/

        Public Property ArraySize() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myArraySize = value
            End Set
            Get
                Return myArraySize
            End Get
        End Property

        '/*****************************************************************************/

        Public Property SmbPrinter() As CSmbPrinter
            Set(value As CSmbPrinter)
                mySmbPrinter = value
            End Set
            Get
                Return mySmbPrinter
            End Get
        End Property

        '/*****************************************************************************/

        Public Sub New()
            myArraySize = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            ' Like ArraySize, the nested printer is created here, so neither member is Nothing
            ' after New.
            mySmbPrinter = New CSmbPrinter
        End Sub

        '/*****************************************************************************/

        Public Function Copy() As CSmbPrinterList
            Dim wkNewInfo As New CSmbPrinterList

            With wkNewInfo
                .ArraySize = Me.ArraySize
                ' The printer is duplicated through CSmbPrinter.Copy, giving the copy its own
                ' CSmbPrinter object, while ArraySize is passed across as it stands.
                .SmbPrinter = Me.SmbPrinter.Copy()
            End With

            Return wkNewInfo
        End Function

        '/*****************************************************************************/

        Public Overloads Function Equals(ByVal objInfo As CSmbPrinterList) As Boolean
            ' objInfo itself and both members on each side must be non-Nothing; a mismatched
            ' ArraySize returns False before the printer's Index and Name are compared.
            With objInfo
                If Not Me.ArraySize.Equals(.ArraySize) Then
                    Return False
                End If
                If Not Me.SmbPrinter.Equals(.SmbPrinter) Then
                    Return False
                End If
            End With
            Return True
        End Function

        '/*****************************************************************************/
    End Class

End Namespace
