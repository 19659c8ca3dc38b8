' Collects an ID stamp and a PID length as text. Both fields are pre-filled with defaults. The OK
' button closes the dialog with an OK result only after InputValidate accepts both fields. The
' checks run in a fixed order: both fields must be non-empty, both must match the character
' whitelist, and the PID length must be an integer from 1 to 255. The first check that fails shows
' a message by key and moves focus to the offending box, so the caller only needs to read IdStamp
' and PidLength after an OK result.
Imports System.Text.RegularExpressions
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Main
Public Class FLocalFileSettingLegicPID
    Inherits Form

#Region "Member"

    ''' <summary>
    ''' This field is declared before m_MessageBox because VB runs field initializers in declaration
    ''' order, and the message box reads its title from this instance.
    ''' </summary>
    Private m_CtrPh10Plugin As New CCtrPh10Plugin()
    Private m_MessageBox As New CMessageBox(m_CtrPh10Plugin.MessageBoxTitle)

#End Region

#Region "Constrcutor"

    ''' <summary>
    ''' Constrcutor
    ''' </summary>
    Public Sub New(ByVal strHelpFolderPath As String)
        MyBase.New()

        InitializeComponent()
        myInit(strHelpFolderPath)

    End Sub

#End Region

#Region "Properties"

    Public ReadOnly Property IdStamp() As String
        Get
            Return txtIdStamp.Text
        End Get
    End Property

    ''' <summary>
    ''' The value is returned as raw text; it is only guaranteed to parse to an integer from 1 to
    ''' 255 after OK.
    ''' </summary>
    Public ReadOnly Property PidLength() As String
        Get
            Return txtPidLength.Text
        End Get
    End Property

#End Region

#Region "Function"

    ''' <summary>
    ''' Init function
    ''' </summary>
    Private Sub myInit(ByVal strHelpFolderPath As String)
        CFormUtility.SetFormStyle(Me, _
                                  CFormUtility.FormSizeType.Size_400_240, _
                                  Me.btnOK, Nothing, Nothing, _
                                  ToolTip1, HelpProvider1, _
                                  strHelpFolderPath, False, _
                                  False, True)

        ' These defaults already pass every check in InputValidate.
        txtIdStamp.Text = "00000000"
        txtPidLength.Text = "4"
    End Sub

    ''' <summary>
    ''' OK button click event
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' When validation fails, DialogResult stays unset, so the dialog remains open for
        ' correction.
        If InputValidate() Then
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Input validate
    ''' </summary>
    Private Function InputValidate() As Boolean
        ' The pattern allows only ASCII letters, digits and printable punctuation, so a space or a
        ' non-ASCII character fails. Because of the trailing *, it also matches an empty string,
        ' which is why emptiness is checked separately first.
        Dim reg_char As String = "[0-9a-zA-Z!#$%&'()*+,\-./:;<=>?@\[\\\]^_`{|}~]*"
        Dim m As Match

        If txtIdStamp.Text = "" Then
            m_MessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
            txtIdStamp.Focus()
            Return False
        End If

        If txtPidLength.Text = "" Then
            m_MessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
            txtPidLength.Focus()
            Return False
        End If

        m = Regex.Match(Me.txtIdStamp.Text, "^" + reg_char + "$")
        If (m.Success = False) Then
            m_MessageBox.ShowErrorMsg("ValidateError_Unavailable", "")
            txtIdStamp.Focus()
            Return False
        End If

        m = Regex.Match(Me.txtPidLength.Text, "^" + reg_char + "$")
        If (m.Success = False) Then
            m_MessageBox.ShowErrorMsg("ValidateError_Unavailable", "")
            txtPidLength.Focus()
            Return False
        End If

        Dim intPidLength As Integer
        ' Passing the whitelist does not make the value numeric: "0x4" fails to parse and shows
        ' InputNumeric. "-5" contains only allowed characters and parses, but it falls below 1 and
        ' shows InputArea, as does "300".
        If Integer.TryParse(txtPidLength.Text, intPidLength) Then
            If intPidLength < 1 OrElse 255 < intPidLength Then
                m_MessageBox.ShowErrorMsg("ValidateError_InputArea", "")
                txtPidLength.Focus()
                Return False
            End If
        Else
            m_MessageBox.ShowErrorMsg("ValidateError_InputNumeric", "")
            txtPidLength.Focus()
            Return False
        End If

        Return True
    End Function

#End Region

End Class
End Namespace
