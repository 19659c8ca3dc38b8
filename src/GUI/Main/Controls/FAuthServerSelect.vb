' A dialog that lets the user pick an authentication server and checks whether the pick resolves
' to a target IP. The caller sets AuthServerList, TargerIp and DefaultIndex before showing the
' dialog. On Load, updateDisplay fills the combo box with "Index:ServerName" entries and
' preselects a server whose DNS addresses include the target IP, falling back to the default
' server. btnOK_Click parses the index back out of the chosen entry and repeats the same DNS check
' through chkValid. When that check fails it asks for confirmation, and it exposes the result
' through SelectedServerIndex and SelectedAuthServerName.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV40
Imports DRADEVIO.bt.psa.v4.DataObjectV401.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

Namespace GUI.Main.Controls
Public Class FAuthServerSelect


#Region "プロパティー"
#Region "ゲット"
    ''' <summary>
    ''' ゲット：選択されている認証サーバーのインデックスを戻す。
    ''' </summary>
    Public ReadOnly Property SelectedServerIndex() As Integer
        Get
            ' Stays -1 until OK is pressed with a non-empty selection.
            Return mySelectedAuthServerIndex
        End Get
    End Property

    ''' <summary>
    ''' ゲット：選択されている認証サーバー名を戻す
    ''' </summary>
    Public ReadOnly Property SelectedAuthServerName() As String
        Get
            Return mySelectedAuthServerName
        End Get
    End Property
#End Region
#Region "セット"
    ''' <summary>
    ''' セット：対象のIpアドレス
    ''' </summary>
    Public WriteOnly Property TargerIp() As System.Net.IPAddress
        Set(ByVal value As System.Net.IPAddress)
            myTargerIp = value
        End Set
    End Property

    ''' <summary>
    ''' プロパティー：デフォルトインデクス
    ''' </summary>
    Public Property DefaultIndex() As Integer
        Get
            Return myDefaultIndex
        End Get
        Set(ByVal value As Integer)
            myDefaultIndex = value
        End Set
    End Property

    ''' <summary>
    ''' セット：認証サーバーリスト
    ''' </summary>
    Public Property AuthServerList() As CAuthenticationServerInfoList
        Get
            Return myAuthServerList
        End Get
        Set(ByVal value As CAuthenticationServerInfoList)
            ' Stores the result of value.Copy rather than the passed list itself; assigning
            ' Nothing fails on that call.
            myAuthServerList = value.Copy
        End Set
    End Property
#End Region

#End Region
#Region "メンバー"
#Region "変数"
    Private myAuthServerList As CAuthenticationServerInfoList
    ''' <summary>
    ''' -1 and an empty name mean that no server has been confirmed yet.
    ''' </summary>
    Private mySelectedAuthServerIndex As Integer = -1
    Private mySelectedAuthServerName As String = ""
    ''' <summary>
    ''' Must be set before the dialog loads, because chkValid compares resolved addresses with it
    ''' both on Load and on OK.
    ''' </summary>
    Private myTargerIp As System.Net.IPAddress = Nothing
    ''' <summary>
    ''' Passed to each server's IsDefault to decide which entry is the fallback preselection.
    ''' </summary>
    Private myDefaultIndex As Integer = -1

#End Region
#Region "メソッド"
    ''' <summary>
    ''' 認証サーバーの有効性のチェック
    ''' </summary>
    Private Function chkValid(ByVal oServer As CAuthenticationServerInfo) As Boolean
        ' Any exception inside, such as a failed DNS lookup, is swallowed, and the server then
        ' counts as not valid.
        Try
            If oServer Is Nothing AndAlso _
               oServer.IsEntry = False Then
                Return False
            End If
            '
            Dim opHostEntry As System.Net.IPHostEntry = Nothing
            '
            Select Case oServer.ServerType
                ' The resolved host depends on the server type: the Active Directory domain, the
                ' NTLM domain or the LDAP address.
                Case "ActiveDirectory"
                    opHostEntry = System.Net.Dns.GetHostEntry(oServer.ActiveDirectoryInfo.ActiveDirectoryDomain)

                Case "Ntlm", "Ntlmv2"
                    opHostEntry = System.Net.Dns.GetHostEntry(oServer.NtlmInfo.NtlmDomain)

                ' NDS types and unknown types never count as matching the target IP.
                Case "Nds", "NdsOverTcpIp"
                    Return False

                Case "Ldap"
                    opHostEntry = System.Net.Dns.GetHostEntry(oServer.LdapServerInfo.ServerAddress)

                Case Else
                    Return False
            End Select
            '
            If opHostEntry IsNot Nothing OrElse opHostEntry.AddressList.Length > 0 Then

                ' Returns True as soon as one resolved address equals myTargerIp.
                For y As Integer = 0 To opHostEntry.AddressList.Length - 1
                    If opHostEntry.AddressList(y).Equals(myTargerIp) Then
                        Return True
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
        '
        Return False
    End Function
#End Region
#End Region

    '挿入コード 
#Region " 挿入コード "

    ''' <summary>
    ''' The designer controls must exist before myInit styles them, so InitializeComponent runs
    ''' first.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.myInit(_ParameterInfo)

    End Sub

    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Keeps the parameter info for the help folder and the message box title, styles the form with
    ''' its OK and Cancel buttons, and prepares the combo box with its label and tooltip.
    ''' </summary>
    Private Sub myInit( _
            ByVal _ParameterInfo As CParameterInfo _
        )
        ' Member initialize
        myParameterInfo = _ParameterInfo

        ' Form initialize
        CFormUtility.SetFormStyle( _
            Me, _
            CFormUtility.FormSizeType.Size_400_180, _
            btnOK, _
            btnCancel, _
            Nothing, _
            ToolTip1, _
            HelpProvider1, _
            myParameterInfo.HelpFolderPath, True, False, True _
        )

        ' Control initialize
        CComboBox.InitControl(Nothing, cmbAuthServerList, Label1, ToolTip1)

        ' Support for asia resource.
        If Label1.Text.EndsWith(":") = False Then
            ' Appends the colon only when the localized label text lacks one, so it is never
            ' doubled.
            Label1.Text = Label1.Text + ":"
        End If
    End Sub

    ''' <summary>
    ''' Runs on Load and only adds items, so calling it a second time would list every server twice.
    ''' </summary>
    Private Sub updateDisplay()
        ' With no list, the combo box stays empty and nothing is preselected.
        If myAuthServerList Is Nothing OrElse myAuthServerList.Count = 0 Then Return
        '判定値を使う
        Dim sDef As String = ""
        Dim sSet As String = ""
        Dim okSSSet As Boolean = False

        For i As Integer = 0 To myAuthServerList.Count - 1
            If myAuthServerList(i).IsEntry Then
                ' The entry text is "Index:ServerName", e.g. "2:corp" for index 2; btnOK_Click
                ' relies on the part before the first colon being the index.
                cmbAuthServerList.Items.Add(myAuthServerList(i).Index & ":" & myAuthServerList(i).ServerName)
                ' If several entries report being the default, the last one wins.
                If myAuthServerList(i).IsDefault(myDefaultIndex) Then
                    sDef = myAuthServerList(i).Index & ":" & myAuthServerList(i).ServerName
                End If
                ' Each entered server is DNS-checked; when several match, sSet ends up holding the
                ' last matching one.
                okSSSet = chkValid(myAuthServerList(i))
                '１リスト一つでバリデーションチェックを行う
                If okSSSet Then
                    sSet = myAuthServerList(i).Index & ":" & myAuthServerList(i).ServerName
                End If

            End If
        Next
        '１リスト一つでバリデーションチェックを行う
        If sSet IsNot Nothing AndAlso sSet.Length > 0 Then
            cmbAuthServerList.SelectedValue = sSet

            ' If setting SelectedValue leaves no value selected, the string itself is selected as
            ' the item.
            If cmbAuthServerList.SelectedValue Is Nothing Then
                cmbAuthServerList.SelectedItem = sSet
            End If
        ElseIf sDef IsNot Nothing AndAlso sDef.Length > 0 Then
            cmbAuthServerList.SelectedValue = sDef
            If cmbAuthServerList.SelectedValue Is Nothing Then
                cmbAuthServerList.SelectedItem = sDef
            End If
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Convert.ToString turns no selection into an empty string, which skips the lookup and
        ' closes the dialog with OK while SelectedServerIndex stays -1.
        Dim tmpValue As String = Convert.ToString(cmbAuthServerList.SelectedItem)
        Dim tmpAry As String() = Nothing
        Dim tmpIdx As Integer = -1
        Dim tmpFindIdx As Integer = -1
        '１リスト一つでバリデーションチェックを行う
        Dim chk As Boolean = True
        If tmpValue IsNot Nothing AndAlso tmpValue.Length > 0 Then
            ' For example, "3:ldap01" splits into "3" and "ldap01"; the leading number is then
            ' compared as text with each server's Index to find the list position.
            tmpAry = tmpValue.Split(":"c)
            If Integer.TryParse(tmpAry(0), tmpIdx) Then
                For i As Integer = 0 To myAuthServerList.Count - 1
                    If myAuthServerList(i).Index.Equals(CStr(tmpIdx)) Then
                        tmpFindIdx = i
                        Exit For
                    End If
                Next
            End If
            '１リスト一つでバリデーションチェックを行う
            chk = chkValid(myAuthServerList(tmpFindIdx))
            '１リスト一つでバリデーションチェックを行う
            If chk = False Then
                ' A failed check asks the user to confirm: Cancel returns focus to the list and
                ' keeps the dialog open, while OK accepts the server anyway.
                If MsgBox(CResource.GetResource("Message_Warning_DifAuthServer", "", ""), _
                          MsgBoxStyle.Information Or MsgBoxStyle.OkCancel, myParameterInfo.MessageBoxTitle) = MsgBoxResult.Cancel Then
                    cmbAuthServerList.Focus()
                    Return
                Else
                    mySelectedAuthServerIndex = myAuthServerList(tmpFindIdx).Index
                    mySelectedAuthServerName = myAuthServerList(tmpFindIdx).ServerName
                End If
            Else
                mySelectedAuthServerIndex = myAuthServerList(tmpFindIdx).Index
                mySelectedAuthServerName = myAuthServerList(tmpFindIdx).ServerName
            End If
        End If
        ' Setting DialogResult closes the modal dialog and returns OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub FAuthServerSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        updateDisplay()
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub


#End Region

End Class
End Namespace
