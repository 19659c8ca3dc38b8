' Holds the encrypted-PDF settings: an encryption level and an open password, each a CDefineItem,
' plus a CAuthorizeSetting for permissions. The constructor fills all three properties so that
' Copy and Equals can call into them without null checks. Copy builds a fresh instance and fills
' it from this one. Equals walks the same three properties in a fixed order and stops at the first
' one that differs.
Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 暗号化PDFの設定情報アクセスオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CEncipherPdfSetting
        ''' <summary>
        ''' 暗号化レベル設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property EncipherLevel() As CDefineItem

        ''' <summary>
        ''' 開くためのパスワード
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property OpenPassword() As CDefineItem

        ''' <summary>
        ''' 権限設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AuthorizeSetting() As CAuthorizeSetting

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()

            ' All three start non-Nothing, but the properties are public and settable, so a caller
            ' that later assigns Nothing makes Copy or Equals throw.
            EncipherLevel = New CDefineItem
            OpenPassword = New CDefineItem
            AuthorizeSetting = New CAuthorizeSetting
        End Sub

        ''' <summary>
        ''' オブジェクトのコピーを作成する
        ''' </summary>
        ''' <returns>完全コピーを行ったオブジェクト</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CEncipherPdfSetting

            '1.インスタンス作成
            Copy = New CEncipherPdfSetting

            ' Copy is the function's own return variable, so the instance filled here is what the
            ' caller receives.
            With Copy

                'パラメータ設定
                .EncipherLevel = EncipherLevel
                ' The two CDefineItem values are assigned directly, while AuthorizeSetting goes
                ' through its own Copy.
                .OpenPassword = OpenPassword

                '権限設定
                .AuthorizeSetting = AuthorizeSetting.Copy

            End With

        End Function

        ''' <summary>
        ''' オブジェクト比較
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>True：同じ、False：異なる</returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CEncipherPdfSetting) As Boolean

            With objInfo

                '1.暗号化レベル設定のチェック
                If Me.EncipherLevel.Equals(.EncipherLevel) = False Then Return False

                '2.開くためのパスワードのチェック
                If Me.OpenPassword.Equals(.OpenPassword) = False Then Return False

                '3.権限設定のチェック
                If Me.AuthorizeSetting.Equals(.AuthorizeSetting) = False Then Return False

            End With

            Return True
        End Function
    End Class
End Namespace
