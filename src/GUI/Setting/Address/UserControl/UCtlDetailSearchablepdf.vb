' A Windows Forms user control edits searchable-PDF settings (on/off, OCR language, page direction
' correction) and an outline-PDF flag. SetData pushes stored values into the checkboxes and
' language combo, and GetData reads them back from the controls. GetText and GetValue turn the
' current control state into summary strings built from resource text. InitCombo fills the
' language combo and wires its change handler, and InitControl sets the initial enablement. Each
' user change raises DataChanged, and the enabled state of the language and direction controls
' follows the searchable-PDF checkbox and the PDF flag kept by SetCtlSearchablepdfEnable.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Address
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl
    Public Class UCtlDetailSearchablepdf
        Inherits System.Windows.Forms.UserControl

#Region "定数定義"
        Private myParameterInfo As CParameterInfo

        Private mySearchablePdf As Boolean
        Private mySelectLanguage As String
        Private myDirectionCorrectionSetting As Boolean
        Private myOutlinePdf As Boolean
        ''' <summary>
        ''' Starts True so the direction checkbox can be enabled before SetCtlSearchablepdfEnable
        ''' has run; SetSearchablepdPdfEnable reads it on every toggle of the searchable-PDF
        ''' checkbox.
        ''' </summary>
        Private myIsPdf As Boolean = True
#End Region

#Region "クラスイベント定義"
        ''' <summary>
        ''' Raised with Me as sender by every checkbox handler and the combo handler, so the host
        ''' sees this control rather than the inner control.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)
#End Region

#Region "コントロール関数"
        Public Sub SetData(ByVal _SearchablePdf As Boolean, _
                            ByVal _SelectLanguage As String, _
                            ByVal _DirectionCorrectionSetting As Boolean, _
                            ByVal _OutlinePdf As Boolean)
            'データの初期化
            Me.mySearchablePdf = _SearchablePdf
            Me.mySelectLanguage = _SelectLanguage
            Me.myDirectionCorrectionSetting = _DirectionCorrectionSetting
            Me.myOutlinePdf = _OutlinePdf

            'サーチャブルPDFを有効にする
            Me.chkSearchablepdf.Checked = mySearchablePdf

            ' Setting the checkbox above fires its CheckedChanged handler when the value changes,
            ' which updates enablement and raises DataChanged. Language and direction are pushed
            ' only when searchable PDF is on; otherwise the controls keep their earlier values.
            If Me.mySearchablePdf = True Then
                '言語選択
                Me.cmbLanguage.SelectedValue = Me.mySelectLanguage
                'ページの向きを補正する
                Me.chkdirection.Checked = Me.myDirectionCorrectionSetting
            End If

            'アウトラインPDF
            Me.chkOutlinePdf.Checked = Me.myOutlinePdf
        End Sub

        ''' <summary>
        ''' Reads the controls, not the fields set by SetData, so language and direction are
        ''' returned even when searchable PDF is off.
        ''' </summary>
        Public Sub GetData(ByRef _SearchablePdf As Boolean, _
                            ByRef _SelectLanguage As String, _
                            ByRef _DirectionCorrectionSetting As Boolean, _
                            ByRef _OutlinePdf As Boolean)
            'サーチャブルPDFを有効にする
            _SearchablePdf = Me.chkSearchablepdf.Checked

            '言語選択
            _SelectLanguage = Me.cmbLanguage.SelectedValue

            'ページの向きを補正する
            _DirectionCorrectionSetting = Me.chkdirection.Checked

            'アウトラインPDF
            _OutlinePdf = Me.chkOutlinePdf.Checked

        End Sub

        Public Sub InitCombo(ByVal _DataList As ArrayList)
            'Comboの設定
            CFormUtility.SetComboBoxItem(cmbLanguage, _DataList)
            ' The handler is attached after the items are filled, so filling the combo does not
            ' raise DataChanged.
            AddHandler Me.cmbLanguage.SelectedValueChanged, AddressOf cmbLanguage_SelectedValueChanged
        End Sub

        ''' <summary>
        ''' 画面の内容を取得する
        ''' </summary>
        Public Function GetText() As String
            ' Only the two flags show in the summary: both on gives the two resource names joined
            ' by "/", one on gives that name, and neither gives the Disable text.
            If Me.chkSearchablepdf.Checked = True Then
                If Me.chkOutlinePdf.Checked = True Then
                    Return CResource.GetResource("Searchablepdf", "", "") & "/" & CResource.GetResource("OutlinePdf", "", "")
                End If

                Return CResource.GetResource("Searchablepdf", "", "")
            End If

            If Me.chkOutlinePdf.Checked = True Then
                Return CResource.GetResource("OutlinePdf", "", "")
            End If
            Return CResource.GetResource("Disable", "", "")

        End Function

        ''' <summary>
        ''' 画面の内容を取得する
        ''' </summary>
        Public Function GetValue() As String
            Return CreateValueList(Me.chkSearchablepdf.Checked, Me.cmbLanguage.SelectedValue, Me.chkdirection.Checked, Me.chkOutlinePdf.Checked)
        End Function

        ''' <summary>
        ''' Builds the value string from the given flags rather than the controls. For example,
        ''' searchable on, language L, direction off and outline on gives "Enable,L,Disable,Enable"
        ''' in resource text. Searchable off and outline off gives "Disable,Disable", so the field
        ''' count is four or two.
        ''' </summary>
        Public Function CreateValueList(ByVal _SearchablePdf As Boolean, _
                                       ByVal _SelectLanguage As String, _
                                       ByVal _DirectionCorrectionSetting As Boolean, _
                                       ByVal _OutlinePdf As Boolean) As String

            Dim ret As String = ""

            If _SearchablePdf = True Then

                ret = CResource.GetResource("Enable", "", "") & "," & _
                            _SelectLanguage

                If _DirectionCorrectionSetting = True Then
                    ret = ret & "," & CResource.GetResource("Enable", "", "") & ","

                Else
                    ret = ret & "," & CResource.GetResource("Disable", "", "") & ","

                End If

            Else
                ' The trailing comma matches the ones added in the enabled branch, so the outline
                ' value appended below always follows a separator.
                ret = CResource.GetResource("Disable", "", "") & ","

            End If

            If _OutlinePdf = True Then

                ret = ret & CResource.GetResource("Enable", "", "")

            Else

                ret = ret & CResource.GetResource("Disable", "", "")

            End If

            Return ret
        End Function

        Public Sub InitControl(ByVal objDefineItem As CProgramKey, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
            'パラメータの保持
            myParameterInfo = objParameterInfo

            CComboBox.InitControl(Nothing, cmbLanguage, lblLanguage, objToolTip)

            ' Applies enablement from the checkbox's current state, since SetData may have set it
            ' before the handler ran.
            SetSearchablepdPdfEnable()
        End Sub

        Private Sub rdoAll_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub rdoSingle_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub cmbLanguage_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkSearchablepdf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSearchablepdf.CheckedChanged
            ' Enablement is updated before the event is raised, so listeners see the controls in
            ' their final state.
            SetSearchablepdPdfEnable()
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkdirection_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkdirection.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkOutlinePdf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOutlinePdf.CheckedChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Public Sub SetSearchablepdPdfEnable()
            If Me.chkSearchablepdf.Checked = True Then
                Me.cmbLanguage.Enabled = True
                ' The direction checkbox also depends on the PDF flag, so for non-PDF output it
                ' stays disabled even while searchable PDF is checked.
                Me.chkdirection.Enabled = Me.myIsPdf
            Else
                Me.cmbLanguage.Enabled = False
                Me.chkdirection.Enabled = False

            End If
        End Sub

        ''' <summary>
        ''' 項目の設定
        ''' </summary>
        Public Sub SetCtlSearchablepdfEnable(ByVal Enable As Boolean, ByVal IsPdf As Boolean)
            'サーチャブルPDFを有効にする
            Me.chkSearchablepdf.Enabled = Enable
            ' Stored so that later toggles of the checkbox reapply it through
            ' SetSearchablepdPdfEnable.
            Me.myIsPdf = IsPdf

            'チェックがはずれている場合
            '言語選択
            Me.lblLanguage.Enabled = Enable AndAlso chkSearchablepdf.Checked
            ' The language controls need both Enable and the check, while the direction checkbox
            ' needs IsPdf and the check and ignores Enable. For example, Enable=False and
            ' IsPdf=True with the box checked leaves the language disabled and the direction
            ' enabled.
            Me.cmbLanguage.Enabled = Enable AndAlso chkSearchablepdf.Checked
            'ページの向きを補正する
            Me.chkdirection.Enabled = IsPdf AndAlso chkSearchablepdf.Checked
        End Sub

        ''' <summary>
        ''' 項目の設定
        ''' </summary>
        Public Sub SetCtlOutlinePdfEnable(ByVal Enable As Boolean)
            'アウトラインPDFを有効にする
            Me.chkOutlinePdf.Enabled = Enable
        End Sub
#End Region
    End Class

End Namespace
