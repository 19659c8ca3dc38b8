' A modal dialog for editing the name of one entry in a program page name list. The caller creates
' it with parameter, device and definition info, then sets EditPageName, EditIndex and PageLenge
' before showing it. On Load, the indexed entry's name and the PageLenge text are copied into the
' controls. OK writes the text box back into that same entry, validates it, and returns
' DialogResult.OK only when validation passes. Cancel and Alt+F4 both end with
' DialogResult.Cancel.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace GUI.Setting.Address.SubjectContext
    ''' <summary>
    '''プログラムページ名の編集ダイアログ
    ''' </summary>
    Public Class FPageNameEdit
        Inherits System.Windows.Forms.Form

#Const _____PRIVATE_VALIABLES_____ = True
#If _____PRIVATE_VALIABLES_____ Then
        ''' <summary>パラメータ情報</summary>
        Private myParameterInfo As CParameterInfo
        ''' <summary>デバイス情報</summary>
        Private myDeviceInfo As DataObjectV511s.CDevice
        ''' <summary>メッセージボックス</summary>
        Private myMessageBox As CMessageBox

        ''' <summary>
        ''' The list being edited. It is changed in place, so the caller sees edits through its own
        ''' reference.
        ''' </summary>
        Private myEditPageName As DataObjectV511s.Device.Address.Parameter.CProgramPageNameList
        Private myOriginalPageName As DataObjectV511s.Device.Address.Parameter.CProgramPageNameList
        ''' <summary>
        ''' Position in myEditPageName of the entry shown and edited. It defaults to 0 if never set.
        ''' </summary>
        Private myEditIndex As Integer
        ''' <summary>
        ''' Text shown unchanged in lblNumber on Load. It stays empty unless PageLenge is set first.
        ''' </summary>
        Private myPageLenge As String = ""
#End If
#Const _____CONSTRUCTORS_____ = True
#Region "FPageNameEdit"
#If _____CONSTRUCTORS_____ Then

        ''' <summary>
        ''' コンストラクタ(公開)
        ''' </summary>
        Public Sub New(ByVal _ParameterInfo As CParameterInfo _
                       , ByVal _DeviceInfo As DataObjectV511s.CDevice _
                       , ByVal _DefineItem As Defines.Parameter.CDefineItem _
                        )

            MyBase.New()

            ' Must run before myInit, because myInit and InitControl use controls that
            ' InitializeComponent creates.
            Call InitializeComponent()
            Call Me.myInit(_ParameterInfo, _DeviceInfo, _DefineItem)

        End Sub

#End If
#End Region

#Const _____PROPATIES_____ = True
#If _____PROPATIES_____ Then
        ''' <summary>
        '''編集対象のページ名リスト
        ''' </summary>
        Public Property EditPageName() As DataObjectV511s.Device.Address.Parameter.CProgramPageNameList
            Get
                Return Me.myEditPageName
            End Get
            Set(ByVal Value As DataObjectV511s.Device.Address.Parameter.CProgramPageNameList)
                Me.myEditPageName = Value
            End Set
        End Property

        Public WriteOnly Property OriginalPageName() As DataObjectV511s.Device.Address.Parameter.CProgramPageNameList
            Set(ByVal Value As DataObjectV511s.Device.Address.Parameter.CProgramPageNameList)
                Me.myOriginalPageName = Value
            End Set
        End Property

        Public WriteOnly Property EditIndex() As Integer
            Set(ByVal Value As Integer)
                Me.myEditIndex = Value
            End Set
        End Property

        Public WriteOnly Property PageLenge() As String
            Set(ByVal Value As String)
                Me.myPageLenge = Value
            End Set
        End Property
#End If

#Const _____PRIVATE_FUNCTION_____ = True
#If _____PRIVATE_FUNCTION_____ Then
        ''' <summary>
        '''初期化
        ''' </summary>
        Private Sub myInit( _
          ByVal _ParameterInfo As CParameterInfo, _
          ByVal _DeviceInfo As DataObjectV511s.CDevice, _
          ByVal _DefineItem As Defines.Parameter.CDefineItem _
          )
            '変数初期化
            Me.myParameterInfo = _ParameterInfo
            Me.myDeviceInfo = _DeviceInfo
            ' Builds the error message box with the caller's title, so _ParameterInfo must not be
            ' Nothing.
            Me.myMessageBox = New CMessageBox(Me.myParameterInfo.MessageBoxTitle)
            '画面初期化
            Call CFormUtility.SetFormStyle(Me _
                                            , CFormUtility.FormSizeType.Size_400_240 _
                                            , btnOK, btnCancel, Nothing, ttlPageNameInfo _
                                            , Me.hlpPageNameInfo, Me.myParameterInfo.HelpFolderPath _
                                            , True, False, True _
                                            )
            ' Called after SetFormStyle so the text box setup comes after the common form layout.
            Call Me.InitControl(_DefineItem)
        End Sub
        ''' <summary>
        '''コントロールの項目を定義情報に従い設定。
        ''' </summary>
        Private Sub InitControl(ByVal _DefineItem As Defines.Parameter.CDefineItem)

            ' Configures the page name box as single-line from the definition item, linking it to
            ' its title label and info tip.
            Call Me.txtPageName.InitControl(_DefineItem, UserComponent.PsaInputText.ControlType.SingleLine, Me.lblTitle_Acs, Nothing, Me.ttlPageNameInfo)

        End Sub
        ''' <summary>
        ''' オブジェクトから画面へデータを適用します
        ''' </summary>
        Private Sub ObjectToGUI()
            ' EditPageName and EditIndex must be set before the form loads. Otherwise Item is read
            ' on Nothing or at index 0.
            With Me.myEditPageName
                Me.lblNumber.Text = Me.myPageLenge
                Me.txtPageName.Text = .Item(Me.myEditIndex).Name
            End With

        End Sub
        ''' <summary>
        ''' コントロールの値をオブジェクトへ反映する
        ''' </summary>
        Private Sub GUIToObject(ByRef objPageNameList As DataObjectV511s.Device.Address.Parameter.CProgramPageNameList)
            ' The list is a reference type, so the assignment below changes the entry inside the
            ' caller's list even without ByRef.
            With objPageNameList
                .Item(Me.myEditIndex).Name = Me.txtPageName.Text
            End With
        End Sub
#End If

#Const _____EVENT_CLICK_____ = True
#If _____EVENT_CLICK_____ Then
        ''' <summary>
        ''' OKボタン押下時処理
        ''' </summary>
        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
            Dim strErrorMsg As String = ""

            ' The entry is overwritten before validation. If validation fails and the user then
            ' cancels, the list still holds the rejected text.
            Call Me.GUIToObject(Me.myEditPageName)

            ' Validator checks the single edited entry and returns its message through strErrorMsg
            ' when it fails.
            If Utility.CSubjectContent.Validator(Me.myEditPageName.Item(Me.myEditIndex), strErrorMsg) = False Then
                ' Focus goes back to the text box so the user can correct the name after the error
                ' message closes.
                Me.txtPageName.Focus()
                Me.myMessageBox.ShowErrorMsg(strErrorMsg, "")
                ' Returns without setting DialogResult, so the modal dialog stays open for another
                ' try.
                Return
            End If

            ' Setting DialogResult on a modal form closes it, and ShowDialog returns OK to the
            ' caller.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        End Sub
        ''' <summary>
        '''Cancelボタン押下時処理
        ''' </summary>
        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            ' The list is not restored here, so any text already written by a failed OK stays in
            ' it.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Sub

#End If

#Const _____EVENT_FORM_____ = True
#If _____EVENT_FORM_____ Then
        ''' <summary>
        ''' フォームロード処理
        ''' </summary>
        Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
            ' Fills the controls only once the caller's property setters have run, which is why
            ' this happens on Load rather than in the constructor.
            Call Me.ObjectToGUI()
        End Sub
#End If

#Const _____KEYBOARD_EVENT_____ = True
#If _____KEYBOARD_EVENT_____ Then

        Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

            '閉じる処理
            If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
                ' Routes Alt+F4 through the Cancel button so closing always goes through the same
                ' Cancel result.
                Me.btnCancel.PerformClick()
            End If
        End Sub

#End If

#Const _____LINK_EVENT_____ = True
#If _____LINK_EVENT_____ Then
        ''' <summary>
        '''Helpボタン押下時処理
        ''' </summary>
        Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked

            ' Opens the help associated with hlpPageNameInfo, whose help folder was set up in
            ' SetFormStyle.
            Call CFormUtility.DoShowHelp(Me, Me.hlpPageNameInfo)

        End Sub
#End If

    End Class

End Namespace
