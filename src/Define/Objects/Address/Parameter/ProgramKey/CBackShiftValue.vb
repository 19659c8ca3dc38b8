' Combines a CHorizontal and a CVertical object into one back-shift setting. Both members are
' nested setting objects rather than plain items. Copy therefore delegates to their Copy methods,
' and Equals delegates to their Equals methods, checking Horizontal first and stopping at the
' first mismatch.
Namespace Define.Objects.Address.Parameter.ProgramKey
    ''----------------------------------------------------------------------------
    ''Class Name        :   BackShiftValue設定情報オブジェクトクラス
    ''----------------------------------------------------------------------------
    Public Class CBackShiftValue

        Private myHorizontal As CHorizontal
        Private myVertical As CVertical

#Region "Coronaプロパティ"

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Horizontal
        ''--------------------------------------------------------------------------
        Public Property Horizontal() As CHorizontal
            Get
                Return myHorizontal
            End Get
            Set(ByVal value As CHorizontal)
                ' The setter stores the reference unchecked. Copy and Equals both call into
                ' Horizontal, so it must not be left as Nothing.
                myHorizontal = value
            End Set
        End Property

        ''--------------------------------------------------------------------------
        '' 機能: Coronaプロパティ Vertical
        ''--------------------------------------------------------------------------
        Public Property Vertical() As CVertical
            Get
                Return myVertical
            End Get
            Set(ByVal value As CVertical)
                myVertical = value
            End Set
        End Property

#End Region

#Region "初期化処理"

        ''--------------------------------------------------------------------------
        '' 機能: 初期化処理
        ''--------------------------------------------------------------------------
        Public Sub New()
            MyBase.New()

            ' Both parts are created here because Copy and Equals call into them unconditionally,
            ' and a fresh instance must support both.
            myHorizontal = New CHorizontal
            myVertical = New CVertical

        End Sub

#End Region

#Region "コピーメソッド"
        ''--------------------------------------------------------------------------
        '' 機能: このインスタンス情報をディープコピーします。
        ''--------------------------------------------------------------------------
        Public Function Copy() As CBackShiftValue
            ' The CHorizontal and CVertical made by this constructor are replaced at once by
            ' copies of this object's parts.
            Dim tmpObject As CBackShiftValue = New CBackShiftValue

            'インスタンスの各プロパティの値をコピーする
            With tmpObject
                ' The new object gets a fresh CHorizontal from Horizontal.Copy and a fresh
                ' CVertical from Vertical.Copy, rather than this object's own instances. How deep
                ' each part is copied is decided by those classes.
                .Horizontal = Me.Horizontal.Copy
                .Vertical = Me.Vertical.Copy
            End With
            Return tmpObject
        End Function
#End Region

#Region "比較処理"
        ''--------------------------------------------------------------------------
        '' 機能: 自身と引数に渡された、指定のインスタンス情報が等しいか判断します。
        ''--------------------------------------------------------------------------
        Public Function Equals(ByVal objInfo As CBackShiftValue) As Boolean
            ' objInfo must not be Nothing, because its Horizontal and Vertical are read directly.
            With objInfo
                'Horizontal
                If Not (Me.Horizontal.Equals(.Horizontal)) Then
                    Return False
                End If
                'Vertical
                If Not (Me.Vertical.Equals(.Vertical)) Then
                    ' Vertical is compared only when Horizontal already matched. If Horizontal
                    ' differs, this check never runs.
                    Return False
                End If
            End With
            ' True only when both nested Equals calls returned True.
            Return True
        End Function

#End Region

    End Class
End Namespace
