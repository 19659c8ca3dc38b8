' Holds five CDefineItem settings for certificate verification. The constructor fills all five,
' Copy transfers them to a new holder, and Equals compares them one by one. CWebDavSetting owns an
' instance of this class and calls this Copy and this Equals from its own methods.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    ''' クラス:Web Dav証明書検証強度パラメータ管理
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CVerificationStrength
        Public Property ExpirationDate As CDefineItem
        Public Property CN As CDefineItem
        Public Property KeyDirections As CDefineItem
        Public Property Chain As CDefineItem
        Public Property LapseConfirmation As CDefineItem

        ''' <summary>
        ''' Every item must exist after construction, because Equals calls Equals on each of them
        ''' without checking for Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ExpirationDate = New CDefineItem
            CN = New CDefineItem
            KeyDirections = New CDefineItem
            Chain = New CDefineItem
            LapseConfirmation = New CDefineItem
        End Sub

        ''' <summary>
        ''' Items move across by plain assignment, and there is no nested group, so only this single
        ''' container object is new.
        ''' </summary>
        Public Function Copy() As CVerificationStrength
            Dim result As New CVerificationStrength

            With result
                .ExpirationDate = Me.ExpirationDate
                .CN = Me.CN
                .KeyDirections = Me.KeyDirections
                .Chain = Me.Chain
                .LapseConfirmation = Me.LapseConfirmation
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
        Public Overloads Function Equals(ByVal objInfo As CVerificationStrength) As Boolean
            ' Short-circuits on the first differing item and returns True only when all five are
            ' equal. Inside the With block, unqualified names refer to this instance's properties
            ' and dotted names refer to objInfo's.
            With objInfo
                If ExpirationDate.Equals(.ExpirationDate) = False Then
                    Return False
                End If
                If CN.Equals(.CN) = False Then
                    Return False
                End If
                If KeyDirections.Equals(.KeyDirections) = False Then
                    Return False
                End If
                If Chain.Equals(.Chain) = False Then
                    Return False
                End If
                If LapseConfirmation.Equals(.LapseConfirmation) = False Then
                    Return False
                End If
            End With
            Return True
        End Function

    End Class

End Namespace
