Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' ネットワークFAXの検証
    ''' </summary>
    Public Class NetworkFaxDetail
        Inherits CommonCheck

    End Class
End Namespace
