' Declares the fields and designer-created controls of a Windows Forms dialog that edits scan
' settings for a program key, and handles its construction and disposal. The constructor builds
' the controls, then hands the parent form, plugin parameters, device and program key to myInit. A
' list view, two radio buttons and three detail controls make up the editing surface. Dispose
' releases the designer component container before the base form.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.Util
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Setting.Address.ProgramKey.Detail
    Partial Public Class FScanSetting
        Inherits System.Windows.Forms.Form

#Region "Member Variebles"

        Private Const SCROLLBAR_WIDTH = 22
        ''' <summary>
        ''' Zero-based, consecutive column indexes for status, subject, item, value and result; keep
        ''' them unique and in order if a column is added or moved.
        ''' </summary>
        Private Const COLUMN_STATUS As Integer = 0
        Private Const COLUMN_SUBJECT As Integer = 1
        Private Const COLUMN_ITEM As Integer = 2
        Private Const COLUMN_VALUE As Integer = 3
        Private Const COLUMN_RESULT As Integer = 4

        ''' <summary>ユーザーが操作している宛先ボタンに対応するＷｉｎＳＴワークアドレス</summary>
        Private myEditProgramKey As CProgramKey
        ''' <summary>
        ''' Held apart from myEditProgramKey, so the edited key and the original key are separate
        ''' fields.
        ''' </summary>
        Private myOriginalProgramKey As CProgramKey

        ''' <summary>プラグイン情報</summary>
        Private myParameterInfo As CParameterInfo
        ''' <summary>デバイス情報</summary>
        Private myDeviceInfo As CDevice

        ''' <summary>リストビューの選択インデックス</summary>
        Private myListIndex As Integer

        ''' <summary>
        ''' Message box helper from the plugin library, kept for the form's lifetime.
        ''' </summary>
        Private myMessageBox As Library.CMessageBox
#End Region

#Region "Constructor"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New(ByVal _Parent As Form, ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice, ByVal _ProgramKey As CProgramKey)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()
            ' Runs after InitializeComponent, so the designer-created controls already exist when
            ' the passed parent, parameter info, device and program key are handed over.
            myInit(_Parent, _ParameterInfo, _DeviceInfo, _ProgramKey)
        End Sub

#End Region

#Region "Dispose"
        ''' <summary>
        '''     使用中のリソースをすべてクリーンアップします。
        ''' </summary>
        ''' <remarks></remarks>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            ' Disposing is True only for an explicit Dispose call, and components stays Nothing
            ' when the designer added no components, so both checks are needed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            ' Called in every case, so the base form always releases its own resources.
            MyBase.Dispose(disposing)
        End Sub
#End Region

        'Windows フォーム デザイナで必要です。
        Private components As System.ComponentModel.IContainer

        Public WithEvents hlpComSetting As System.Windows.Forms.HelpProvider
        Friend WithEvents ttpComSetting As System.Windows.Forms.ToolTip
        Friend WithEvents pnlBottom_No As System.Windows.Forms.Panel
        Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
        Friend WithEvents btnCancel As System.Windows.Forms.Button
        Friend WithEvents btnOK As System.Windows.Forms.Button
        Friend WithEvents pnlHeader As System.Windows.Forms.Panel
        Friend WithEvents lblComSetting As System.Windows.Forms.Label
        Friend WithEvents rdoEntryFalse_Acs As System.Windows.Forms.RadioButton
        Friend WithEvents rdoEntryOn_Acs As System.Windows.Forms.RadioButton
        Friend WithEvents pnlLeft As System.Windows.Forms.Panel
        Friend WithEvents pnlRight As System.Windows.Forms.Panel
        Friend WithEvents pnlMain As System.Windows.Forms.Panel
        Friend WithEvents lblTitle As System.Windows.Forms.Label
        Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
        Friend WithEvents pnlSetting As System.Windows.Forms.Panel
        Friend WithEvents lstSetting As System.Windows.Forms.ListView
        ''' <summary>
        ''' Original image and brightness share the same combo-style detail control, while zoom uses
        ''' a separate zoom control.
        ''' </summary>
        Friend WithEvents ctlOriginalImage As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Friend WithEvents ctlBrightness As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailCombo
        Friend WithEvents ctlZoom As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlDetailZoom

    End Class
End Namespace
