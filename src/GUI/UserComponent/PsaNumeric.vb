Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace GUI.UserComponent
''' <summary>
''' 数値入力コンポーネント
''' A NumericUpDown whose range InitControl takes from the define item's Min and Max.
''' </summary>
Public Class PsaNumeric
    Inherits NumericUpDown

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New()
        container.Add(Me)
    End Sub

#Region "Public Function"
    ''' <summary>
    ''' [ PsaNumeric UserComponent : InitControl ]  UserComponent 初期処理
    ''' [機能概要] 初期処理 (範囲)
    ''' </summary>
    ''' <param name="objDefineItem">定義情報(Nothing 可)</param>
    ''' <param name="objToolTip">ToolTip(未使用、Nothing 可)</param>
    Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByVal objToolTip As ToolTip)
        If Not objDefineItem Is Nothing Then
            ' An empty or unreadable bound leaves that side as it is.
            Dim decValue As Decimal
            If Decimal.TryParse(objDefineItem.Min, decValue) Then
                Me.Minimum = decValue
            End If
            If Decimal.TryParse(objDefineItem.Max, decValue) Then
                Me.Maximum = decValue
            End If
        End If
    End Sub
#End Region

End Class
End Namespace
