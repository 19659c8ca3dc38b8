' Stand-in for the printer that the host library DRADEVIO.bt.psa.v4.SdkLibV511s talks to: ComSequence.CStandInPrinter.
'
' The printer stand-in (a plain device, no network). Each printer is one file,
' "<host address>.printer", in the folder that the environment variable PRINTER_STANDIN_FOLDER
' names (when it is unset: "PrinterStandIn" under the user's local application data). The file
' is this object serialised with BinaryFormatter: the printer's settings (a DataObjectV511s.CDevice
' whose DeviceData holds them) and its administrator password.
' A printer met for the first time comes with its factory settings: the device settings of the
' local-management file "factory.bin" in that folder when there is one (a file such as the
' plug-in's SaveLocalFile makes for a new device, read with the access's crypto key), else the
' data model's defaults (New CDevice), and with what the printer itself holds: its calendar, the
' current month's days (WorkingDaySetting: year, month and one day each, all operating days), and
' its FAX_SENDER_SLOTS fax sender ID-name slots, numbered from 1, empty, no default ("0"). It
' takes its identity from the caller's CDeviceManagementInfo (host, MAC, names, firmware) and, as
' its administrator password, the AdminInfo.Password of that first access: whoever reaches a new
' printer first sets it up. From then on its file decides. A test seeds a printer by opening it
' with the management info it will use (CStandInPrinter.Open), editing Device.DeviceData (or
' AdminPassword), and calling Save; or just by a first access with the password it wants.
' PRINTER_STANDIN_STEP_MS (default 200) is the time the printer takes for each tenth of an access.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

Namespace DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

   ''' <summary>
   ''' One stand-in printer: its settings and administrator password, kept in its file.
   ''' </summary>
   <Serializable()> _
   Public Class CStandInPrinter

      Public Const FOLDER_VARIABLE As String = "PRINTER_STANDIN_FOLDER"
      Public Const STEP_VARIABLE As String = "PRINTER_STANDIN_STEP_MS"
      Public Const FACTORY_FILE As String = "factory.bin"
      ''' <summary>The printer's fax sender ID-name slots.</summary>
      Public Const FAX_SENDER_SLOTS As Integer = 8

      Private m_Device As CDevice
      Private m_AdminPassword As String
      <NonSerialized()> Private m_FileName As String

      ''' <summary>The folder of the printers' files.</summary>
      Public Shared ReadOnly Property Folder() As String
         Get
            Dim value As String = Environment.GetEnvironmentVariable(FOLDER_VARIABLE)
            If String.IsNullOrEmpty(value) Then
               value = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "PrinterStandIn")
            End If
            Return value
         End Get
      End Property

      ''' <summary>Milliseconds the printer takes for each tenth of an access.</summary>
      Public Shared ReadOnly Property StepTime() As Integer
         Get
            Dim value As Integer
            If Integer.TryParse(Environment.GetEnvironmentVariable(STEP_VARIABLE), value) AndAlso value >= 0 Then
               Return value
            End If
            Return 200
         End Get
      End Property

      ''' <summary>The file of the printer at hostAddress.</summary>
      Public Shared Function FileNameOf(ByVal hostAddress As String) As String
         Dim name As String = hostAddress
         For Each c As Char In Path.GetInvalidFileNameChars()
            name = name.Replace(c, "_"c)
         Next
         Return Path.Combine(Folder, name & ".printer")
      End Function

      ''' <summary>
      ''' The printer that info names by its host address, read from its file; a printer met for
      ''' the first time is made and saved (see the top of this file).
      ''' </summary>
      Public Shared Function Open(ByVal info As CDeviceManagementInfo, Optional ByVal cryptoKey As String = "") As CStandInPrinter
         Dim printer As CStandInPrinter
         Dim fileName As String = FileNameOf(info.HostAddress)
         If File.Exists(fileName) Then
            Using stream As FileStream = File.OpenRead(fileName)
               printer = DirectCast(New BinaryFormatter().Deserialize(stream), CStandInPrinter)
            End Using
            printer.m_FileName = fileName
         Else
            printer = New CStandInPrinter()
            printer.m_FileName = fileName
            printer.m_AdminPassword = info.AdminInfo.Password
            printer.m_Device = New CDevice()
            If File.Exists(Path.Combine(Folder, FACTORY_FILE)) Then
               printer.m_Device = BackupV511s.CBackupDataFactory.LoadFromFileWithCrypto(Path.Combine(Folder, FACTORY_FILE), cryptoKey).MfpDataList(0).IntegratedMfpData.Device
               printer.m_Device.DeviceData = Settled(printer.m_Device.DeviceDataB02)
            End If
            With printer.m_Device
               .HostAddress = info.HostAddress
               .MacAddress = info.MacAddress
               .SysName = info.SysName
               .SysObjectId = info.SysObjectId
               .ModelName = info.ModelName
               .FWVersion = info.FWVersion
            End With
            Dim today As Date = Date.Today
            With printer.m_Device.DeviceData.DeviceAdminSetting.PermanentSetting
               .WorkingDaySetting = New AdminSetting.Permanent.CWorkingDaySetting With {.Year = CStr(today.Year), .Month = CStr(today.Month)}
               For day As Integer = 1 To Date.DaysInMonth(today.Year, today.Month)
                  .WorkingDaySetting.WorkingDaySettingList.Add(New AdminSetting.Permanent.Parameter.CWorkingDay With {.Day = CStr(day), .IsEnable = True})
               Next
               .Fax.FaxSender = New AdminSetting.Permanent.Parameter.CFaxSender With {.DefaultVal = "0"}
               For index As Integer = 1 To FAX_SENDER_SLOTS
                  .Fax.FaxSender.FaxSenderInfoList.Add(New AdminSetting.Permanent.Parameter.CFaxSenderInfo With {.Index = CStr(index)})
               Next
            End With
            printer.Save()
         End If
         Return printer
      End Function

      ''' <summary>Stores the printer in its file.</summary>
      Public Sub Save()
         Directory.CreateDirectory(Path.GetDirectoryName(m_FileName))
         Using stream As FileStream = File.Create(m_FileName)
            Dim formatter As New BinaryFormatter()
            formatter.Serialize(stream, Me)
         End Using
      End Sub

      ''' <summary>The printer's settings: DeviceData holds them.</summary>
      Public ReadOnly Property Device() As CDevice
         Get
            Return m_Device
         End Get
      End Property

      Public Property AdminPassword() As String
         Get
            Return m_AdminPassword
         End Get
         Set(ByVal value As String)
            m_AdminPassword = value
         End Set
      End Property

      ''' <summary>
      ''' What a read of the printer gives: a copy of it whose DeviceData, DeviceDataB01 and
      ''' DeviceDataB02 are each a copy of its settings, where a registered group reads as Normal
      ''' and a registered page name as NOCHG (the flags of a group and a page name read from the device).
      ''' </summary>
      Public Function Read() As CDevice
         Dim result As CDevice = m_Device.Copy()
         For Each objGroup As Address.CGroupAbbr In result.DeviceData.Address.GroupAbbrCollection
            If objGroup.IsEntry Then objGroup.EditFlag = CEnumDefine.EEditFlag.Normal
         Next
         For Each objPage As Address.Parameter.CProgramPageName In result.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList
            If objPage.IsEntry Then objPage.EditFlag = CEnumDefine.EEditFlag.NOCHG
         Next
         result.DeviceDataB01 = result.DeviceData.Copy()
         result.DeviceDataB02 = result.DeviceData.Copy()
         Return result
      End Function

      ''' <summary>
      ''' Takes what a write sends and saves it: the settings become a copy of sent as the printer
      ''' reads back (see Settled).
      ''' </summary>
      Public Sub Store(ByVal sent As CDeviceData)
         m_Device.DeviceData = Settled(sent)
         Save()
      End Sub

      ''' <summary>
      ''' A copy of sent as a printer keeps it: an entry flagged for deletion, or sent as changed
      ''' (Modify) with nothing left in it (IsEntry False, as clearing the address book sends it),
      ''' becomes an empty slot that keeps only its number (AbbrNo, KeyNo, Index and the like) and
      ''' the flag AddDelete, or leaves its list when it has no number; every other edit flag goes
      ''' back to None. The requests sent are carried out and not kept (see carryOut).
      ''' </summary>
      Public Shared Function Settled(ByVal sent As CDeviceData) As CDeviceData
         Dim settings As CDeviceData = sent.Copy()
         settle(settings, New ObjectIDGenerator())
         carryOut(settings.Authentication)
         carryOut(settings.DeviceAdminSetting.NetworkSetting.Snmp.UserList)
         Return settings
      End Function

      ''' <summary>
      ''' Carries out the requests a write sends and keeps none of them: each user and department
      ''' asked to clear its counters (ExecuteCounterClear) has them all at 0, and the marks of a
      ''' changed default server (DefaultServerModifyFlag) and function limit (ModifyFlag) and of a
      ''' changed authentication setting (its EditFlag, Empty as the settings panel marks it) go.
      ''' </summary>
      Private Shared Sub carryOut(ByVal auth As CAuthentication)
         For Each user As CUserInfo In auth.UserCollection
            If user.IsExecuteCounterClear Then
               With user.AuthCounter
                  clearCounters(.TotalCounter, .CopyCounterList, .PrintCounterList, .ScanFaxCounterList, .TotalCounterList, .TotalSizeCounterList)
               End With
               user.IsExecuteCounterClear = False
            End If
         Next
         For Each track As CTrackInfo In auth.TrackCollection
            If track.IsExecuteCounterClear Then
               With track.TrackCounter
                  clearCounters(.TotalCounter, .CopyCounterList, .PrintCounterList, .ScanFaxCounterList, .TotalCounterList, .TotalSizeCounterList)
               End With
               track.IsExecuteCounterClear = False
            End If
         Next
         With auth.AuthSetting.AuthMode.ServerSetting
            .DefaultServerModifyFlag = False
            .FunctionLimit.ModifyFlag = False
         End With
         auth.AuthSetting.EditFlag = CEnumDefine.EEditFlag.None
      End Sub

      ''' <summary>
      ''' Carries out the SNMP users' request to set their passwords and keeps none of it: each user
      ''' keeps its AuthPassword and PrivacyPassword, and its flags that ask to set them
      ''' (IsEnableAuthPassword, IsEnablePrivacyPassword) go off and its current and re-typed
      ''' passwords go empty.
      ''' </summary>
      Private Shared Sub carryOut(ByVal users As AdminSetting.Network.CUserList)
         For Each user As AdminSetting.Network.Parameter.CSnmpUser In users
            user.IsEnableAuthPassword = False
            user.IsEnablePrivacyPassword = False
            user.CurrentAuthPassword = ""
            user.AuthPasswordRe = ""
            user.CurrentPrivacyPassword = ""
            user.PrivacyPasswordRe = ""
         Next
      End Sub

      Private Shared Sub clearCounters(ByRef total As String, ByVal ParamArray lists As IEnumerable())
         total = "0"
         For Each list As IEnumerable In lists
            For Each counter As CTypeCounter In list
               counter.Count = "0"
            Next
         Next
      End Sub

      Private Shared Sub settle(ByVal item As Object, ByVal seen As ObjectIDGenerator)
         Dim firstTime As Boolean
         If item Is Nothing Then
            Return
         End If
         seen.GetId(item, firstTime)
         If Not firstTime Then
            Return
         End If
         Dim list As IList = TryCast(item, IList)
         If list IsNot Nothing Then
            For i As Integer = list.Count - 1 To 0 Step -1
               Dim flag As PropertyInfo = If(list(i) Is Nothing, Nothing, list(i).GetType().GetProperty("EditFlag"))
               If flag IsNot Nothing AndAlso flag.PropertyType Is GetType(CEnumDefine.EEditFlag) AndAlso _
                  (CEnumDefine.IsDeleteFlag(CType(flag.GetValue(list(i), Nothing), CEnumDefine.EEditFlag)) OrElse cleared(list(i), flag)) Then
                  Dim slot As Object = Activator.CreateInstance(list(i).GetType())
                  Dim numbered As Boolean = False
                  For Each p As PropertyInfo In slot.GetType().GetProperties()
                     If p.PropertyType Is GetType(String) AndAlso p.CanWrite AndAlso (p.Name.EndsWith("No") OrElse p.Name = "Index") Then
                        p.SetValue(slot, p.GetValue(list(i), Nothing), Nothing)
                        numbered = True
                     End If
                  Next
                  If numbered Then
                     flag.SetValue(slot, CEnumDefine.EEditFlag.AddDelete, Nothing)
                     list(i) = slot
                  Else
                     list.RemoveAt(i)
                  End If
               Else
                  settle(list(i), seen)
               End If
            Next
         End If
         For Each p As PropertyInfo In item.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
            If p.GetIndexParameters().Length = 0 AndAlso p.CanRead Then
               If p.PropertyType Is GetType(CEnumDefine.EEditFlag) Then
                  If p.CanWrite AndAlso Not CEnumDefine.IsUnchangedFlag(CType(p.GetValue(item, Nothing), CEnumDefine.EEditFlag)) Then
                     p.SetValue(item, CEnumDefine.EEditFlag.None, Nothing)
                  End If
               ElseIf Not p.PropertyType.IsValueType AndAlso p.PropertyType IsNot GetType(String) Then
                  settle(p.GetValue(item, Nothing), seen)
               End If
            End If
         Next
      End Sub

      ''' <summary>True for an entry sent as changed that holds no entry any more.</summary>
      Private Shared Function cleared(ByVal item As Object, ByVal flag As PropertyInfo) As Boolean
         Dim entry As PropertyInfo = item.GetType().GetProperty("IsEntry")
         Return CType(flag.GetValue(item, Nothing), CEnumDefine.EEditFlag) = CEnumDefine.EEditFlag.Modify AndAlso _
            entry IsNot Nothing AndAlso entry.PropertyType Is GetType(Boolean) AndAlso Not CBool(entry.GetValue(item, Nothing))
      End Function

   End Class

End Namespace
