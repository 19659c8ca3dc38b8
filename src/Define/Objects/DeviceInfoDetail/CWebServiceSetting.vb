' Bundles three service groups, for web, print and scan, and passes construction, copying and
' comparison on to each of them. No CDefineItem lives directly in this class, so every behaviour
' of Copy and Equals comes from the three nested classes.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.WebService


Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    ''' クラス:WebServiceのパラメータを管理する
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CWebServiceSetting

        Public Property WebService As CWebService
        Public Property PrintService As CPrintService
        Public Property ScanService As CScanService

        Public Sub New()
            MyBase.New()
            Me.WebService = New CWebService
            Me.PrintService = New CPrintService
            Me.ScanService = New CScanService
        End Sub

        ''' <summary>
        ''' コピー作成
        ''' </summary>
        ''' <returns>
        ''' 生成したコピー
        ''' </returns>
        ''' <remarks></remarks>
        Public Function Copy() As CWebServiceSetting
            ' Each group is replaced by the object that its own Copy returns.
            Dim result As New CWebServiceSetting

            With result
                .WebService = Me.WebService.Copy
                .PrintService = Me.PrintService.Copy
                .ScanService = Me.ScanService.Copy
            End With

            Return result
        End Function

        ''' <summary>
        ''' 値の比較
        ''' </summary>
        ''' <param name="objInfo">
        ''' 比較する値
        ''' </param>
        ''' <returns>
        ''' 判定結果
        ''' </returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CWebServiceSetting) As Boolean
            ' Equal only when all three groups report equal, checked in the order web, print,
            ' scan. If objInfo or any group is Nothing, a NullReferenceException is thrown.
            With objInfo
                If Me.WebService.Equals(.WebService) = False Then
                    Return False
                End If
                If Me.PrintService.Equals(.PrintService) = False Then
                    Return False
                End If
                If Me.ScanService.Equals(.ScanService) = False Then
                    Return False
                End If
            End With
            Return True
        End Function

    End Class

End Namespace
