' Edits an original-erase setting in one of two modes: a single frame width in ctlFrame, or four
' separate edge widths in ctlTop, ctlBottom, ctlRight and ctlLeft. InitControl must run first,
' because it binds each child control to its definition and unit and sets the help label. SetData
' loads a COriginalErase into the children and chooses the mode, GetData writes the mode and
' values back, and GetValue/CreateValueList turn the current input into one summary string.
' Changes in any child control or either mode radio button are forwarded as this control's
' DataChanged event.
Namespace GUI.Setting.Address.UserControl
Public Class UCtlDetailErase

#Region "  < 変数宣言 >  "

#End Region

#Region "  < Event >  "
    ''' <summary>データ変更イベント</summary>
    Public Event DataChanged(ByVal sender As Object)
#End Region

#Region "  < 初期化処理 >  "

    Public Sub New()

        InitializeComponent()

        ' myInit runs after InitializeComponent, so the designer-created child controls already
        ' exist when it is reached.
        myInit()

    End Sub

    Private Sub myInit()

    End Sub
#End Region

#Region "  < 外部メソッド >  "

    ''' <summary>
    ''' Reads or replaces the label text that InitControl fills with the unit-specific help, so
    ''' setting it overrides that help.
    ''' </summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' 記録された値を表示
    ''' </summary>
    ''' <param name="objOriginalErase"></param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal objOriginalErase As DataObjectV511s.Device.Address.Parameter.COriginalErase)

        ' Three cases. In frame mode ctlFrame shows .Top and the edges show "0". When all four
        ' edges are zero, the data is shown as frame mode with width .Top, which is "0", while the
        ' edges radio stays selected. Otherwise each edge shows its own value. For example,
        ' "0","0","0","0" with IsFrameErase False gives frame "0", edges "0", and the edges mode
        ' selected. The Right/Left argument order does not matter here, because all four values
        ' are only compared to zero.
        With objOriginalErase

            ' 原稿消し条件判定
            rdoFrameSetting_Acs.Checked = .IsFrameErase

            ' 中央消しの枠消し⇔枠消し変換ロジック
            If rdoFrameSetting_Acs.Checked = True Then
                '★枠消し設定の初期化
                ctlTop.SetData("0")
                ctlBottom.SetData("0")
                ctlRight.SetData("0")
                ctlLeft.SetData("0")
                ctlFrame.SetData(.Top)

            ElseIf IsCenterErase(.Top, .Bottom, .Right, .Left) Then
                '★枠消し設定の初期化
                ctlTop.SetData("0")
                ctlBottom.SetData("0")
                ctlRight.SetData("0")
                ctlLeft.SetData("0")
                ctlFrame.SetData(.Top)
                '★枠消し設定の表示切り替え
                If rdoFrameSetting_Acs.Checked = False Then
                    rdoFractionalSetting_Acs.Checked = True
                End If

            Else
                ' Separate edges: each edge shows its own value, and the frame control is reset to
                ' "0".
                ctlTop.SetData(.Top)
                ctlBottom.SetData(.Bottom)
                ctlRight.SetData(.Right)
                ctlLeft.SetData(.Left)
                ctlFrame.SetData("0")
                rdoFractionalSetting_Acs.Checked = True
            End If

        End With

        ' 非表示設定
        SetEnabled()
    End Sub
    
    ''' <summary>原稿消し判定（中央消し⇔枠消し逆変換に使用）</summary>
    ''' <returns></returns>
    ''' <remarks>中央消しの枠消し⇔枠消し変換ロジック</remarks>
    Private Function IsCenterErase() As Boolean

        ' Tests the values currently held in the four edge controls, not the stored data.
        Return IsCenterErase(ctlTop.GetValue, ctlBottom.GetValue, ctlLeft.GetValue, ctlRight.GetValue)

    End Function

    ''' <summary>原稿消し判定（中央消し⇔枠消し逆変換に使用）</summary>
    ''' <param name="strTop"></param>
    ''' <param name="strBottom"></param>
    ''' <param name="strLeft"></param>
    ''' <param name="strRight"></param>
    ''' <returns></returns>
    ''' <remarks>中央消しの枠消し⇔枠消し変換ロジック</remarks>
    Private Function IsCenterErase(ByVal strTop As String, ByVal strBottom As String, ByVal strLeft As String, ByVal strRight As String) As Boolean
        ' 中央消しか判定
        If CDec(strTop) = 0 And _
           CDec(strBottom) = 0 And _
           CDec(strLeft) = 0 And _
           CDec(strRight) = 0 Then

            ' Reached only when all four values convert to zero, e.g. "0","0.0","0","0"; a single
            ' "1" gives False. "And" does not short-circuit, so all four strings are converted,
            ' and empty or non-numeric text makes CDec throw rather than return False.
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' コントロールをEnable設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabled()

        ' Exactly one group is enabled at a time: in frame mode only ctlFrame, otherwise only the
        ' four edge controls.
        Dim bolBoxEnabled As Boolean
        Dim bolFrameEnabled As Boolean

        If rdoFrameSetting_Acs.Checked = True Then
            bolFrameEnabled = True
            bolBoxEnabled = False
        Else
            bolFrameEnabled = False
            bolBoxEnabled = True
        End If

        ctlTop.Enabled = bolBoxEnabled
        ctlBottom.Enabled = bolBoxEnabled
        ctlRight.Enabled = bolBoxEnabled
        ctlLeft.Enabled = bolBoxEnabled

        ctlFrame.Enabled = bolFrameEnabled
    End Sub

    ''' <summary>
    ''' 入力された値を保存
    ''' </summary>
    ''' <param name="objOriginalErase"></param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef objOriginalErase As DataObjectV511s.Device.Address.Parameter.COriginalErase)

        ' Mode and values are written together, so the stored IsFrameErase always matches which
        ' controls supplied the numbers.
        With objOriginalErase

            ' 原稿消し条件判定
            .IsFrameErase = rdoFrameSetting_Acs.Checked

            ' In frame mode the frame width is read into .Top and then copied to the other three
            ' edges, so every edge holds the same width.
            If rdoFrameSetting_Acs.Checked = True Then
                '★枠消し用の値は上だけに入れる。
                ctlFrame.GetData(.Top)
                .Bottom = .Top
                .Right = .Top
                .Left = .Top
            Else
                ctlTop.GetData(.Top)
                ctlBottom.GetData(.Bottom)
                ctlRight.GetData(.Right)
                ctlLeft.GetData(.Left)
            End If

        End With

    End Sub

    ''' <summary>
    ''' 枠消し位置を文字列に変換
    ''' </summary>
    ''' <param name="_FrameErase">枠消し位置の設定値</param>
    ''' <returns>設定値の文字列</returns>
    ''' <remarks>枠消し・ふちけし禁止設定追加 V3.5</remarks>
    Public Function CreateValueList(ByVal _FrameErase As Boolean, _
                                ByVal _ValueTop As String, _
                                ByVal _ValueBottom As String, _
                                ByVal _ValueLeft As String, _
                                ByVal _ValueRight As String, _
                                ByVal _ValueFrame As String) As String

        ' 枠を消されている場合
        If _FrameErase = True Then
            ' 枠の値が設定されていない場合、 または、枠の値が0の場合
            If _ValueFrame Is Nothing OrElse _
                    _ValueFrame.Length = 0 OrElse _
                    (IsNumeric(_ValueFrame) AndAlso CDbl(_ValueFrame) = 0) Then
                ' In frame mode, a missing, empty or numerically zero value becomes "0"; for
                ' example "0.00" returns "0".
                Return "0"
            Else
                If IsNumeric(_ValueFrame) Then
                    ' Numeric text is normalised through Double, so "5.50" returns "5.5".
                    Return CDbl(_ValueFrame).ToString
                Else
                ' Non-numeric frame text comes back unchanged.
                Return _ValueFrame
                End If
            End If
        Else
            ' 枠が消されていない場合
            ' 中央消しの枠消し⇔枠消し変換ロジック
            ' 中央消しか判定
            If IsCenterErase(_ValueTop, _
                             _ValueBottom, _
                             _ValueLeft, _
                             _ValueRight) Then
                ' Four zero edges return "0", the same result as a zero frame width, so the two
                ' cases produce identical strings.
                Return "0"
            End If
            ' Otherwise the edges are joined in top, bottom, left, right order, e.g. "5,0,3,0".
            Return _ValueTop & "," & _
                   _ValueBottom & "," & _
                   _ValueLeft & "," & _
                   _ValueRight
        End If

    End Function

    ' 20100202_01
    Public Function GetValue() As String

        ' Edge controls whose checkbox is cleared count as "0", so only Top checked with 5 gives
        ' "5,0,0,0". All four unchecked gives "0".
        Return CreateValueList(rdoFrameSetting_Acs.Checked, _
                               GetControlValue(ctlTop), _
                               GetControlValue(ctlBottom), _
                               GetControlValue(ctlLeft), _
                               GetControlValue(ctlRight), _
                               GetControlValue(ctlFrame))

    End Function

    ' 20100202_01
    Private Function GetControlValue(ByVal ctlSetting As UCtlSizeSettingFrame) As String

        ' Each child's chkSetting_Acs checkbox decides whether its entered value counts at all.
        If ctlSetting.chkSetting_Acs.Checked = True Then
        Return ctlSetting.GetValue
        Else
            ' チェックされていない場合
            Return "0"
        End If

    End Function

    Public Function GetText(ByVal _UnCheckedValue As String, _
                            ByVal _UnSettingValue As String) As String

        ' Frame mode shows only the frame text; otherwise four texts are joined with ", " in top,
        ' bottom, left, right order.
        If rdoFrameSetting_Acs.Checked = True Then
            Return ctlFrame.GetText(_UnSettingValue)
        Else
            Return ctlTop.GetText(_UnSettingValue) & ", " & _
                   ctlBottom.GetText(_UnSettingValue) & ", " & _
                   ctlLeft.GetText(_UnSettingValue) & ", " & _
                   ctlRight.GetText(_UnSettingValue)
        End If

    End Function

#End Region

#Region "  < 内部メソッド >  "
    ''' <summary>コントロール初期化</summary>
    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Address.Parameter.ProgramKey.COriginalErase, _
                           ByVal enmUnitType As DataObjectV511s.Device.Common.CEnumDefine.UnitType, _
                           ByVal enmNumericType As DataObjectV511s.Device.Common.CEnumDefine.NumericType)

        ' ctlFrame is set up with the Top definition, matching GetData and SetData, which keep the
        ' frame width in Top.
        With objDefineItem

            ctlTop.InitControl(.Top, "EraseTop", enmUnitType, enmNumericType)
            ctlBottom.InitControl(.Bottom, "EraseBottom", enmUnitType, enmNumericType)
            ctlRight.InitControl(.Right, "EraseRight", enmUnitType, enmNumericType)
            ctlLeft.InitControl(.Left, "EraseLeft", enmUnitType, enmNumericType)
            ctlFrame.InitControl(.Top, "EraseFrame", enmUnitType, enmNumericType)
        End With

        ' 単位表示
        Select Case enmUnitType
            ' Chooses the help resource by unit; any unit not listed here leaves lblDetail
            ' unchanged.
            Case DataObjectV511s.Device.Common.CEnumDefine.UnitType.MILLI

                lblDetail.Text = Library.CResource.GetResource("Help_SizeSetting_Metric", "", "")

            Case DataObjectV511s.Device.Common.CEnumDefine.UnitType.INCH_DECIMAL

                lblDetail.Text = Library.CResource.GetResource("Help_SizeSetting_Float", "", "")

            Case DataObjectV511s.Device.Common.CEnumDefine.UnitType.INCH_FRACTIONS

                lblDetail.Text = Library.CResource.GetResource("Help_SizeSetting_Fraction", "", "")

        End Select

    End Sub
#End Region

#Region "  < データ変更イベント >  "

    ''' <summary>
    ''' Each child's change is re-raised with Me as sender, so listeners see this control rather
    ''' than the child that changed.
    ''' </summary>
    Private Sub ctlBottom_DataChanged(ByVal sender As Object) Handles ctlBottom.DataChanged

        RaiseEvent DataChanged(Me)

    End Sub

    Private Sub ctlTop_DataChanged(ByVal sender As Object) Handles ctlTop.DataChanged

        RaiseEvent DataChanged(Me)

    End Sub

    Private Sub ctlFrame_DataChanged(ByVal sender As Object) Handles ctlFrame.DataChanged

        RaiseEvent DataChanged(Me)

    End Sub

    Private Sub ctlLeft_DataChanged(ByVal sender As Object) Handles ctlLeft.DataChanged

        RaiseEvent DataChanged(Me)

    End Sub

    Private Sub ctlRight_DataChanged(ByVal sender As Object) Handles ctlRight.DataChanged

        RaiseEvent DataChanged(Me)

    End Sub

    Private Sub rdoFrameSetting_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFrameSetting_Acs.CheckedChanged

        ' CheckedChanged also fires when the button is unchecked; acting only on the checked state
        ' keeps SetEnabled and DataChanged from running for the button that was turned off.
        If rdoFrameSetting_Acs.Checked = True Then
            SetEnabled()

            RaiseEvent DataChanged(Me)
        End If

    End Sub

    Private Sub rdoFractionalSetting_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFractionalSetting_Acs.CheckedChanged

        If rdoFractionalSetting_Acs.Checked = True Then
            SetEnabled()
            RaiseEvent DataChanged(Me)
        End If

    End Sub

#End Region

    ' 20100202_01
    Public Sub SetFocusErrorControl()
        ' Reads the first entry of the shared validator error list, so at least one error must be
        ' recorded before this is called.
        Select Case CType(Define.Validater.ErrorLists(0), Define.ErrorListItem).ErrorItem_PROGRAM_KEY
            Case Define.Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_FrameErase
                ' An error on the frame-erase flag itself focuses the whole mode group.
                grpSetting.Focus()

            Case Define.Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Top
                ' A Top error in frame mode focuses ctlFrame, because the frame width is stored in
                ' Top.
                If rdoFrameSetting_Acs.Checked Then
                    ctlFrame.Focus()
                Else
                    ctlTop.Focus()
                End If

            Case Define.Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Bottom
                ctlBottom.Focus()

            Case Define.Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Left
                ctlLeft.Focus()

            Case Define.Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Right
                ctlRight.Focus()

        End Select
    End Sub

    Private Sub ctlTop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctlTop.Load

    End Sub
End Class
End Namespace
