' Holds the footer settings: a text item as a CDefineItem and five header/footer sub-objects for
' distribution number, date and time, user/track name, serial number and job number. The
' constructor creates every property, Copy fills a new CFooter from this one, and Equals compares
' the same six properties in declaration order. Copy assigns the text item directly but calls Copy
' on each of the five sub-objects, so how each of those copies itself decides what the new footer
' holds. Equals returns False at the first mismatch, so later properties are not examined once one
' differs.
Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines
Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' フッター情報アクセスオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CFooter

        ''' <summary>
        ''' フッターの文字列
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CharacterString() As CDefineItem

        ''' <summary>
        ''' フッターの配送番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property DistributionNumber() As CHeaderFooterDistributionNumber

        ''' <summary>
        ''' フッターの日時
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property DateTime() As CHeaderFooterDateTime

        ''' <summary>
        ''' フッターのユーザー/トラック名
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property UserTrackName() As CHeaderFooterUserTrackName

        ''' <summary>
        ''' フッターのシリアル番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property SerialNumber() As CHeaderFooterSerialNumber

        ''' <summary>
        ''' フッターのジョブ番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property JobNumber() As CHeaderFooterJobNumber

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            'プロパティの初期化
            CharacterString = New CDefineItem
            ' Each sub-object is created here because Copy calls .Copy on all five and Equals
            ' calls .Equals on them, and a property left or set to Nothing would throw in either
            ' method.
            DistributionNumber = New CHeaderFooterDistributionNumber
            DateTime = New CHeaderFooterDateTime
            UserTrackName = New CHeaderFooterUserTrackName
            SerialNumber = New CHeaderFooterSerialNumber
            JobNumber = New CHeaderFooterJobNumber

        End Sub

        ''' <summary>
        ''' オブジェクトのコピーを作成する
        ''' </summary>
        ''' <returns>完全コピーを行ったオブジェクト</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CFooter

            'インスタンス作成
            Copy = New CFooter

            ' Assigning through Copy, the function's return variable, means the new CFooter is
            ' returned without an explicit Return statement.
            With Copy
                'フッターの文字列
                .CharacterString = CharacterString
                'フッターの配送番号
                .DistributionNumber = DistributionNumber.Copy

                'フッターの日時
                .DateTime = DateTime.Copy

                'フッターのユーザー/トラック名
                .UserTrackName = UserTrackName.Copy

                'フッターのシリアル番号
                .SerialNumber = SerialNumber.Copy

                'フッターのジョブ番号
                .JobNumber = JobNumber.Copy
            End With

        End Function

        ''' <summary>
        ''' オブジェクト比較
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>True:同じ False:異なる</returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CFooter) As Boolean

            ' objInfo must not be Nothing, because the first member access through the With block
            ' would throw a NullReferenceException.
            With objInfo
                'フッターの文字列
                If Me.CharacterString.Equals(.CharacterString) = False Then Return False
                'フッターの配送番号
                If Me.DistributionNumber.Equals(.DistributionNumber) = False Then Return False
                'フッターの日時
                If Me.DateTime.Equals(.DateTime) = False Then Return False
                'フッターのユーザー/トラック名
                If Me.UserTrackName.Equals(.UserTrackName) = False Then Return False
                'フッターのシリアル番号
                If Me.SerialNumber.Equals(.SerialNumber) = False Then Return False
                'フッターのジョブ番号
                If Me.JobNumber.Equals(.JobNumber) = False Then Return False
            End With

            ' Reached only when all six properties matched, including the five sub-objects
            ' compared through their own Equals.
            Return True
        End Function
    End Class
End Namespace
