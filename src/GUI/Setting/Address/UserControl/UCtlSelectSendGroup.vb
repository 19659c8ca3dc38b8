' Two radio buttons let the user pick between a scanner send group and a fax send group.
' ObjectToGUI turns the stored "Scan" or "Fax" string into button states, and GUIToObject turns
' the button states back into that string. When a button becomes checked, its CheckedChanged
' handler goes through DoCheckChangedEvent, which raises SendGroupChanged with the matching enum
' value. InitControl applies the shared tooltip setup to both buttons.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.Setting.Address.UserControl

Partial Public Class UCtlSelectSendGroup
    Inherits System.Windows.Forms.UserControl

#Region "イベント定義"
    ''' <summary>送信グループ選択ボタン押下時に発生するイベントのデリゲート</summary>
    ''' <param name="sendGroupType">選択された送信グループの種類</param>
    Public Delegate Sub SendGroupEventHandler(ByVal sendGroupType As CEnumDefine.SendGroupType)

    ''' <summary>送信グループ選択ボタン押下時に発生するイベント</summary>
    Public Event SendGroupChanged As SendGroupEventHandler
#End Region

#Region "パブリックメソッド"
    ''' <summary>
    '''   Object の情報を画面項目へ設定します。 
    ''' </summary>
    ''' <param name="strSendGroup">送信グループの種類</param>
    Public Sub ObjectToGUI(ByVal strSendGroup As String)
        ' Only the exact strings "Scan" and "Fax" match. Any other value leaves both buttons as
        ' they are.
        Select Case strSendGroup
            '選択情報の判定
            Case "Scan" ' スキャナグループ
                ' Checking a button that was unchecked fires its CheckedChanged handler, so
                ' loading a value also raises SendGroupChanged. Reloading the value that is
                ' already checked raises nothing.
                rdoScanGroup_Acs.Checked = True  ' スキャナグループ選択

                rdoFaxGroup_Acs.Checked = False  ' ファクスグループ選択解除

            Case "Fax" ' ファクスグループ
                rdoScanGroup_Acs.Checked = False  ' スキャナグループ選択解除

                rdoFaxGroup_Acs.Checked = True  ' ファクスグループ選択

        End Select
    End Sub

    ''' <summary>
    '''   画面項目の情報を Object へ設定します。 
    ''' </summary>
    ''' <param name="strSendGroup">送信グループの種類</param>
    Public Sub GUIToObject(ByRef strSendGroup As String)
        ' Every state other than the scanner button being checked yields "Fax", including the case
        ' where neither button is checked.
        If rdoScanGroup_Acs.Checked = True Then ' スキャナグループ選択
            strSendGroup = "Scan"
        Else       ' ファクスグループ選択
            strSendGroup = "Fax"
        End If
    End Sub

    ''' <summary>
    '''   コントロールの初期化処理を実施します。
    ''' </summary>
    ''' <param name="objToolTip">ツールチップオブジェクト</param>
    Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip)
        ' スキャナグループ
        GUI.UserComponent.CRadioButton.InitControl(rdoScanGroup_Acs, objToolTip)
        ' ファクスグループ
        GUI.UserComponent.CRadioButton.InitControl(rdoFaxGroup_Acs, objToolTip)
    End Sub
#End Region

#Region "プライベートメソッド"
    ''' <summary>選択状態に変更があった場合、イベントを発生する[送信グループ]</summary>
    ''' <param name="blnChecked">選択状態</param>
    ''' <param name="objSendGroupType">送信グループの種類</param>
    Private Sub DoCheckChangedEvent(ByVal blnChecked As Boolean, ByVal objSendGroupType As CEnumDefine.SendGroupType)
        ' A single switch fires CheckedChanged on both buttons. The button turning off arrives
        ' with False and is ignored, so only one event is raised. For example, moving from Scan to
        ' Fax raises FaxGroup once.
        If blnChecked Then
            RaiseEvent SendGroupChanged(objSendGroupType)
        End If
    End Sub
#End Region

#Region "ボタン押下イベント[送信グループ]"
    Private Sub rdoFaxGroup_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFaxGroup_Acs.CheckedChanged
        Me.DoCheckChangedEvent(rdoFaxGroup_Acs.Checked, CEnumDefine.SendGroupType.FaxGroup)
    End Sub
    Private Sub rdoScanGroup_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoScanGroup_Acs.CheckedChanged
        Me.DoCheckChangedEvent(rdoScanGroup_Acs.Checked, CEnumDefine.SendGroupType.ScanGroup)
    End Sub
#End Region

#Region "プロパティ"
    ''' <summary>スキャナグループラジオボタンのEnabledプロパティ取得・設定</summary>
    ''' <value>スキャナグループラジオボタンの有効状態</value>
    ''' <returns>スキャナグループラジオボタンの有効状態</returns>
    Public Property ScanGroupEnabled() As Boolean
        Get
            ' A disabled button can still be checked, and GUIToObject still reports it.
            Return rdoScanGroup_Acs.Enabled
        End Get
        Set(ByVal value As Boolean)
            rdoScanGroup_Acs.Enabled = value
        End Set
    End Property

    ''' <summary>ファクスグループラジオボタンのEnabledプロパティ取得・設定</summary>
    ''' <value>ファクスグループラジオボタンの有効状態</value>
    ''' <returns>ファクスグループラジオボタンの有効状態</returns>
    Public Property FaxGroupEnabled() As Boolean
        Get
            Return rdoFaxGroup_Acs.Enabled
        End Get
        Set(ByVal value As Boolean)
            rdoFaxGroup_Acs.Enabled = value
        End Set
    End Property
#End Region

End Class
End Namespace
