Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace GUI.UserComponent
''' <summary>
''' CTitle コンポーネント
''' </summary>
Public Class CTitle

#Region "Public Function"
    ''' <summary>
    ''' [ CTitle UserComponent : DispToolTip ]  Control に ToolTip を表示
    ''' [機能概要] Control に ToolTip を表示
    ''' </summary>
    ''' <param name="objTargetControl">対象の Control</param>
    ''' <param name="objToolTip">ToolTip 情報</param>
    ''' <param name="strItemName">項目名称</param>
    ''' <param name="strToolTipDefault">ToolTip デフォルト文字列</param>
    Public Shared Sub DispToolTip(ByVal objTargetControl As System.Windows.Forms.Control, ByVal objToolTip As System.Windows.Forms.ToolTip, ByVal strItemName As String, ByVal strToolTipDefault As String)
        ' Nothing is done if either the control or the tooltip is missing.
        If Not objTargetControl Is Nothing AndAlso Not objToolTip Is Nothing Then
            Dim strToolTip As String

            ' A tooltip already set on the control is kept. Only an empty one is replaced by the
            ' default.
            strToolTip = objToolTip.GetToolTip(objTargetControl)
            '取得した ToolTip が空文字の場合
            If strToolTip = "" Then
                '置換
                strToolTip = String.Format(strToolTipDefault, strItemName)
                ' {0} in the default text becomes the item name, e.g. "Select {0}" with "Level"
                ' gives "Select Level". Malformed braces make String.Format throw.
                objToolTip.SetToolTip(objTargetControl, strToolTip)
            End If
        End If
    End Sub

    ''' <summary>
    ''' [ CTitle UserComponent : DispNecessary ]  必須項目を表す * を表示
    ''' [機能概要] Label に * を表示
    ''' </summary>
    Public Shared Sub DispNecessary(ByVal objDefineItem As CDefineItem, ByVal objLabelTitle As System.Windows.Forms.Control)
        If Not objLabelTitle Is Nothing Then
            If Not objDefineItem Is Nothing Then
                '必須項目の場合、名前の末尾に * を付ける

                If objDefineItem.Necessary Then
                    ' "Level" becomes "Level*:". There is no check for an existing colon, so each
                    ' call appends again.
                    objLabelTitle.Text = String.Concat(objLabelTitle.Text, "*:")
                Else
                    objLabelTitle.Text = String.Concat(objLabelTitle.Text, ":")
                End If
            Else

                objLabelTitle.Text = String.Concat(objLabelTitle.Text, ":")
            End If
        End If
    End Sub

    ''' <summary>
    ''' [ CTitle UserComponent : GetItemName ]  ItemName を取得
    ''' [機能概要] ItemName を取得
    ''' </summary>
    ''' <remarks>
    ''' ToolTip を表示するために, 
    ''' (&?) を除去する
    ''' </remarks>
    Public Shared Function GetItemName(ByVal strItemName As String) As String
        Dim intIndex As Integer
        ' InStr is 1-based, so Left keeps the text before "(&": "Level(&L)" gives "Level".
        intIndex = InStr(strItemName, "(&")
        If intIndex > 0 Then
            strItemName = Left(strItemName, intIndex - 1)
        End If
        ' Any other "&" is dropped: "Le&vel" gives "Level". A doubled "&&" is dropped too.
        If InStr(strItemName, "&") > 0 Then
            strItemName = strItemName.Replace("&", "")
        End If

        Return strItemName
    End Function
#End Region

#Region "Public Sub : Panel Title Property"
    ''' <summary>
    ''' [ CTitle Panel : Panel Title Property ]
    ''' [機能概要] Panel Title Property 処理
    ''' </summary>
    Public Shared Sub InitPanel(ByRef lblPanelTitle As System.Windows.Forms.Label, ByRef lblListTitle As System.Windows.Forms.Label, ByRef lblSettingTitle As System.Windows.Forms.Label)
        ' Each label is optional. The panel title aligns top-left and the other two middle-left.
        If Not lblPanelTitle Is Nothing Then
            With lblPanelTitle
                .Text = CreateTitle(.Text)
                .TextAlign = System.Drawing.ContentAlignment.TopLeft
            End With
        End If
        If Not lblListTitle Is Nothing Then
            With lblListTitle
                .Text = CreateTitle(.Text)
                .TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            End With
        End If
        If Not lblSettingTitle Is Nothing Then
            With lblSettingTitle
                .Text = CreateTitle(.Text)
                .TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            End With
        End If
    End Sub
    Private Shared Function CreateTitle(ByVal strTitle As String) As String
        ' A colon is added only if the trimmed text does not already end with one, so repeated
        ' calls are harmless. "Title " becomes "Title :", and an empty title becomes ":".
        If Right(Trim(strTitle), 1) <> ":" Then
            strTitle += ":"
        End If
        Return strTitle
    End Function
#End Region

End Class
End Namespace
