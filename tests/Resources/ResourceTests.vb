Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace Resources
   ''' <summary>
   ''' Screens take their texts from the plug-in's resource table through CResource, and their
   ''' images and icons from the .resx of each form.
   ''' </summary>
   Public Class ResourceTests

      <Fact>
      Public Sub ScreenTextsComeFromTheResourceTable()
         ' A code as the tree and the message boxes pass it, with or without the namespace.
         Assert.Equal("Auth Device Info", CResource.GetResource("TreeItem_AuthDeviceInfo", "", ""))
         Assert.Equal("Exit System", CResource.GetResource("Message_ExitSystem"))
         Assert.Equal("Japan", CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MarketArea.Japan"))
         ' A code the table does not hold gives Nothing.
         Assert.Null(CResource.GetResource("NoSuchCode", "", ""))
      End Sub

      <Theory>
      <InlineData("DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlIconListAddress")>
      Public Sub ControlWithImagesOpens(typeName As String)
         Dim controlType = GetType(CResource).Assembly.GetType(typeName, True)
         Using frm As New Form()
            ' The Designer reads its image list from the control's own .resx here.
            frm.Controls.Add(CType(Activator.CreateInstance(controlType), Control))
            frm.Show()
            Application.DoEvents()
            Assert.True(frm.Controls(0).Visible)
         End Using
      End Sub

   End Class
End Namespace
