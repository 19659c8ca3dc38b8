' Edits one address entry's e-mail address together with its S/MIME certificate. ObjectToGUI loads
' the address and a working certificate setting, the load and delete buttons change only that
' working setting, and GUIToObject returns a Copy of it along with whether certificate bytes are
' present. While a certificate is held, the address box is locked, and loading a certificate may
' overwrite the address with the certificate's E= value. InitControl creates the message box, so
' it must run before a failed load can report an error.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Address.Parameter.Abbr
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Controller.Address.Util
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Util

Namespace GUI.Setting.Address.UserControl
Partial Public Class UCtlEmail

    ''' <summary>
    ''' Working setting that the buttons edit. ObjectToGUI replaces it with the result of Copy on
    ''' the caller's setting, so the caller's object is not the one edited.
    ''' </summary>
    Private mySmimeSetting As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CSMimeSetting  'SMIME 設定
    Private myOldSmimeSetting As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CSMimeSetting  'SMIME 設定(Old)
    Private myBlnPrg As Boolean = False 'アドレス帳ソフト判定
    Private myAdrNo As String = ""
    Private myMessageBox As CMessageBox
    Private myDevDate As String
    Private CanChangeSMIME As Boolean = False

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call myInit()

    End Sub

    ''' <summary>
    ''' 初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()

    End Sub

    Public Sub ObjectToGUI(ByVal objEmailMode As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CEmailMode, ByVal objSMime As Boolean, ByVal blnProgram As Boolean, ByVal objSMimeSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CSMimeSetting, ByVal adrNo As String, ByVal objOldSMimeSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CSMimeSetting, ByVal devDate As String)

        With objEmailMode
            txtAddress.Text = .ToInfo
        End With

        ' These assignments are provisional, because dispSMimeStatus at the end of this method
        ' sets the box's Enabled state again from CertData.
        If objSMime Then
            txtAddress.Enabled = False
            CanChangeSMIME = False
        Else
            txtAddress.Enabled = True
            CanChangeSMIME = True
        End If

        mySmimeSetting = objSMimeSetting.Copy

        myBlnPrg = blnProgram
        myAdrNo = adrNo
        myOldSmimeSetting = objOldSMimeSetting
        myDevDate = devDate

        ' Must come after mySmimeSetting is assigned, since it reads CertData.
        dispSMimeStatus()

    End Sub

    ''' <summary>
    ''' Overwrites the caller's references. smimeExit is true only when CertData has at least one
    ''' byte, so both Nothing and an empty array give False.
    ''' </summary>
    Public Sub GUIToObject(ByRef objEmailMode As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CEmailMode, ByRef objSMimeSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CSMimeSetting, ByRef smimeExit As Boolean)

        With objEmailMode
            .ToInfo = txtAddress.Text
        End With

        objSMimeSetting = mySmimeSetting.Copy

        If IsNothing(mySmimeSetting.CertData) OrElse mySmimeSetting.CertData.Length = 0 Then
            smimeExit = False
        Else
            smimeExit = True
        End If

    End Sub

    Public Sub InitControl(ByVal objDefine As CEmailMode,
                            ByRef objLabelNecessary As Label,
                            ByRef objToolTip As ToolTip,
                            ByVal msgTitle As String)

        txtAddress.InitControl(objDefine.ToInfo, PsaInputText.ControlType.TextBox, lblAddress_Acs, objLabelNecessary, objToolTip)

        ' The title given here is used by every error this control shows.
        myMessageBox = New CMessageBox(msgTitle)

    End Sub

    ''' <summary>
    ''' Shows whether a certificate is held. While one is held the address comes from it, so the
    ''' address box is locked and the certificate can be removed.
    ''' </summary>
    Private Sub dispSMimeStatus()
        ' Uses the same presence test as GUIToObject, treating Nothing and zero length alike.
        Dim blnExist As Boolean = Not (IsNothing(mySmimeSetting.CertData) OrElse mySmimeSetting.CertData.Length = 0)

        If blnExist Then
            lblSMimeStates.Text = CResource.GetResource("ListColumn_SettingOn", "", "")
        Else
            lblSMimeStates.Text = CResource.GetResource("ListColumn_SettingOff", "", "")
        End If
        btnSMimeDelete_AcsD.Enabled = blnExist
        txtAddress.Enabled = Not blnExist
    End Sub

    ''' <summary>
    ''' Reads a certificate file for the entry. The address is taken from the certificate's
    ''' E= field; an unreadable file is refused with an error.
    ''' </summary>
    Private Sub btnSMimeLoad_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMimeLoad_AcsD.Click
        Dim bytCert As Byte()
        Dim objCert As System.Security.Cryptography.X509Certificates.X509Certificate

        Using dlgOpen As New OpenFileDialog
            dlgOpen.Filter = "Certificate (*.cer)|*.cer|All files (*.*)|*.*"
            ' Cancelling returns before anything in the working setting changes.
            If dlgOpen.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ' A read or parse failure shows an error and returns, so a bad file keeps the
            ' previously held certificate.
            Try
                bytCert = System.IO.File.ReadAllBytes(dlgOpen.FileName)
                objCert = New System.Security.Cryptography.X509Certificates.X509Certificate(bytCert)
            Catch ex As Exception
                myMessageBox.ShowErrorMsg("Error_SMime_File", "")
                Exit Sub
            End Try
        End Using

        ' CertSize holds the byte count as text; for example, a 1234-byte file gives "1234".
        ' AddressNo comes from ObjectToGUI.
        mySmimeSetting.CertData = bytCert
        mySmimeSetting.CertSize = bytCert.Length.ToString
        mySmimeSetting.AddressNo = myAdrNo
        Dim strMailAddress As String = GetMailAddressFromCertName(objCert.Subject)
        ' An empty result leaves the typed address as it was.
        If strMailAddress <> "" Then
            txtAddress.Text = strMailAddress
        End If
        dispSMimeStatus()
    End Sub

    Private Sub btnSMimeDelete_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMimeDelete_AcsD.Click

        ' Only CertData is cleared. CertSize and AddressNo keep their last values, but the
        ' presence test ignores them.
        mySmimeSetting.CertData = Nothing
        dispSMimeStatus()

    End Sub

    Private Sub UCtlEmail_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        myMessageBox = Nothing
    End Sub
    ''' <summary>
    ''' Splits the subject on commas, then splits each part on '='. It returns the value of the
    ''' first part whose key, trimmed and upper-cased, is E. For example, "CN=X, e=v" gives "v".
    ''' Parts without exactly one '=' are skipped, and the value is not trimmed.
    ''' </summary>
    Private Function GetMailAddressFromCertName(ByVal cert As String) As String

        Dim kv() As String
        Dim mailaddress As String
        Dim certs() As String

        Dim certInfo As New Hashtable

        Try

            certs = cert.Split(","c)

            For Each acert As String In certs

                kv = acert.Split("="c)
                If kv.Length = 2 Then
                    If "E".Equals(kv(0).Trim.ToUpper()) Then
                        mailaddress = kv(1)
                        Return mailaddress
                    End If
                End If
            Next

            ' A subject with no E part gives an empty string, which the load handler reads as
            ' "keep the current address".
            mailaddress = ""

        Catch ex As Exception
            mailaddress = ""
        End Try

        Return mailaddress

    End Function

End Class
End Namespace
