' Wraps a device's licence group list in one property so it can be created, duplicated and
' compared as a unit. The constructor creates the list, and Copy returns a new CReferLicence
' holding the result of the list's own Copy. Equals hands the whole comparison to the list's
' Equals.
Namespace Define.Objects.DevicePermanentSetting
    Public Class CReferLicence
        '----------------------------------------------------------------------
        ' プロパティ
        '----------------------------------------------------------------------
        ''' <summary>
        ''' ライセンス一覧
        ''' </summary>
        Public Property ReferLicenceGroupList As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.ReferLicence.CReferLicenceGroupList
        '----------------------------------------------------------------------
        ' コンストラクタ
        '----------------------------------------------------------------------
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' There is no Inherits clause, so Object's constructor runs before the list is
            ' created. A fresh instance therefore never holds a Nothing list.
            MyBase.New()

            'インスタンス生成
            ReferLicenceGroupList = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DevicePermanentSetting.Parameter.ReferLicence.CReferLicenceGroupList

        End Sub

        '----------------------------------------------------------------------
        ' メソッド：複製
        '----------------------------------------------------------------------
        ''' <summary>
        ''' 複製を生成します。
        ''' </summary>
        ''' <returns>複製されたインスタンス</returns>
        ''' <remarks>複製されたインスタンスを返します。</remarks>
        Public Function Copy() As CReferLicence
            ' The empty list made by the constructor is discarded when the copied list replaces it
            ' below.
            Copy = New CReferLicence

            With Copy
                'ライセンス一覧
                .ReferLicenceGroupList = Me.ReferLicenceGroupList.Copy

            End With

        End Function

        '----------------------------------------------------------------------
        ' メソッド：比較
        '----------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CReferLicence) As Boolean
            Equals = False
            ' objInfo must not be Nothing, and the result is exactly the list's own Equals result.
            With objInfo
                'ライセンス一覧
                If Not (Me.ReferLicenceGroupList.Equals(.ReferLicenceGroupList)) Then Exit Function
            End With

            Return True
        End Function
    End Class
End Namespace
