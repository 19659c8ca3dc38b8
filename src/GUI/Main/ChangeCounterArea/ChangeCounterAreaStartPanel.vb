' Wizard start page with no inputs of its own: through IWizardPanel the hosting wizard reads fixed
' button states (Back off, Next and Cancel on) and empty captions, and assigns a shared
' CWizardSetting that this page only stores and hands back. No code in this class raises
' OnNextEvent or OnButtonEnableChanged.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.ICommon

Namespace GUI.Main.ChangeCounterArea

    Partial Public Class ChangeCounterAreaStartPanel
        Inherits System.Windows.Forms.UserControl
        Implements IWizardPanel

#Region "メンバー変数"

        ''' <summary>ウィザード設定</summary>
        Private m_WizardSetting As ChangeAuthMode.CWizardSetting

#End Region

        ''' <summary>
        ''' InitializeComponent must run first, because InitControl applies the style to the
        ''' designer-created controls, ToolTip1 included.
        ''' </summary>
        Public Sub New()

            MyBase.New()

            ' この呼び出しは Windows フォーム デザイナで必要です。
            InitializeComponent()

            'InitControl
            Call Me.InitControl()

        End Sub

#Region "画面コントロール初期化"

        ''' <summary>
        ''' 画面コントロールの初期化処理を行います
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitControl()

            'ウィンドウスタイル設定
            Call CFormUtility.SetControlStyle(Me, ToolTip1)

        End Sub

#End Region

#Region "ウィザードパネルインターフェース"

        ''' <summary> <c>キャンセル</c>ボタンのキャプション</summary>
        Public ReadOnly Property CaptionCancel() As String _
            Implements IWizardPanel.CaptionCancel
            Get
                ' Returns an empty string rather than button text; CaptionNext below does the
                ' same.
                Return ""
            End Get
        End Property

        ''' <summary> <c>次へ</c>ボタンのキャプション</summary>
        Public ReadOnly Property CaptionNext() As String _
            Implements IWizardPanel.CaptionNext
            Get
                Return ""
            End Get
        End Property

        ''' <summary>バッククリック可不可</summary>
        Public ReadOnly Property EnableBack() As Boolean _
            Implements IWizardPanel.EnableBack
            Get
                ' The three enable flags are constants, so the button states cannot change while
                ' this page is shown and OnButtonEnableChanged has nothing to report.
                Return False
            End Get
        End Property

        ''' <summary>キャンセルボタン</summary>
        Public ReadOnly Property EnableCancel() As Boolean _
            Implements IWizardPanel.EnableCancel
            Get
                Return True
            End Get
        End Property

        ''' <summary>次へクリック可不可</summary>
        Public ReadOnly Property EnableNext() As Boolean _
            Implements IWizardPanel.EnableNext
            Get
                Return True
            End Get
        End Property

        ''' <summary> 次へボタンクリック </summary>
        Public Event OnNextEvent() _
            Implements IWizardPanel.OnNextEvent

        ''' <summary> Wizard 情報格納クラス </summary>
        Public Property WizardSetting() As ChangeAuthMode.CWizardSetting _
            Implements IWizardPanel.WizardSetting
            Get
                Return m_WizardSetting
            End Get
            Set(ByVal value As ChangeAuthMode.CWizardSetting)
                ' The setting is only stored here and returned by the getter; this page neither
                ' reads nor modifies it.
                m_WizardSetting = value
            End Set
        End Property

        ''' <summary> 「次へ」「キャンセル」ボタンのEnableステータスが変化したことをWizardに通知するためのイベント </summary>
        Public Event OnButtonEnableChanged() _
                Implements IWizardPanel.OnButtonEnableChanged

#End Region

    End Class
End Namespace
