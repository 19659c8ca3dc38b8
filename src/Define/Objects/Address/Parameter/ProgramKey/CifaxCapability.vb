' Wraps one nested CCapability object, created along with the wrapper. Copy duplicates it through
' CCapability.Copy, so the new wrapper does not hold this one's instance. Equals defers entirely
' to CCapability.Equals.
Option Explicit On 
Option Strict On

'======================================================================================
'クラス定義
'======================================================================================
Namespace Define.Objects.Address.Parameter.ProgramKey
''' <summary>
''' Capability
''' </summary>
Public Class CIfaxCapability

    Private myCapability As CCapability = New CCapability()

    Public Property Capability() As CCapability
        Get
            Return myCapability
        End Get
        Set(ByVal Value As CCapability)
            myCapability = Value
        End Set
    End Property

    '------------------------------------------
    ' コピー処理
    '-----------------------------------------
    ''' <summary>
    ''' 全てのプロパティをコピーした新しいオブジェクトを返します。
    ''' </summary>
    ''' <returns>この構造体の新しいコピー</returns>
    Public Function Copy() As CIfaxCapability
        Dim objNew As CIfaxCapability = New CIfaxCapability()

        With objNew
            ' Capability must not be Nothing here, since its Copy is called; the resulting object
            ' replaces the default one the new wrapper was built with.
            .Capability = Me.Capability.Copy()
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
    Public Function Equals(ByVal objInfo As CIfaxCapability) As Boolean
        With objInfo
            ' objInfo must not be Nothing, and the result is exactly what the capability
            ' comparison returns.
            If Me.Capability.Equals(.Capability) = False Then Return False
        End With

        Return True
    End Function

End Class
End Namespace
