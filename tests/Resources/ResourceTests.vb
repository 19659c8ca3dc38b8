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

      <Fact>
      Public Sub AControlsImagesComeFromItsResx()
         ' The Designer reads the send-mode icons from the control's own .resx; the lists show
         ' them by the indexes 0 to 20 that the control hands out.
         Using ctl As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl.UCtlIconListAddress()
            Assert.Equal(21, ctl.Items.Images.Count)
         End Using
      End Sub

   End Class
End Namespace
