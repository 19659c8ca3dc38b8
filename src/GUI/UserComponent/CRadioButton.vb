' Sets a default tooltip on a RadioButton that has none yet. The tooltip uses the button's own
' text, with access-key markers removed, as the item name. The format comes from the same resource
' key the combo box uses. Any exception ends in a message box and is not rethrown.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.UserComponent
''' <summary>
''' CRadioButton コンポーネント
''' </summary>
Public Class CRadioButton

#Region "Public Function"
    ''' <summary>
    ''' [ CRadioButton UserComponent : InitControl ]  UserComponent 初期処理
    ''' [機能概要] 初期処理 (ToolTip)
    ''' </summary>
    Public Shared Sub InitControl(ByVal objRadioButton As System.Windows.Forms.RadioButton, ByVal objToolTip As System.Windows.Forms.ToolTip)
        Try
            Dim strToolTipDefault As String = CResource.GetResource("ToolTipDefault_ComboBox", "", "")
            Dim strItemName As String = CTitle.GetItemName(objRadioButton.Text)

            Call CTitle.DispToolTip(objRadioButton, objToolTip, strItemName, strToolTipDefault)

        Catch ex As Exception
            MsgBox("CRadioButton")
        Finally

        End Try

    End Sub
#End Region


End Class
End Namespace
