Namespace Files
   ''' <summary>
   ''' Answers, in order, the dialogs the code under test opens (file dialogs, the crypto key
   ''' entry, message boxes), the way a user would: a timer on the test's thread fills in the top
   ''' dialog and presses its button.
   ''' </summary>
   Friend Class DialogAnswers
      Implements IDisposable

      Private ReadOnly myTimer As New Timer With {.Interval = 100}
      Private ReadOnly myAnswers As New Queue(Of Func(Of Form, Boolean))
      Private ReadOnly myDialogs As New List(Of Form)

      Public Sub New()
         AddHandler myTimer.Tick, AddressOf OnTick
         myTimer.Start()
      End Sub

      ''' <summary>Types the file name into the open or save dialog and presses its button.</summary>
      Public Sub FileName(ByVal strFileName As String)
         myAnswers.Enqueue(Function(objForm As Form)
                              Dim objName As ComboBox = Controls(objForm).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                              If objName Is Nothing Then Return False
                              objName.Text = strFileName
                              Return Press(objForm, "Open", "Save")
                           End Function)
      End Sub

      ''' <summary>Types the key (and its confirmation, when asked) into the crypto key dialog.</summary>
      Public Sub CryptoKey(ByVal strKey As String, Optional ByVal strConfirm As String = Nothing)
         myAnswers.Enqueue(Function(objForm As Form)
                              If objForm.Name <> "FInputCryptoKey" Then Return False
                              objForm.Controls("txtPassword").Text = strKey
                              objForm.Controls("txtPasswordConfirm").Text = If(strConfirm, strKey)
                              Return Press(objForm, "OK")
                           End Function)
      End Sub

      ''' <summary>Presses the button of that text in the top dialog (a message box).</summary>
      Public Sub Button(ByVal strText As String)
         myAnswers.Enqueue(Function(objForm As Form) Press(objForm, strText))
      End Sub

      ''' <summary>Answers the top dialog with fnAnswer, which returns False while that dialog is not yet the one it answers.</summary>
      Public Sub Act(ByVal fnAnswer As Func(Of Form, Boolean))
         myAnswers.Enqueue(fnAnswer)
      End Sub

      Public ReadOnly Property AllAnswered() As Boolean
         Get
            Return myAnswers.Count = 0
         End Get
      End Property

      Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
         If myAnswers.Count = 0 Then Return
         Dim objTop As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
         If objTop Is Nothing Then Return
         If Not myDialogs.Contains(objTop) Then myDialogs.Add(objTop)
         If myAnswers.Peek()(objTop) Then myAnswers.Dequeue()
      End Sub

      Private Shared Function Press(ByVal objForm As Form, ByVal ParamArray aryTexts As String()) As Boolean
         Dim objButton As Button = Controls(objForm).OfType(Of Button)().FirstOrDefault(Function(b) b.Visible AndAlso aryTexts.Contains(b.Text.Replace("&", "")))
         If objButton Is Nothing Then Return False
         ' Pressed after this tick returns, since the press may itself open a modal dialog.
         objForm.BeginInvoke(New MethodInvoker(AddressOf objButton.PerformClick))
         Return True
      End Function

      Private Shared Function Controls(ByVal objParent As Control) As IEnumerable(Of Control)
         Dim lstAll As New List(Of Control)
         For Each objChild As Control In objParent.Controls
            lstAll.Add(objChild)
            lstAll.AddRange(Controls(objChild))
         Next
         Return lstAll
      End Function

      Public Sub Dispose() Implements IDisposable.Dispose
         myTimer.Stop()
         myTimer.Dispose()
         ' The code under test leaves its closed dialogs to the finalizer, which under Mono fails
         ' once the display is gone; they are released here instead.
         For Each objForm As Form In Enumerable.Reverse(myDialogs)
            objForm.Dispose()
         Next
      End Sub

   End Class
End Namespace
