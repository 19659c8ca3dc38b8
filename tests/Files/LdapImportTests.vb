Imports System.Net
Imports System.Net.Sockets
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports PluginGui = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.Controls
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports LdapGui = DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.GUI

Namespace Files
   ''' <summary>
   ''' "Import speed dials from LDAP" as the File menu runs it (CFileAccess through the host's LDAP
   ''' import), against a slapd of the test's own on 127.0.0.1: the directory's entries fill the
   ''' empty slots, and a wrong password is reported as a failed load that adds nothing.
   ''' </summary>
   Public Class LdapImportTests
      Implements IDisposable

      ''' <summary>
      ''' The same suffix and admin DN are used by the slapd configuration, the LDIF entries and the
      ''' answers typed into the server dialog.
      ''' </summary>
      Private Const SUFFIX As String = "dc=example,dc=com"
      Private Const ROOT_DN As String = "cn=admin," & SUFFIX

      ''' <summary>
      ''' One folder for each test holds the configuration, the LDIF and the database, and Dispose
      ''' deletes it whole.
      ''' </summary>
      Private ReadOnly myFolder As String = Path.Combine(Path.GetTempPath(), "LdapImport_" & Guid.NewGuid().ToString("N"))
      Private ReadOnly myPort As Integer
      Private ReadOnly mySlapd As Process
      Private ReadOnly myDevice As New CDevice
      Private ReadOnly myAccess As CFileAccess

      Public Sub New()
         ' The database directory named in the configuration has to exist before slapadd or slapd
         ' uses it.
         Directory.CreateDirectory(Path.Combine(myFolder, "db"))
         Dim strConf As String = Path.Combine(myFolder, "slapd.conf")
         ' The configuration loads the schemas that define inetOrgPerson, loads the mdb backend,
         ' and sets the root DN's password, which the successful test binds with.
         File.WriteAllLines(strConf, {"include /etc/ldap/schema/core.schema", "include /etc/ldap/schema/cosine.schema", _
                                      "include /etc/ldap/schema/inetorgperson.schema", "modulepath /usr/lib/ldap", "moduleload back_mdb", _
                                      "database mdb", "suffix """ & SUFFIX & """", "rootdn """ & ROOT_DN & """", "rootpw secret", _
                                      "directory """ & Path.Combine(myFolder, "db") & """"})
         Dim strLdif As String = Path.Combine(myFolder, "entries.ldif")
         ' The base entry comes first, then two people, each with a cn and a mail; the empty lines
         ' separate the entries.
         File.WriteAllLines(strLdif, {"dn: " & SUFFIX, "objectClass: dcObject", "objectClass: organization", "o: Example", "dc: example", "", _
                                      "dn: cn=Sales," & SUFFIX, "objectClass: inetOrgPerson", "cn: Sales", "sn: Sales", "mail: sales@example.com", "", _
                                      "dn: cn=Support," & SUFFIX, "objectClass: inetOrgPerson", "cn: Support", "sn: Support", "mail: support@example.com"})
         ' slapadd loads the entries straight into the database before the server starts, and a
         ' non-zero exit code fails the constructor.
         Using objAdd As Process = Process.Start(New ProcessStartInfo("/usr/sbin/slapadd", "-f """ & strConf & """ -l """ & strLdif & """") With {.UseShellExecute = False})
            objAdd.WaitForExit()
            Assert.Equal(0, objAdd.ExitCode)
         End Using

         ' Listening on port 0 lets the system pick a free loopback port; the port number is read
         ' and the listener stopped so that slapd can bind to that port.
         Dim objFree As New TcpListener(IPAddress.Loopback, 0)
         objFree.Start()
         myPort = CType(objFree.LocalEndpoint, IPEndPoint).Port
         objFree.Stop()
         ' -d keeps slapd in the foreground, so the process started here is the server.
         mySlapd = Process.Start(New ProcessStartInfo("/usr/sbin/slapd", "-d 0 -f """ & strConf & """ -h ldap://127.0.0.1:" & myPort & "/") With {.UseShellExecute = False})
         ' Polls every 100 ms for up to 20 seconds until a TCP connection succeeds. The
         ' SocketException is thrown on if slapd has exited or the time is up.
         Dim dtmUntil As DateTime = DateTime.Now.AddSeconds(20)
         Do
            Try
               ' The connection is closed at once, because connecting is all it needs to prove
               ' that slapd is listening.
               Using objClient As New TcpClient("127.0.0.1", myPort)
               End Using
               Exit Do
            Catch ex As SocketException
               If mySlapd.HasExited OrElse DateTime.Now > dtmUntil Then Throw
               Threading.Thread.Sleep(100)
            End Try
         Loop

         Global.Tests.Define.DefinitionFilesTests.InitDefinitions()
         Validater.InitAddress_Abbr(False)
         myDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan"
         ' The same five empty slots as in ImportFileTests, each marked EmptyCanPaste.
         For intNo As Integer = 1 To 5
            Dim objAbbr As New Device.Address.CAbbr
            objAbbr.AbbrNo = intNo.ToString()
            objAbbr.EditFlag = CEnumDefine.EEditFlag.EmptyCanPaste
            myDevice.DeviceData.Address.AbbrCollection.Add(objAbbr)
         Next
         myAccess = New CFileAccess(New PluginGui.Main.FDeviceView(New CCtrPh10Plugin), _
                                    New PluginGui.CParameterInfo(New CDeviceManagementInfo, "Title", "", "", myDevice), DateTime.Now.ToString())
      End Sub

      Public Sub Dispose() Implements IDisposable.Dispose
         ' The test waits for slapd to exit after killing it, so that the process no longer holds
         ' its database when the folder is deleted.
         If mySlapd IsNot Nothing Then
            If Not mySlapd.HasExited Then mySlapd.Kill()
            mySlapd.WaitForExit()
            mySlapd.Dispose()
         End If
         Directory.Delete(myFolder, True)
      End Sub

      ''' <summary>Imports speed dials into the five empty slots, answering the server dialog as a user would.</summary>
      Private Function Import(ByVal strPassword As String) As String
         Using objAnswers As New DialogAnswers
            ' Fills the server dialog's fields once that dialog is on top, returning False while
            ' another form is on top; the OK queued next submits it.
            objAnswers.Act(Function(objForm As Form)
                              Dim objServer As LdapGui.FLdapServer = TryCast(objForm, LdapGui.FLdapServer)
                              If objServer Is Nothing Then Return False
                              objServer.Server = "127.0.0.1"
                              objServer.Port = myPort.ToString()
                              objServer.SearchBase = SUFFIX
                              objServer.BindUser = ROOT_DN
                              objServer.Password = strPassword
                              Return True
                           End Function)
            objAnswers.Button("OK")
            Return myAccess.LoadAbbrFromLDAP(5, 5, myDevice, 0)
         End Using
      End Function

      <Fact>
      Public Sub TheDirectorysEntriesFillTheEmptySlots()
         ' The directory's entries come in in the order Sales, Support and fill slots 0 and 1, and
         ' slot 2 stays empty.
         Assert.Equal("", Import("secret"))

         With myDevice.DeviceData.Address
            Assert.Equal("Sales", .AbbrCollection(0).Name)
            Assert.Equal("sales@example.com", .AbbrCollection(0).SendConfiguration.AddressInfo.EmailMode.ToInfo)
            Assert.Equal("Support", .AbbrCollection(1).Name)
            Assert.Equal("support@example.com", .AbbrCollection(1).SendConfiguration.AddressInfo.EmailMode.ToInfo)
            Assert.Equal(CEnumDefine.EEditFlag.Add, .AbbrCollection(1).EditFlag)
            Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, .AbbrCollection(2).EditFlag)
         End With
      End Sub

      <Fact>
      Public Sub AWrongPasswordIsRefusedAndAddsNothing()
         ' Binding with the wrong password fails, the import reports Message_FailedDataLoad, and
         ' every slot stays empty and unnamed.
         Assert.Equal("Message_FailedDataLoad", Import("wrong"))

         For Each objAbbr As Device.Address.CAbbr In myDevice.DeviceData.Address.AbbrCollection
            Assert.Equal(CEnumDefine.EEditFlag.EmptyCanPaste, objAbbr.EditFlag)
            Assert.Equal("", objAbbr.Name)
         Next
      End Sub

   End Class
End Namespace
