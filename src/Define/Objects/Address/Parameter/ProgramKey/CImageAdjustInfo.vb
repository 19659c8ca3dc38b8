' Wraps one nested CImageShift object for image adjustment. Copy calls CImageShift.Copy, so the
' new wrapper gets its own shift object rather than this one's instance. Equals returns whatever
' CImageShift.Equals reports for the two shift objects.
Option Explicit On 
Option Strict On

'======================================================================================
'クラス定義
'======================================================================================
Namespace Define.Objects.Address.Parameter.ProgramKey
''' <summary>
''' イメージ調整（プログラム）
''' </summary>
Public Class CImageAdjustInfo

    Private myImageShift As CImageShift = New CImageShift()

    Public Property ImageShift() As CImageShift
        Get
            Return myImageShift
        End Get
        Set(ByVal Value As CImageShift)
            myImageShift = Value
        End Set
    End Property


    '------------------------------------------
    ' コピー処理
    '-----------------------------------------
    ''' <summary>
    ''' 全てのプロパティをコピーした新しいオブジェクトを返します。
    ''' </summary>
    ''' <returns>この構造体の新しいコピー</returns>
    Public Function Copy() As CImageAdjustInfo
        Dim objNew As CImageAdjustInfo = New CImageAdjustInfo()

        With objNew
            ' If ImageShift has been set to Nothing, this call throws, so the property must hold
            ' an object when Copy runs.
            .ImageShift = Me.ImageShift.Copy()
        End With

        Return objNew
    End Function

    '------------------------------------------
    ' 等価処理
    '-----------------------------------------
    ''' <summary>
    ''' 全てのプロパティが等しい場合、Trueを返します。
    ''' </summary>
    ''' <param name="objInfo">比較する値</param>
    Public Function Equals(ByVal objInfo As CImageAdjustInfo) As Boolean
        With objInfo
            ' objInfo must not be Nothing; with a single member, the result is exactly the nested
            ' comparison.
            If Me.ImageShift.Equals(.ImageShift) = False Then Return False
        End With

        Return True
    End Function

End Class
End Namespace
