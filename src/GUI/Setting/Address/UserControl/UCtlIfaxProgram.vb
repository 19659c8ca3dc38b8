' A Windows Forms user control for editing an address entry's Internet fax settings: a destination
' text box, an enable checkbox, and combo boxes for compression, original paper width and
' resolution. The constructor stores the device object, and InitControl later uses it to build the
' paper size list. ObjectToGUI selects combo entries by value, so the lists are expected to be
' filled by InitControl first. ObjectToGUI copies a CIfaxMode and CCapability into the controls,
' GUIToObject writes them back, and the checkbox handler keeps the three combo boxes usable only
' while the checkbox is checked.
#Region " Option "

Option Strict On
Option Explicit On

#End Region

#Region " Imports "


Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility.CProgramKey
Imports F = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CFormUtility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

#End Region

#Region " UCtlIfaxProgram "

Namespace GUI.Setting.Address.UserControl

    ''' <summary>
    '''     インターネットＦＡＸセット情報を格納するクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class UCtlIfaxProgram : Inherits System.Windows.Forms.UserControl

#Region " Field 定義 "

        ''' <summary>
        ''' Device passed to the constructor; it is read only when InitControl builds the paper size
        ''' item list.
        ''' </summary>
        Private myDeviceInfo As CDevice

#End Region

#Region " Constructor の定義 "

        ''' <summary>
        '''     コンストラクタ
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        Public Sub New(ByVal _DeviceInfo As CDevice)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' コンストラクタの初期化は、InitializeComponent() 呼び出しの後で追加します。
            myInit(_DeviceInfo)

        End Sub

#End Region

#Region " Method の定義 "

        ''' <summary>
        ''' Runs after InitializeComponent, so the device is stored once the designer controls
        ''' exist.
        ''' </summary>
        Private Sub myInit(ByVal _DeviceInfo As CDevice)

            myDeviceInfo = _DeviceInfo

        End Sub


        ''' <summary>
        '''     オブジェクトをコントロールに変換するメソッドです。
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        Public Sub ObjectToGUI(ByVal objIfaxMode As CIfaxMode, _
                               ByVal objCapability As CCapability)
            ' The combos are enabled first and disabled again at the end if the capability is off.
            ' This is needed because setting Checked to its current value raises no CheckedChanged
            ' event.
            cmbComp.Enabled = True
            cmbSize.Enabled = True
            cmbReso.Enabled = True

            With objIfaxMode
                ' ToInfo is converted with CStr before it is shown in the text box.
                txtAddress.Text = CStr(.ToInfo)
            End With

            With objCapability
                chkIfaxSetting.Checked = .IsIfaxCapability

                With .Compression
                    ' The first true flag in the order MMR, MR, MH decides the selection. For
                    ' example, IsMmr and IsMh both true selects "MMR". No flag set falls back to
                    ' "MH", the same as an explicit MH.
                    If .IsMmr Then
                        cmbComp.SelectedValue = CStr("MMR")
                    ElseIf .IsMr Then
                        cmbComp.SelectedValue = CStr("MR")
                    ElseIf .IsMh Then
                        cmbComp.SelectedValue = CStr("MH")
                    Else
                        cmbComp.SelectedValue = CStr("MH")
                    End If
                End With

                With .PaperCapability
                    ' The widest flag wins: Width3 shows "A3", Width2 shows "B4" and Width1 shows
                    ' "A4". With no flag set, "A4" is selected.
                    If .IsFaxOriginalWidth3 Then
                        cmbSize.SelectedValue = CStr("A3")
                    ElseIf .IsFaxOriginalWidth2 Then
                        cmbSize.SelectedValue = CStr("B4")
                    ElseIf .IsFaxOriginalWidth1 Then
                        cmbSize.SelectedValue = CStr("A4")
                    Else
                        cmbSize.SelectedValue = CStr("A4")
                    End If
                End With

                With .ResolutionCapability
                    ' Only 600x600, 400x400, 200x200 and 200x100 are tested, in that order. A
                    ' capability whose only flag is IsResol300_300 therefore reaches the Else
                    ' branch and shows "200_200".
                    If .IsResol600_600 Then
                        cmbReso.SelectedValue = CStr("600_600")
                    ElseIf .IsResol400_400 Then
                        cmbReso.SelectedValue = CStr("400_400")
                    ElseIf .IsResol200_200 Then
                        cmbReso.SelectedValue = CStr("200_200")
                    ElseIf .IsResol200_100 Then
                        cmbReso.SelectedValue = CStr("200_100")
                    Else
                        cmbReso.SelectedValue = CStr("200_200")
                    End If
                End With
            End With

            If chkIfaxSetting.Checked = False Then
                cmbComp.Enabled = False
                cmbSize.Enabled = False
                cmbReso.Enabled = False
            End If
        End Sub

        ''' <summary>
        '''     コントロールをオブジェクトに変換するメソッドです。
        ''' </summary>
        ''' <param name="ObjIfaxMode">Address.Parameter.CIfaxModeのインスタンス</param>
        ''' <remarks>
        ''' </remarks>
        Public Sub GUIToObject(ByRef objIfaxMode As CIfaxMode, _
                               ByRef objCapability As CCapability)
            ' The text is copied as typed, with no trimming or validation here.
            With objIfaxMode
                .ToInfo = txtAddress.Text
            End With

            With objCapability
                .IsIfaxCapability = chkIfaxSetting.Checked

                With .Compression
                    ' Clearing every flag first leaves at most one set afterwards. Without it,
                    ' flags from the previous object state would survive alongside the new choice.
                    .IsMmr = False
                    .IsMr = False
                    .IsMh = False

                    If chkIfaxSetting.Checked Then
                        ' A SelectedValue matching no Case, including Nothing, leaves all three
                        ' flags false. When the checkbox is unchecked, MH is written regardless of
                        ' the combo.
                        Select Case CStr(cmbComp.SelectedValue)
                            Case "MMR" : .IsMmr = True
                            Case "MR" : .IsMr = True
                            Case "MH" : .IsMh = True
                        End Select
                    Else
                        .IsMh = True
                    End If
                End With

                With .PaperCapability
                    ' Same pattern as compression. When the feature is unchecked, Width1 (shown as
                    ' "A4") is forced.
                    .IsFaxOriginalWidth3 = False
                    .IsFaxOriginalWidth2 = False
                    .IsFaxOriginalWidth1 = False

                    If chkIfaxSetting.Checked Then
                        Select Case CStr(cmbSize.SelectedValue)
                            Case "A3" : .IsFaxOriginalWidth3 = True
                            Case "B4" : .IsFaxOriginalWidth2 = True
                            Case "A4" : .IsFaxOriginalWidth1 = True
                        End Select
                    Else
                        .IsFaxOriginalWidth1 = True
                    End If
                End With

                With .ResolutionCapability
                    ' IsResol300_300 is cleared here, and no combo value sets it again, so it
                    ' always ends false after this method. When the checkbox is unchecked, 200x200
                    ' is forced.
                    .IsResol600_600 = False
                    .IsResol400_400 = False
                    .IsResol300_300 = False
                    .IsResol200_200 = False
                    .IsResol200_100 = False

                    If chkIfaxSetting.Checked Then
                        Select Case CStr(cmbReso.SelectedValue)
                            Case "600_600" : .IsResol600_600 = True
                            Case "400_400" : .IsResol400_400 = True
                            Case "200_200" : .IsResol200_200 = True
                            Case "200_100" : .IsResol200_100 = True
                        End Select
                    Else
                        .IsResol200_200 = True
                    End If
                End With
            End With
        End Sub

        ''' <summary>
        '''     コントロールの初期化を行います。
        ''' </summary>
        ''' <param name="objDefine">Address.Parameter.CIfaxModeのインスタンス</param>
        ''' <remarks>
        ''' </remarks>
        Public Sub InitControl(ByVal objDefine As Define.Objects.Address.Parameter.ProgramKey.CIfaxMode, _
                               ByRef objLabelNecessary As Label, _
                               ByRef objToolTip As ToolTip)

            '-------------------------
            ' インターネットFAX設定
            '-------------------------
            ' Eメール
            Call txtAddress.InitControl(objDefine.ToInfo, PsaInputText.ControlType.InputText, lblIfaxAddress_Acs, objLabelNecessary, objToolTip)

            ' インターネットFAX設定する
            CCheckBox.InitControl(chkIfaxSetting, objToolTip)
            ' 圧縮形式
            CComboBox.InitControl(Nothing, cmbComp, lblComp_Acs, objToolTip)
            ' 用紙サイズ
            CComboBox.InitControl(Nothing, cmbSize, lblSize_Acs, objToolTip)
            ' 解像度
            CComboBox.InitControl(Nothing, cmbReso, lblReso_Acs, objToolTip)

            '-------------------------
            ' Compression
            '-------------------------
            F.SetComboBoxItem(cmbComp, GetCompressionItemList())

            '-------------------------
            ' Original Size
            '-------------------------
            F.SetComboBoxItem(cmbSize, GetPaperSizeItemList(myDeviceInfo))

            '-------------------------
            ' Resolution 
            '-------------------------
            F.SetComboBoxItem(cmbReso, GetResolutionItemList())
        End Sub

        ''' <summary>
        ''' Also fires when ObjectToGUI changes Checked, so the enabled state follows the loaded
        ''' capability as well as user clicks.
        ''' </summary>
        Private Sub chkIfaxSetting_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkIfaxSetting.CheckedChanged
            If chkIfaxSetting.Checked Then
                cmbComp.Enabled = True
                cmbSize.Enabled = True
                cmbReso.Enabled = True
            Else
                cmbComp.Enabled = False
                cmbSize.Enabled = False
                cmbReso.Enabled = False
            End If
        End Sub

#End Region

    End Class

End Namespace

#End Region
