' Prepares a ComboBox and its title label. If the combo box has no tooltip yet, it gets the
' "ToolTipDefault_ComboBox" resource text formatted with the label's item name. A given define
' item then appends "*:" or ":" to the label.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.UserComponent
''' <summary>
''' CComboBox コンポーネント
''' </summary>
Public Class CComboBox

#Region "Public Function"
    ''' <summary>
    ''' [ CComboBox UserComponent : InitControl ]  UserComponent 初期処理
    ''' [機能概要] 初期処理 (ToolTip + 必須項目表示)
    ''' </summary>
    Public Shared Sub InitControl(ByVal objDefineItem As CDefineItem, ByVal objComboBox As System.Windows.Forms.ComboBox, ByVal objLabelTitle As System.Windows.Forms.Label, ByRef objToolTip As System.Windows.Forms.ToolTip)
        Try
            Dim strToolTipDefault As String = CResource.GetResource("ToolTipDefault_ComboBox", "", "")
            ' Uses the label's text because the combo box has no caption; GetItemName turns
            ' "Name(&N)" into "Name".
            Dim strItemName As String = CTitle.GetItemName(objLabelTitle.Text)

            '初期処理 ToolTip
            Call CTitle.DispToolTip(objComboBox, objToolTip, strItemName, strToolTipDefault)
            ' With no define item, the label keeps its text with no colon added.
            If Not objDefineItem Is Nothing Then
                '必須項目表示
                Call CTitle.DispNecessary(objDefineItem, objLabelTitle)
            End If


        Catch ex As Exception
            ' The exception is swallowed after this message, so the caller goes on.
            MsgBox("CComboBox")
        Finally

        End Try

    End Sub
#End Region


End Class
End Namespace
