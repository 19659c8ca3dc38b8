Imports System.Reflection
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace Gui
   ''' <summary>
   ''' The text box that every setting screen is built from: InitControl takes the length limit
   ''' from the item's definition, and the control type decides which keys may enter text.
   ''' </summary>
   Public Class PsaInputTextTests

      ''' <summary>Presses one key on the inner box as the keyboard would.</summary>
      Friend Shared Function KeyAccepted(ctl As PsaInputText, key As Char) As Boolean
         Dim e As New KeyPressEventArgs(key)
         GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(ctl.TextControl, New Object() {e})
         Return Not e.Handled
      End Function

      <Fact>
      Public Sub TheDefinitionsMaxLengthLimitsTheBox()
         Using ctl As New PsaInputText()
            Dim def As New CDefineItem() With {.MaxLength = "4"}
            ctl.InitControl(def, PsaInputText.ControlType.Normal, Nothing, Nothing, Nothing)
            Assert.Equal(4, ctl.TextControl.MaxLength)
         End Using
      End Sub

      <Fact>
      Public Sub ANumericBoxTakesDigitsOnly()
         Using ctl As New PsaInputText()
            ctl.InitControl(New CDefineItem(), PsaInputText.ControlType.PortNumber, Nothing, Nothing, Nothing)
            Assert.True(KeyAccepted(ctl, "7"c))
            Assert.False(KeyAccepted(ctl, "a"c))
            Assert.False(KeyAccepted(ctl, "."c))
            ' Backspace still edits.
            Assert.True(KeyAccepted(ctl, ChrW(8)))
         End Using
      End Sub

      <Fact>
      Public Sub ANecessaryItemMarksItsTitleAndShowsTheLegend()
         Using ctl As New PsaInputText(), title As New Label() With {.Text = "Name"}, legend As New Label() With {.Visible = False}
            Dim def As New CDefineItem() With {.Necessary = True}
            ctl.InitControl(def, PsaInputText.ControlType.Normal, title, legend, New ToolTip())
            Assert.Equal("Name*:", title.Text)
            Assert.True(legend.Visible)
         End Using
      End Sub

   End Class
End Namespace
