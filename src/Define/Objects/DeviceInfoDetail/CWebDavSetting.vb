' Collects the WebDav client settings: three CDefineItem values, a proxy group, and the
' certificate verification group from CVerificationStrength. Copy and Equals handle the plain
' items directly and pass the two groups to their own Copy and Equals. As a result, how deeply
' Proxy and VerificationStrength are copied is set by those classes.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.WebDav

Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    ''' クラス:Web Dav Settingのパラメータを管理する
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CWebDavSetting
        Public Property Enable As CDefineItem
        Public Property Proxy As CWebDavProxy
        Public Property TimeOut As CDefineItem
        Public Property CertificationCharSet As CDefineItem
        Public Property VerificationStrength As CVerificationStrength

        Public Sub New()
            MyBase.New()
            Enable = New CDefineItem
            Proxy = New CWebDavProxy
            TimeOut = New CDefineItem
            CertificationCharSet = New CDefineItem
            VerificationStrength = New CVerificationStrength
        End Sub

        ''' <summary>
        ''' VerificationStrength.Copy yields a new CVerificationStrength whose items are assigned
        ''' from this one's, so below that level only the container is new.
        ''' </summary>
        Public Function Copy() As CWebDavSetting
            Dim result As New CWebDavSetting
            With result
                .Enable = Me.Enable
                .Proxy = Me.Proxy.Copy
                .TimeOut = Me.TimeOut
                .CertificationCharSet = Me.CertificationCharSet
                .VerificationStrength = Me.VerificationStrength.Copy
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
        Public Overloads Function Equals(ByVal objInfo As CWebDavSetting) As Boolean
            ' Returns False at the first differing member, checking in the order Enable, Proxy,
            ' TimeOut, CertificationCharSet, VerificationStrength. The last check resolves to
            ' CVerificationStrength's typed overload, which compares its five items.
            With objInfo
                If Enable.Equals(.Enable) = False Then
                    Return False
                End If
                If Proxy.Equals(.Proxy) = False Then
                    Return False
                End If
                If TimeOut.Equals(.TimeOut) = False Then
                    Return False
                End If
                If CertificationCharSet.Equals(.CertificationCharSet) = False Then
                    Return False
                End If
                If VerificationStrength.Equals(.VerificationStrength) = False Then
                    Return False
                End If
            End With
            Return True
        End Function

    End Class


End Namespace
