' Wraps a single CPortInfoList so that it can be cloned and compared as one settings group. Copy
' hands the list to the list's own Copy method, and Equals defers entirely to the list's Equals.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.RawPort


Namespace Define.Objects.DeviceInfoDetail

    Public Class CRawPort

        '----------------------------------------------------------------------------
        '   メンバー変数
        '----------------------------------------------------------------------------
        Private myPortInfoList As CPortInfoList

        '----------------------------------------------------------------------------
        '   プロパティー
        '----------------------------------------------------------------------------
        Public Property PortInfoList As CPortInfoList
            Get
                Return myPortInfoList
            End Get

            Set(ByVal value As CPortInfoList)
                myPortInfoList = value
            End Set
        End Property


        '----------------------------------------------------------------------------
        '   コンストラクタ
        '----------------------------------------------------------------------------
        Public Sub New()
            ' Copy and Equals both call methods on this field, so it must stay non-Nothing. The
            ' setter does not prevent a caller from assigning Nothing.
            myPortInfoList = New CPortInfoList()
        End Sub


        '------------------------------------------------------------------------------
        '　機能：オブジェクト複製
        '　引数：
        '　戻値：CRawPort
        '　備考：
        '------------------------------------------------------------------------------
        Public Function Copy() As CRawPort

            Dim itmRet As New CRawPort
            Dim wk As CRawPort = itmRet

            ' The list is not shared by reference. The clone holds whatever CPortInfoList.Copy
            ' returns, so the clone and the source do not share the same list reference.
            wk.PortInfoList = Me.PortInfoList.Copy()

            wk = Nothing
            Return itmRet

        End Function


        '------------------------------------------------------------------------------
        '　機能：値比較
        '　引数：objInfo As CRawPort：比較対象
        '　戻値：True：一致、False：不一致
        '　備考：
        '------------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CRawPort) As Boolean

            Dim itmPara As CRawPort = objInfo

            ' With only one member, the result is exactly the list's Equals result. objInfo must
            ' not be Nothing.
            If (Not Me.PortInfoList.Equals(itmPara.PortInfoList)) Then
                Return (False)
            End If

            ' Only drops the local alias; it has no effect on objInfo.
            itmPara = Nothing
            Return (True)

        End Function

    End Class

End Namespace
