' A Windows Forms user control that edits the fax settings of an address entry. InitControl sets
' up the number box, the five check boxes and the line combo, and ObjectToGUI loads a fax mode and
' a common fax mode into them. GUIToObject writes the control values back into the same two
' objects. The G3 check box gates the other options and the V34 check box gates ECM; both rules
' are reapplied after loading and by the CheckedChanged handlers.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Address.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace GUI.Setting.Address.UserControl
Public Class UCtlFax
    Inherits System.Windows.Forms.UserControl
    Private myIsPrefixSuffix As Boolean = False

    'コンストラクタ
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム コントロール用に、デザイン時に必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub

    ''' <summary>初期化処理</summary>
    Private Sub myInit()
    End Sub

    ''' <summary>オブジェクト変換処理</summary>
    ''' <param name="objFaxMode"></param>
    ''' <param name="objFaxCommonMode"></param>
    ''' <remarks>オブジェクト→GUI変換</remarks>
    Public Sub ObjectToGUI(ByVal objFaxMode As CFaxMode, ByVal objFaxCommonMode As CFaxCommonMode)
        With objFaxMode
            txtNumber.Text = .PhoneNumber
        End With
        With objFaxCommonMode
            chkG3_Acs.Checked = .IsFaxCapability
            chkComm_Acs.Checked = .IsOverseas
            chkCheck_Acs.Checked = .IsCheck
            ' The V34 and ECM boxes are only ever set to checked here, never cleared, so a False
            ' value leaves each box as it already was.
            If .IsV34ModemOFF = True Then
                chkV34_Acs.Checked = True
            End If
            If .IsEcmOFF = True Then
                chkECM_Acs.Checked = True
            End If
            ' Setting the G3 box above may already have run SetControlEnabled through its handler,
            ' but calling both helpers afterwards makes the enabled states match even when no
            ' checked value changed.
            cmbLine.SelectedValue = .CommLine.CommLine
        End With
        'IsFaxCapabilityに依存する処理
        SetControlEnabled()
        'V34に依存する処理
        SetV34Enable()
    End Sub

    ''' <summary>GUI変換処理</summary>
    ''' <param name="objFaxMode"></param>
    ''' <param name="objFaxCommonMode"></param>
    ''' <remarks>GUI→オブジェクト変換</remarks>
    Public Sub GUIToObject(ByRef objFaxMode As CFaxMode, ByRef objFaxCommonMode As CFaxCommonMode)
        With objFaxMode
            .PhoneNumber = txtNumber.Text
        End With
        With objFaxCommonMode
            .IsFaxCapability = chkG3_Acs.Checked
            ' When G3 is unchecked, only IsFaxCapability is written, and the object's other fields
            ' keep their previous values.
            If .IsFaxCapability = True Then
                .IsOverseas = chkComm_Acs.Checked
                .IsV34ModemOFF = chkV34_Acs.Checked
                ' ECM-off is stored only alongside V34-off; with the V34 box cleared it is forced
                ' to False, matching SetV34Enable, which disables and clears the ECM box.
                If chkV34_Acs.Checked = True Then
                    .IsEcmOFF = chkECM_Acs.Checked
                Else
                    .IsEcmOFF = False
                End If
                .IsCheck = chkCheck_Acs.Checked
                .CommLine.CommLine = cmbLine.SelectedValue
            End If
        End With
    End Sub

    ''' <summary>初期化処理</summary>
    ''' <remarks>コントロール初期化処理</remarks>
    Public Sub InitControl(ByVal objDefine As Define.Objects.Address.Parameter.ProgramKey.CFaxMode, _
                           ByRef objLabelNecessary As Label, _
                           ByRef objToolTip As ToolTip, _
                           ByVal blnSupportFax2nd As Boolean, _
                           ByVal blnSupportPrefixSuffix As Boolean)
        '各種コントロール初期化
        txtNumber.InitControl(objDefine.PhoneNumber, _
                              PsaInputText.ControlType.MultiLine, _
                              lblNumber_Acs, _
                              objLabelNecessary, _
                              objToolTip)
        CCheckBox.InitControl(chkG3_Acs, objToolTip)
        CCheckBox.InitControl(chkComm_Acs, objToolTip)
        CCheckBox.InitControl(chkCheck_Acs, objToolTip)
        CCheckBox.InitControl(chkV34_Acs, objToolTip)
        CCheckBox.InitControl(chkECM_Acs, objToolTip)

        ' The combo is initialised with no define object and then filled with the item list from
        ' CAbbr.
        CComboBox.InitControl(Nothing, cmbLine, lblLine_Acs, objToolTip)
        CFormUtility.SetComboBoxItem(cmbLine, CAbbr.GetComLineItemList)

        '2008.05.06 追加コメントアウトを外す
        '2008.04.25 追加
        lblLine_Acs.Visible = blnSupportFax2nd
        ' The line label and combo are only hidden, not skipped, so GUIToObject still copies the
        ' combo's SelectedValue whenever G3 is checked.
        cmbLine.Visible = blnSupportFax2nd

    End Sub

    ''' <summary>
    ''' Runs on every change to the G3 box, whether the user clicks it or ObjectToGUI assigns it.
    ''' </summary>
    Private Sub chkG3_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkG3_Acs.CheckedChanged
        SetControlEnabled()
    End Sub

    ''' <summary>Check有効無効</summary>
    ''' <remarks>Check系コントロールの有効無効設定を行う</remarks>
    Private Sub SetControlEnabled()
        With Me
            Dim blnEnabled As Boolean = chkG3_Acs.Checked
            chkComm_Acs.Enabled = blnEnabled
            chkCheck_Acs.Enabled = blnEnabled
            grpV34ECM.Enabled = blnEnabled
            '2008.05.06 追加コメントアウトを外す
            '2008.04.25 追加
            lblLine_Acs.Enabled = blnEnabled
            cmbLine.Enabled = blnEnabled
        End With
    End Sub

#Region "V34有効、ECM1無効"

    ''' <summary>
    ''' V34チェックボックスイベント処理設定
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub chkV34_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkV34_Acs.CheckedChanged
        SetV34Enable()
    End Sub

    ''' <summary>
    ''' V34連動コントロール制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetV34Enable()
        With Me
            ' ECM is usable only while the V34 box is checked. Unchecking V34 also unchecks ECM,
            ' so a stale ECM tick cannot survive.
            If chkV34_Acs.Checked = True Then
                chkECM_Acs.Enabled = True
            Else
                chkECM_Acs.Enabled = False
                chkECM_Acs.Checked = False
            End If
        End With
    End Sub

#End Region
End Class
End Namespace
