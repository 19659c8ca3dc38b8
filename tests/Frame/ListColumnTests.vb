Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace Frame
   ''' <summary>
   ''' The box list (box information panel) shows its columns through CBox, as CParameterInfo
   ''' builds them; the columns a user hides in a list of the window stay hidden.
   ''' </summary>
   Public Class ListColumnTests
      Inherits Global.Tests.Main.PrinterTestBase

      <Fact>
      Public Sub BoxColumnsReachTheListViewInOrderAndHiddenOnesAreSkipped()
         Dim columns = CBox.CreateListColumns()
         Using lst As New ListView()
            CBox.ResetListColumns(columns, lst)
            Assert.Equal(5, lst.Columns.Count)
            Assert.Equal(HorizontalAlignment.Center, lst.Columns(CBox.SUBITEM_BOX_ID).TextAlign)

            columns(CBox.SUBITEM_BOX_ATTRIBUTE).ColumnVisible = False
            CBox.ResetListColumns(columns, lst)
            Assert.Equal(4, lst.Columns.Count)
            Assert.Equal(columns(CBox.SUBITEM_OWNER).HeaderTitle, lst.Columns(2).Text)
         End Using
      End Sub

      <Fact>
      Public Sub AUserColumnHiddenStaysHiddenAfterALoad()
         Dim objPlugin As CCtrPh10Plugin = NewPlugin()
         NewPrinter(objPlugin)
         Dim objView As FDeviceView = OpenWindow(objPlugin)
         Dim strAddress As String = Library.CResource.GetResource("ListColumn_UserAddress")

         Dim btnColumns As Button = ShowPanel(Of Button)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType, "btnListColumnSetting_AcsD")
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Act(Function(f)
                              If f.GetType().Name <> "FListColumnSetting" Then Return False
                              Dim clbColumn As CheckedListBox = f.Controls.OfType(Of CheckedListBox)().Single()
                              clbColumn.SetItemChecked(clbColumn.Items.IndexOf(strAddress), False)
                              f.DialogResult = DialogResult.OK
                              Return True
                           End Function)
            btnColumns.PerformClick()
            Assert.True(objAnswers.AllAnswered)
         End Using
         Using objAnswers As New Global.Tests.Files.DialogAnswers
            objAnswers.Act(Function(f) Press(f, "FLoadConfirm", "btnLoad_Acs"))
            CType(objView.Controls.Find("btnLoad_AcsD", True).Single(), Button).PerformClick()
            WaitUntil(Function() objAnswers.AllAnswered AndAlso objView.CanClose)
         End Using

         btnColumns = ShowPanel(Of Button)(objView, CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType, "btnListColumnSetting_AcsD")
         Dim lstUser As ListView = btnColumns.Parent.Parent.Controls.OfType(Of ListView)().Single()
         Assert.DoesNotContain(strAddress, lstUser.Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text))
      End Sub

   End Class
End Namespace
