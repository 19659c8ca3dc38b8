Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    ''' IPPの定義
    ''' </summary>
    Public Class CIpp

        ''' <summary>
        ''' Five plain items are followed by three nested objects: IppAuthentication, OperationList
        ''' and PrinterUriList. Each nested object defines its own Copy.
        ''' </summary>
        Public Property Enable As New CDefineItem
        Public Property PrinterName As New CDefineItem
        Public Property Location As New CDefineItem
        Public Property Info As New CDefineItem
        Public Property AcceptingJob As New CDefineItem
        Public Property IppAuthentication As New Parameter.Ipp.CIppAuthentication
        Public Property OperationList As New Parameter.Ipp.COperationList
        Public Property PrinterUriList As New Parameter.Ipp.CPrinterUriList

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CIpp
        '------------------------------------------------------------------------------
        Public Function Copy() As CIpp

            ' A property added to this class needs a matching line in the With block. Without it,
            ' the copy keeps the default value from New instead of the source's value.
            Dim objReturn As New CIpp
            With objReturn
                .Enable = Me.Enable.Copy()
                .PrinterName = Me.PrinterName.Copy()
                .Location = Me.Location.Copy()
                .Info = Me.Info.Copy()
                .AcceptingJob = Me.AcceptingJob.Copy()
                ' The three nested objects are duplicated through their own Copy methods. The copy
                ' therefore reaches down through CIppAuthentication, COperationList and
                ' CPrinterUriList to their items.
                .IppAuthentication = Me.IppAuthentication.Copy()
                .OperationList = Me.OperationList.Copy()
                .PrinterUriList = Me.PrinterUriList.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
