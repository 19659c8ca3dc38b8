' Keeps four web print service setting items (Enable, PrinterName, PlaceName, PrinterInfo)
' together so the set can be duplicated and compared as one value. The properties read or replace
' whole CDefineItem objects and do no checking of their own. The constructor, Copy and Equals each
' list the same four items, so an item added to the class must be added to all three or it is left
' out of duplication and comparison.
Namespace Define.Objects.DeviceInfoDetail.Parameter.WebService

    Public Class CPrintService
        '/*****************************************************************************/

        Private myEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myPrinterName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myPlaceName As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myPrinterInfo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
            Get
                Return myEnable
            End Get
        End Property

        Public Property PrinterName() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myPrinterName = value
            End Set
            Get
                Return myPrinterName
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

        Public Property PrinterInfo() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myPrinterInfo = value
            End Set
            Get
                Return myPrinterInfo
            End Get
        End Property

        ''' <summary>
        ''' Gives every field its own new item, so an object fresh from New holds no Nothing and can
        ''' go straight into Copy or Equals.
        ''' </summary>
        Public Sub New()
            myEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myPrinterName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myPlaceName = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myPrinterInfo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        End Sub

        ''' <summary>
        ''' The items are handed over as they stand, with no copy call on them, so whether the
        ''' result shares item instances with the source depends on how CDefineItem is declared; the
        ''' fresh items made by New are simply replaced.
        ''' </summary>
        Public Function Copy() As CPrintService
            Dim wkNewInfo As New CPrintService

            With wkNewInfo
                .Enable = Me.Enable
                .PrinterName = Me.PrinterName
                .PlaceName = Me.PlaceName
                .PrinterInfo = Me.PrinterInfo
            End With

            Return wkNewInfo
        End Function

        ''' <summary>
        ''' This overload is chosen only when the argument is statically a CPrintService; an
        ''' argument typed as Object resolves to the Equals(Object) overload instead.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CPrintService) As Boolean
            ' objInfo and all four items on both sides must be non-Nothing, since each check reads
            ' a member of them and a Nothing raises NullReferenceException.
            With objInfo
                ' Items are compared in field order and the method returns at the first
                ' difference, so two objects differing only in PlaceName pass two checks, fail the
                ' third, and never compare PrinterInfo.
                If Not Me.Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not Me.PrinterName.Equals(.PrinterName) Then
                    Return False
                End If
                If Not Me.PlaceName.Equals(.PlaceName) Then
                    Return False
                End If
                If Not Me.PrinterInfo.Equals(.PrinterInfo) Then
                    Return False
                End If
            End With
            Return True
        End Function

        '/*****************************************************************************/
    End Class

End Namespace
