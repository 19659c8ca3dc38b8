Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.UserComponent
''' <summary>
''' [ CCheckBox UserComponent ]  UserComponent
''' [機能概要] 初期化関数群
''' </summary>
Public Class CCheckBox

#Region "Public Function"
    ''' <summary>
    ''' [ CCheckBox UserComponent : InitControl ]  UserComponent 初期処理
    ''' [機能概要] 初期処理 (ToolTip)
    ''' </summary>
    Public Shared Sub InitControl(ByVal objCheckBox As System.Windows.Forms.CheckBox, ByRef objToolTip As System.Windows.Forms.ToolTip)
        ' The item name is the box's own text without its mnemonic. Any failure shows only the
        ' class name in a message box and is not rethrown.
        Try
            Dim strToolTipDefault As String = CResource.GetResource("ToolTipDefault_CheckBox_2", "", "")
            Dim strItemName As String = CTitle.GetItemName(objCheckBox.Text)

            Call CTitle.DispToolTip(objCheckBox, objToolTip, strItemName, strToolTipDefault)
        Catch ex As Exception
            MsgBox("CCheckBox")
        Finally

        End Try

    End Sub
#End Region

End Class
End Namespace
