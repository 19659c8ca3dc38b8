Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Common

Namespace Library

    ''' <summary>
    ''' This class defined function to show a message of a message boxes.
    ''' The message contents in message box was obtained from resource file.
    ''' The resource file exist in subfolder
    ''' </summary>
    Public Class CMessageBox


        Private myMessageBoxTitle As String
        Private myLogFileName As String
        ''' <summary>
        ''' These fields carry arguments into ShowMessageBoxWarning, whose delegate takes no
        ''' parameters. Each call overwrites them before invoking.
        ''' </summary>
        Private myMessage As String
        Private myTitle As String
        Private myDialogResult As DialogResult
        Private myParent As Form

        Public Delegate Sub showMessageDelegate()

        ''' <summary>
        ''' Create message box instance.
        ''' </summary>
        ''' <param name="_LogFile">Log file.</param>
        Public Sub New(ByVal _MessageBoxTitle As String, ByVal _LogFile As String)
            myMessageBoxTitle = _MessageBoxTitle
            myLogFileName = _LogFile
        End Sub

        ''' <summary>
        ''' Create message box instance.
        ''' </summary>
        Public Sub New(ByVal _MessageBoxTitle As String)
            myMessageBoxTitle = _MessageBoxTitle
        End Sub

        ''' <summary>
        ''' Dispalys yes no message.
        ''' </summary>
        ''' <param name="sMessage">Message displayed.</param>
        ''' <returns>Dialog result code.</returns>
        Private Function DispYesNoMsg(ByVal oParentForm As Form, ByVal sMessage As String) As DialogResult
            ' With no parent, the box has no owner window.
            If oParentForm Is Nothing Then
                Return MessageBox.Show(sMessage, myMessageBoxTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Else
                Return MessageBox.Show(oParentForm, sMessage, myMessageBoxTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            End If

        End Function

        ''' <summary>
        ''' Dispalys information message.
        ''' </summary>
        ''' <param name="sMessage">Message displayed.</param>
        ''' <returns>Dialog result code.</returns>
        Private Function DispInfomationMsg(ByVal oParentForm As Form, ByVal sMessage As String) As DialogResult
            If oParentForm Is Nothing Then
                Return MessageBox.Show(sMessage, myMessageBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Return MessageBox.Show(oParentForm, sMessage, myMessageBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Function

        ''' <summary>
        ''' Dispalys warning message.
        ''' </summary>
        ''' <param name="sMessage">Message displayed.</param>
        ''' <returns>Dialog result code.</returns>
        Private Function DispWarningMsg(ByVal oParentForm As Form, ByVal sMessage As String) As DialogResult
            ' oParentForm must not be Nothing, because Invoke is called on it. Invoke runs the box
            ' on the form's UI thread and blocks until it closes, so myDialogResult is already set
            ' when it is read.
            myMessage = sMessage
            myParent = oParentForm
            ' The box is an FMsgBoxWithLog that uses whatever log file name was last stored, from
            ' the constructor or from DispWarningMsgEx.
            oParentForm.Invoke(New showMessageDelegate(AddressOf ShowMessageBoxWarning))
            Return myDialogResult
        End Function
        Private Function DispWarningMsg(ByVal sMessage As String) As DialogResult
            Return MessageBox.Show(sMessage, myMessageBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Function

        ''' <summary>
        ''' Dispalys error message.
        ''' </summary>
        ''' <param name="sMessage">Message displayed.</param>
        ''' <returns>Dialog result code.</returns>
        Private Function DispErrorMsg(ByVal sMessage As String) As DialogResult
            ' Hand is the same icon as Error and Stop.
            Return MessageBox.Show(sMessage, myMessageBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Function

#Region "Functions to be called from other classes or forms"

        ''' <summary>
        ''' Displays a system error message
        ''' </summary>
        ''' <param name="sMessage">Message displayed.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowSystemErrorMsg(ByVal sMessage As String) As DialogResult
            Return DispErrorMsg(sMessage)
        End Function

        ''' <summary>
        ''' Show delete confirm message.
        ''' </summary>
        ''' <param name="sResource">Resource code to get corresponding message.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowDeleteConfirmMsg(ByVal sResource As String) As DialogResult
            ' The box has only an OK button, so the result cannot be Yes or No.
            Return DispInfomationMsg(Nothing, CResource.GetResource(sResource))
        End Function

        ''' <summary>
        ''' Show update confirm message.
        ''' </summary>
        ''' <param name="sResource">Resource code to get corresponding message.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowUpdateConfirmMsg(ByVal sResource As String) As DialogResult
            Return DispInfomationMsg(Nothing, CResource.GetResource(sResource))
        End Function

        ''' <summary>
        ''' Show confirm message.
        ''' </summary>
        ''' <param name="sResource">Resource code to get corresponding message.</param>
        ''' <param name="iButton">Button type to be displayed.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowConfirmMsg(ByVal sResource As String, ByVal iButton As MessageBoxButtons, Optional ByVal sDetail As String = "") As DialogResult

            ' sDetail is placed before the resource text with no separator.
            Select Case iButton
                Case MessageBoxButtons.OK
                    Return DispInfomationMsg(Nothing, sDetail & CResource.GetResource(sResource))
                Case MessageBoxButtons.YesNo
                    Return DispYesNoMsg(Nothing, sDetail & CResource.GetResource(sResource))
                Case Else
                    ' Other button sets are shown with the information icon.
                    Return MessageBox.Show(sDetail & CResource.GetResource(sResource), myMessageBoxTitle, iButton, MessageBoxIcon.Information)
            End Select

        End Function
        ''' <summary>
        ''' The message is used as given, with no resource lookup.
        ''' </summary>
        Public Function ShowConfirmMsgJapanese(ByVal sMessage As String, ByVal iButton As MessageBoxButtons, Optional ByVal sDetail As String = "") As DialogResult
            Select Case iButton
                Case MessageBoxButtons.OK
                    Return DispInfomationMsg(Nothing, sDetail & sMessage)
                Case MessageBoxButtons.YesNo
                    Return DispYesNoMsg(Nothing, sDetail & sMessage)
                Case Else
                    Return MessageBox.Show(sDetail & sMessage, myMessageBoxTitle, iButton, MessageBoxIcon.Information)
            End Select
        End Function

        ''' <summary>
        ''' Show confirm message.
        ''' </summary>
        ''' <param name="ParentForm">Parent form of message box.</param>
        ''' <param name="sResource">Resource code to get corresponding message.</param>
        ''' <param name="iButton">Button type to be displayed.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowConfirmMsg(ByVal ParentForm As Form, ByVal sResource As String, ByVal iButton As MessageBoxButtons, Optional ByVal sDetail As String = "") As DialogResult

            Select Case iButton
                Case MessageBoxButtons.OK
                    Return DispInfomationMsg(ParentForm, sDetail & CResource.GetResource(sResource))
                Case MessageBoxButtons.YesNo
                    Return DispYesNoMsg(ParentForm, sDetail & CResource.GetResource(sResource))
                Case Else
                    Return MessageBox.Show(ParentForm, sDetail & CResource.GetResource(sResource), myMessageBoxTitle, iButton, MessageBoxIcon.Information)
            End Select

        End Function

        ''' <summary>
        ''' Show detail message.
        ''' </summary>
        ''' <param name="ParentForm">The parent form of message box.</param>
        ''' <param name="sDetail">Displated message.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowDetailMsg(ByVal ParentForm As Form, ByVal sDetail As String) As DialogResult
            Return DispInfomationMsg(ParentForm, sDetail)
        End Function

        ''' <summary>
        ''' Show error message.
        ''' </summary>
        ''' <param name="sResource">Resource code to get corresponding message.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowErrorMsg(ByVal sResource As String, Optional ByVal sDetail As String = "") As DialogResult
            ' Shown unowned with the warning icon, through the single-argument DispWarningMsg.
            Return DispWarningMsg(sDetail & CResource.GetResource(sResource))
        End Function

        ''' <summary >
        ''' Show error message.
        ''' </summary>
        ''' <param name="oParentForm">Parent form.</param>
        ''' <param name="sResource">Resource code to get corresponding message.</param>
        ''' <param name="sDetail">Main message.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowErrorMsg(ByVal oParentForm As Form, ByVal sResource As String, Optional ByVal sDetail As String = "") As DialogResult
            ' A form is required here; the message goes through Invoke into FMsgBoxWithLog.
            Return DispWarningMsg(oParentForm, sDetail & CResource.GetResource(sResource))
        End Function
        Public Function ShowErrorMsgJapanese(ByVal sMessage As String, Optional ByVal sDetail As String = "") As DialogResult
            Return DispWarningMsg(sDetail & sMessage)
        End Function
        Public Function ShowErrorMsgBackDetail(ByVal sResource As String, ByVal sCannotUseCharacters As String) As DialogResult
            Dim strMessage As String = ""
            strMessage &= CResource.GetResource(sResource)
            ' The characters go on a new line only when there are any.
            If sCannotUseCharacters <> "" Then
                strMessage &= vbCrLf & sCannotUseCharacters
            End If
            Return DispWarningMsg(strMessage)
        End Function

        ''' <summary>
        ''' Show exception error message and exit system.
        ''' </summary>
        ''' <param name="objEx">The exception object.</param>
        Public Sub ShowExceptionErrorMsg(ByVal objEx As Exception)
            ' The exception text follows the resource text directly and ends with two line breaks.
            ' Application.Exit returns after asking the message loops to end, so the caller's code
            ' still runs after this call.
            ShowSystemErrorMsg(CResource.GetResource("Message_ExitSystem") & objEx.Message & vbCrLf & vbCrLf)
            Application.Exit()
        End Sub

        ''' <summary>
        ''' Shows confirm message back detail.
        ''' </summary>
        ''' <param name="sResource">Resource code to get corresponding message.</param>
        ''' <param name="sDetail">Main message</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowConfirmMsgBackDetail(ByVal sResource As String, ByVal sDetail As String) As DialogResult
            ' The detail goes after the resource text here, unlike ShowConfirmMsg.
            Return DispInfomationMsg(Nothing, CResource.GetResource(sResource) & sDetail)
        End Function

        ''' <summary>
        ''' Shows confirm message back detail.
        ''' </summary>
        ''' <param name="sResource">Resource code to get corresponding message.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowMsgWithProduct(ByVal sResource As String, Optional ByVal iButton As MessageBoxButtons = MessageBoxButtons.OK) As DialogResult
            Select Case iButton
                Case MessageBoxButtons.OK
                    Return DispInfomationMsg(Nothing, CResource.GetResource(sResource))
                Case MessageBoxButtons.YesNo
                    Return DispYesNoMsg(Nothing, CResource.GetResource(sResource))
                Case Else
                    ' Other button sets are shown without an icon.
                    Return MessageBox.Show(CResource.GetResource(sResource), myMessageBoxTitle, iButton)
            End Select

        End Function

        ''' <summary>
        ''' Shows yes no message.
        ''' </summary>
        ''' <param name="sResource">Resource code to get corresponding message.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowYesNoMsg(ByVal sResource As String) As DialogResult
            Return DispYesNoMsg(Nothing, CResource.GetResource(sResource))
        End Function

        Public Function ShowYesNoMsgNatural(ByVal sMessage As String) As DialogResult
            Return DispYesNoMsg(Nothing, sMessage)
        End Function

        ''' <summary>
        ''' Gets progress message to search MFP.
        ''' </summary>
        ''' <returns>Progress message.</returns>
        Public Function GetProgressMsgSearchMFP() As String
            Dim strBuffer As String
            strBuffer = CResource.GetResource("Message_ChangingName")
            Return strBuffer
        End Function

        Public Function GetProgressMsgTrack(ByVal sResourceNo As String, ByVal sIP As String, ByVal sTrack As String) As String
            ' The resource text takes the IP as {0} and the second value as {1}. If the resource
            ' is missing, GetResource can return Nothing, and String.Format then throws
            ' ArgumentNullException.
            Return String.Format(CResource.GetResource(sResourceNo), sIP, sTrack)
        End Function

        Public Function GetProgressMsgUser(ByVal sResourceNo As String, ByVal sIP As String, ByVal sUser As String) As String
            Return String.Format(CResource.GetResource(sResourceNo), sIP, sUser)
        End Function

        Public Function GetProgressMsgAbbr(ByVal sResourceNo As String, ByVal sIP As String, ByVal sAbbr As String) As String
            Return String.Format(CResource.GetResource(sResourceNo), sIP, sAbbr)
        End Function

        Public Function GetProgressMsgGroup(ByVal sResourceNo As String, ByVal sIP As String, ByVal sGroup As String) As String
            Return String.Format(CResource.GetResource(sResourceNo), sIP, sGroup)
        End Function

        Public Function GetProgressMsgGroupAbbr(ByVal sResourceNo As String, ByVal sIP As String, ByVal sGroupAbbr As String) As String
            Return String.Format(CResource.GetResource(sResourceNo), sIP, sGroupAbbr)
        End Function

        Public Function GetProgressMsgTo(ByVal sResourceNo As String, ByVal sIP As String, ByVal sTo As String) As String
            Return String.Format(CResource.GetResource(sResourceNo), sIP, sTo)
        End Function

        Public Function GetProgressMsgProgram(ByVal sResourceNo As String, ByVal sIP As String, ByVal sProgram As String) As String
            Return String.Format(CResource.GetResource(sResourceNo), sIP, sProgram)
        End Function
        Public Function GetProgressMsg(ByVal sResourceNo As String, Optional ByVal sIP As String = "") As String
            ' Only {0} is supplied. A {1} in the resource text makes String.Format throw
            ' FormatException.
            Return String.Format(CResource.GetResource(sResourceNo), sIP)
        End Function


        ''' <summary>
        ''' Gets result message.
        ''' </summary>
        ''' <param name="sResourceNo">Resource number.</param>
        ''' <returns>The result message.</returns>
        Public Function GetResultMsg(ByVal sResourceNo As String) As String
            Return CResource.GetResource(sResourceNo)
        End Function


        Public Function ShowConfirmMessage(ByVal sResourceNo As String, ByVal ParamArray args() As Object) As Boolean
            Dim strMsg As String
            Dim strResult As String

            strMsg = CResource.GetResource(sResourceNo)
            ' The arguments fill the placeholders in order. A placeholder index beyond args.Length
            ' throws FormatException.
            strResult = String.Format(strMsg, args)

            Return If(MessageBox.Show(strResult, myMessageBoxTitle, MessageBoxButtons.OK) = DialogResult.OK, True, False)
        End Function

        ''' <summary>
        ''' Show cancel button message.
        ''' </summary>
        ''' <param name="sResource">Resource code to get corresponding message.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowCancelButtonMsg(ByVal sResource As String) As DialogResult
            ' Yes maps to Cancel and No maps to None. None leaves a modal form open if it is
            ' assigned to the form's DialogResult.
            If ShowYesNoMsg(sResource) = DialogResult.Yes Then
                Return DialogResult.Cancel
            Else
                Return DialogResult.None
            End If
        End Function

        ''' <summary>
        ''' Show cancel button message.
        ''' </summary>
        ''' <param name="sResource">Resource code to get corresponding message.</param>
        ''' <param name="blnEdit">True if the cancel button is edited. Else false.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowCancelButtonMsg(ByVal sResource As String, ByVal blnEdit As Boolean) As DialogResult

            ' When nothing was edited, Cancel is returned without asking.
            If blnEdit Then
                'A value is changed 
                If ShowYesNoMsg(sResource) = DialogResult.Yes Then
                    Return DialogResult.Cancel
                Else
                    Return DialogResult.None
                End If
            Else
                Return DialogResult.Cancel
            End If

        End Function

        ''' <summary>
        ''' Show back button message.
        ''' </summary>
        ''' <param name="sResource">Resource code to get corresponding message.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowBackButtonMsg(ByVal sResource As String) As DialogResult
            ' Yes maps to No, and declining gives None.
            If ShowYesNoMsg(sResource) = DialogResult.Yes Then
                Return DialogResult.No
            Else
                Return DialogResult.None
            End If
        End Function

        ''' <summary >
        ''' Show error message.
        ''' </summary>
        ''' <param name="ParentForm">The parent form.</param>
        ''' <param name="sResource">Resource code to get corresponding message.</param>
        ''' <param name="sFileName">File name.</param>
        ''' <returns>Dialog result code.</returns>
        Public Function ShowErrorMsgEx(ByVal ParentForm As Form, ByVal sResource As String, ByVal sFileName As String) As DialogResult
            Return DispWarningMsgEx(ParentForm, CResource.GetResource(sResource), sFileName)
        End Function

        ''' <summary>
        ''' Show error message.
        ''' </summary>
        ''' <param name="ParentForm">The parent form of message box.</param>
        ''' <param name="sMessage">Display message.</param>
        ''' <param name="sFileName">File name.</param>
        ''' <returns>Dialog result code.</returns>
        Private Function DispWarningMsgEx(ByVal ParentForm As Form, ByVal sMessage As String, ByVal sFileName As String) As DialogResult
            myParent = ParentForm
            myMessage = sMessage
            myLogFileName = sFileName
            ' The file name stored above stays in myLogFileName and is used by later
            ' DispWarningMsg(form, message) calls.
            ParentForm.Invoke(New showMessageDelegate(AddressOf ShowMessageBoxWarning))
            Return myDialogResult
        End Function

        Private Sub ShowMessageBoxWarning()
            Using frmShowMsgBox As New FMsgBoxWithLog(myMessageBoxTitle, myMessage, myLogFileName)
                ' The box is modal to myParent. The result is always OK, however the box is closed.
                frmShowMsgBox.ShowDialog(myParent)
            End Using
            myDialogResult = DialogResult.OK
        End Sub
#End Region
    End Class

End Namespace
