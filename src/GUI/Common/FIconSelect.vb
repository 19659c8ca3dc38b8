' A dialog that shows every image from the parameter info's icon image list in a list view and
' lets the user pick one. The constructor stores the parameter info and then builds the list, so
' the IconIdx setter can select an item any time after construction. The Load handler selects the
' stored index again, scrolls to it and focuses the list. OK closes the dialog only when an item
' is selected, and IconIdx then reports that item's 1-based position as a string.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Common
Partial Public Class FIconSelect

#Region "メンバ"

    ''' <summary>パラメータ情報</summary>
    ''' <remarks>Form_Load前にセットする</remarks>
    Private myParameterInfo As CParameterInfo
    ''' <summary>選択アイコンインデックス</summary>
    Private myIconIdx As String = ""
    ''' <summary>メッセージボックス</summary>
    Private myMessageBox As CMessageBox

#End Region

#Region "コンストラクタ"

    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal helpKeyWord As String)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        '画面タイトルのヘルプキーワードの設定
        Me.HelpProvider1.SetHelpKeyword(Me, helpKeyWord)

        ' The parameter info must be stored before myInit runs, because myInit reads the help
        ' folder, the message box title and the image list from it.
        myParameterInfo = _ParameterInfo

        myInit()

    End Sub

#End Region

#Region "初期処理"
    '********************************************************************************
    '*画面の初期処理を行う
    '********************************************************************************
    Private Sub myInit()
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        ' The icons shown are those the parameter info loaded from the data folder.
        For Each objImage As Image In myParameterInfo.IconImageLst.Images
            ' Images are copied in source order, so image index i in imglstIcon is the i-th source
            ' image.
            Me.imglstIcon.Images.Add(objImage)
        Next
        initList()
    End Sub

    '********************************************************************************
    '*ListViewコントロールの初期処理を行い、プロパティの設定を行う
    '********************************************************************************
    Private Sub initList()

        'ImageListの設定
        Me.lstvwIcon.LargeImageList = Me.imglstIcon

        '設定画面上にアイコンを展開 
        Dim iRow As Integer
        ' Each item has empty text and image index iRow. With zero images the list is empty, and
        ' OK can only ever show the not-selected error.
        For iRow = 0 To myParameterInfo.IconImageLst.Images.Count - 1
            Me.lstvwIcon.Items.Add("", iRow)
        Next
        Me.lstvwIcon.Refresh()
    End Sub
#End Region

#Region "ボタン"
    '********************************************************************************
    '*OKボタン
    '*押下時の処理
    '********************************************************************************
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' With no selection, DialogResult is left unset, so the dialog stays open.
        If (Me.lstvwIcon.SelectedIndices.Count <= 0) Then
            'アイコン未選択エラー
            myMessageBox.ShowErrorMsg("Message_IconNotSelect", "")
        Else
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
#End Region

#Region "リンク"
    '********************************************************************************
    '*ヘルプリンク
    '*押下時の処理
    '********************************************************************************
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        Library.CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub
#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 選択されているアイコンインデックスの設定、取得(1 から始まる番号)
    ''' </summary>
    Public Property IconIdx() As String
        Get
            If Me.lstvwIcon.SelectedIndices.Count > 0 Then
                ' The live selection takes precedence over the stored value: if the item at
                ' position 2 is selected, this returns "3".
                Return CStr(Me.lstvwIcon.SelectedIndices(0) + 1)
            End If
            ' This is reached only when nothing is selected, so it returns whatever was last set,
            ' or "" if nothing was.
            Return Me.myIconIdx
        End Get
        Set(ByVal value As String)
            Me.myIconIdx = value
            'インデックスによってアイコンを選択する
            If Me.myIconIdx.Length > 0 AndAlso IsNumeric(Me.myIconIdx) Then
                ' A value of "1" selects item 0. A number outside 1 to the item count makes Items
                ' throw an out-of-range exception.
                Me.lstvwIcon.Items(CInt(Me.myIconIdx) - 1).Selected = True
            End If
        End Set
    End Property

#End Region

#Region "その他イベント"
    ''' <summary>
    ''' ロード処理時のイベント
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">EventArgs</param>
    Private Sub FIconSelect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'インデックスによってアイコンを選択する
        If Me.myIconIdx.Length > 0 AndAlso IsNumeric(Me.myIconIdx) Then
            ' This repeats the setter's selection, then scrolls the item into view and focuses the
            ' list so the chosen icon shows when the dialog opens.
            Me.lstvwIcon.Items(CInt(Me.myIconIdx) - 1).Selected = True
            Me.lstvwIcon.Items(CInt(Me.myIconIdx) - 1).EnsureVisible()
            Me.lstvwIcon.Select()

        End If
    End Sub
#End Region

End Class
End Namespace
