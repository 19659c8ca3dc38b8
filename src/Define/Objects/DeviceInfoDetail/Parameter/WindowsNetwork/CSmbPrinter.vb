' Represents one SMB printer entry with an Index item and a Name item, and can duplicate and
' compare itself. It sits at the bottom of the chain CPrintFunction, CSmbPrinterList, CSmbPrinter,
' so its Copy and Equals decide how the printer part of the print function settings is duplicated
' and compared.
Imports System

Namespace Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork
    ''' <summary>
    ''' ＳＭＢプリンタオブジェクトです。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CSmbPrinter
        '/*****************************************************************************/

        Private myIndex As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        '/*****************************************************************************/

        Public Property Index() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myIndex = value
            End Set
            Get
                Return myIndex
            End Get
        End Property

        '/*****************************************************************************/

        Public Property Name() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myName = value
            End Set
            Get
                Return myName
            End Get
        End Property

        '/*****************************************************************************/

        Public Sub New()
            ' Both fields start as new items, so an entry made by New, or by CSmbPrinterList's
            ' constructor, holds no Nothing.
            myIndex = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub

        '/*****************************************************************************/

        Public Function Copy() As CSmbPrinter
            ' The new entry receives the source's Index and Name items directly, with no copy call
            ' on the items themselves.
            Dim wkNewInfo As New CSmbPrinter

            With wkNewInfo
                .Index = Me.Index
                .Name = Me.Name
            End With

            Return wkNewInfo
        End Function

        '/*****************************************************************************/

        Public Overloads Function Equals(ByVal objInfo As CSmbPrinter) As Boolean
            ' objInfo and both items must be non-Nothing; Index is compared before Name, so
            ' entries with equal indexes but different names fail at the second check.
            With objInfo
                If Not Me.Index.Equals(.Index) Then
                    Return False
                End If
                If Not Me.Name.Equals(.Name) Then
                    Return False
                End If
            End With
            Return True
        End Function

        '/*****************************************************************************/
    End Class

End Namespace
