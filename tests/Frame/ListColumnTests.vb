Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace Frame
   ''' <summary>
   ''' The box list (box information panel) shows its columns through CBox, as CParameterInfo
   ''' builds them; the columns a user hides in a list of the window stay hidden, and a Load after
   ''' the department type changed shows that type's department columns.
   ''' </summary>
   Public Class ListColumnTests
      Inherits Global.Tests.Main.PrinterTestBase

      ''' <summary>
      ''' No window takes part here: the column definitions from CBox.CreateListColumns go straight
      ''' into a bare ListView through ResetListColumns. That pair of calls alone decides which
      ''' headers the list gets, in what order and with what alignment.
      ''' </summary>
      <Fact>
      Public Sub BoxColumnsReachTheListViewInOrderAndHiddenOnesAreSkipped()
         Dim columns = CBox.CreateListColumns()
         Using lst As New ListView()
            CBox.ResetListColumns(columns, lst)
            ' All five definitions are visible at first, so the list gets five headers. With
            ' nothing hidden, a definition's index is also its ListView column index, which is why
            ' SUBITEM_BOX_ID can address the centred ID column directly.
            Assert.Equal(5, lst.Columns.Count)
            Assert.Equal(HorizontalAlignment.Center, lst.Columns(CBox.SUBITEM_BOX_ID).TextAlign)

            ' Hiding one definition and resetting the same ListView must rebuild its columns, not
            ' add to them. The count falls from five to four, and the owner's title is then
            ' checked by its position among the columns that remain.
            columns(CBox.SUBITEM_BOX_ATTRIBUTE).ColumnVisible = False
            CBox.ResetListColumns(columns, lst)
            Assert.Equal(4, lst.Columns.Count)
            Assert.Equal(columns(CBox.SUBITEM_OWNER).HeaderTitle, lst.Columns(2).Text)
         End Using
      End Sub

      ''' <summary>
      ''' The column is unchecked through the window's own column setting dialog. The later Load
      ''' from the printer must keep the user's choice rather than bring that column back.
      ''' </summary>
      <Fact>
      Public Sub AUserColumnHiddenStaysHiddenAfterALoad()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         ' The address title is read from the resource table, the same text the dialog's checked
         ' list and the list header show. The test therefore finds the item by text and not by
         ' index.
         Dim strAddress As String = Library.CResource.GetResource("ListColumn_UserAddress")

         Dim btnColumns As Button = ShowPanel(Of Button)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType, "btnListColumnSetting_AcsD")
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            ' The answer acts only on the column setting dialog. It unchecks the address item in
            ' the dialog's single CheckedListBox, closes with OK and returns True so the answer
            ' counts as used. Any other form returns False and is left to other answers.
            objAnswers.Act(Function(f)
                              If f.GetType().Name <> "FListColumnSetting" Then Return False
                              Dim clbColumn As CheckedListBox = f.Controls.OfType(Of CheckedListBox)().Single()
                              clbColumn.SetItemChecked(clbColumn.Items.IndexOf(strAddress), False)
                              f.DialogResult = DialogResult.OK
                              Return True
                           End Function)
            ' The click shows the dialog. AllAnswered afterwards proves the dialog really appeared
            ' and took the answer.
            btnColumns.PerformClick()
            Assert.True(objAnswers.AllAnswered)
         End Using
         LoadFromPrinter(objView)

         ' After the load the panel is shown again and its button looked up anew, instead of
         ' reusing the reference from before the load.
         btnColumns = ShowPanel(Of Button)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType, "btnListColumnSetting_AcsD")
         ' The list and the button's container share a parent, hence the two Parent steps up
         ' before searching for the single ListView.
         Dim lstUser As ListView = btnColumns.Parent.Parent.Controls.OfType(Of ListView)().Single()
         Assert.DoesNotContain(strAddress, lstUser.Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text))
      End Sub

      <Fact>
      Public Sub ALoadAfterTheDepartmentTypeChangedOnThePrinterShowsThatTypesColumns()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         ' The printer's departments go by password only from now on.
         Dim objPrinter As DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence.CStandInPrinter = DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence.CStandInPrinter.Open(objPlugin.TargetDeviceManagementInfo)
         ' Turning authentication off and tracking by password changes the printer after the
         ' window has opened. Only the Load below can bring the new type into the window.
         objPrinter.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "None"
         objPrinter.Device.DeviceData.Authentication.AuthSetting.TrackMode.TrackType = "Password"
         objPrinter.Save()
         LoadFromPrinter(objView)

         ' The department list belongs to the AuthAccountType node. After the load, its columns
         ' must include the one titled by the track-password resource.
         Dim btnColumns As Button = ShowPanel(Of Button)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType, "btnListColumnSetting_AcsD")
         Dim lstTrack As ListView = btnColumns.Parent.Parent.Controls.OfType(Of ListView)().Single()
         Assert.Contains(Library.CResource.GetResource("ListColumn_TrackPassword"), lstTrack.Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text))
      End Sub

   End Class
End Namespace
