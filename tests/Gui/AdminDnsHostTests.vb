Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl

Namespace Gui
   ''' <summary>
   ''' The DNS panel's host and domain names control: what SetData is given comes back from
   ''' GetData, and every edit tells the panel through DataChanged.
   ''' </summary>
   Public Class AdminDnsHostTests

      <Fact>
      Public Sub TheDnsHostGivesBackItsFiveNamesAndTellsOfEdits()
         Using ctl As New UCtlAdminDnsHost()
            Dim raised As Integer = 0
            AddHandler ctl.DataChanged, Sub(s, e) raised += 1
            ctl.SetData("mfp", "example.local", "a.local", "", "c.local")
            Assert.True(raised > 0)
            Dim host = "", domain = "", s1 = "", s2 = "x", s3 = ""
            ctl.GetData(host, domain, s1, s2, s3)
            Assert.Equal({"mfp", "example.local", "a.local", "", "c.local"}, {host, domain, s1, s2, s3})
         End Using
      End Sub

   End Class
End Namespace
