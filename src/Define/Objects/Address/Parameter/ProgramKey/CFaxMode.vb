Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' FAXのモード設定アクセス情報オブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CFaxMode
        ''' <summary>
        ''' FAX設定項目
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PhoneNumber() As CDefineItem

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' PhoneNumber is created here so Copy and Equals need no Nothing check.
            PhoneNumber = New CDefineItem
        End Sub

        ''' <summary>
        ''' オブジェクトのコピーを作成する
        ''' </summary>
        ''' <returns>完全コピーを行ったオブジェクト</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CFaxMode

            'インスタンス作成
            Copy = New CFaxMode

            ' PhoneNumber is given to the copy by plain assignment, not through a Copy call.
            With Copy
                'パラメータ設定
                .PhoneNumber = PhoneNumber
            End With

        End Function

        ''' <summary>
        ''' オブジェクト比較
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>True：同じ、False：異なる</returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CFaxMode) As Boolean
            ' objInfo must not be Nothing; reading .PhoneNumber on it throws
            ' NullReferenceException.
            With objInfo
                If Me.PhoneNumber.Equals(.PhoneNumber) = False Then Return False
            End With
            ' True means PhoneNumber, the only member, is equal.
            Return True
        End Function
    End Class
End Namespace
