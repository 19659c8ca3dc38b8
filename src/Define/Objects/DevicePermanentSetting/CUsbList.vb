Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting

    ''' <summary>
    ''' USB機能の定義
    ''' </summary>
    Public Class CUsbList

        ''' <summary>
        ''' Despite the List name, this class has three fixed items, one per feature, with no
        ''' ArraySize and no collection.
        ''' </summary>
        Public Property ScanToUsb As New CDefineItem
        Public Property UsbPrint As New CDefineItem
        Public Property UsbToBox As New CDefineItem

        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　戻値：CUsbList
        '------------------------------------------------------------------------------
        Public Function Copy() As CUsbList

            ' Each of the three items is copied separately. A property added to the class also
            ' needs a matching line here, or the copy keeps only the default New value.
            Dim objReturn As New CUsbList
            With objReturn
                .ScanToUsb = Me.ScanToUsb.Copy()
                .UsbPrint = Me.UsbPrint.Copy()
                .UsbToBox = Me.UsbToBox.Copy()
            End With
            Return objReturn

        End Function

    End Class

End Namespace
