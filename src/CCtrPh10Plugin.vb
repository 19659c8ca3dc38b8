' Implements the device plugin for one device family on top of AbstractDevicePlugin: it opens the
' device-info form, reports which device keys and functions it supports, saves and converts local
' device files, and stamps access dates. Supported device keys come from an XML file under the
' application's startup folder, with two built-in keys used when that file cannot be read. Stored
' device files are read in the v5.1s data format and converted down into each older data format
' the host accepts. The field m_TargetDeviceManagementInfo is shared state: the form load and a
' successful admin confirmation replace it, and saving and admin confirmation read it.
Imports DRADEVIO.bt.psa.v2.DataObject
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity

Imports System.IO

Imports DRADEVIO.bt.psa.v2.Plugin
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Library
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Address
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine
Public Class CCtrPh10Plugin

   Inherits InterfaceDefine.AbstractDevicePlugin

   Protected Overrides Function GetDeviceInfoFormImpl() As Form
      'リソース初期化
      CResource.CreateLogFile("")

      'ロード用クラス生成
      Dim ctrlLoadMfp As New CtrPh10Plugin.MainControl.CMfpLoadControl( _
          m_TargetDeviceManagementInfo _
          , DataFolderPath _
          , LogFolderPath _
          , HelpFolderPath _
          , Me _
          , Nothing _
          , False)
      ' FirstLoadDeviceSetting returns the form to show, or Nothing when loading did not produce
      ' one; Nothing is passed straight back to the caller.
      Dim frmReslt As Form = ctrlLoadMfp.FirstLoadDeviceSetting()
      If Not frmReslt Is Nothing Then
         ' The form must be an FDeviceView, or the cast throws; its management info replaces the
         ' plugin's own before Validater.Init below reads market area, local-file flag and host
         ' address from it.
         Me.m_TargetDeviceManagementInfo = CType(frmReslt, CtrPh10Plugin.GUI.Main.FDeviceView).TargetDeviceManagementInfo
         With m_TargetDeviceManagementInfo
            Validater.Init(Me.DataFolderPath, .MarketArea, .IsLocalFileManagement, .HostAddress)
         End With
      End If
      Return frmReslt
   End Function

   Protected Overrides Function GetTargetKeyCollectionImpl() As InterfaceDefine.CDeviceKeyCollection
      Return GetTargetDeviceCollection()
   End Function

   Public Overrides Function SaveLocalFile(ByVal loadFilename As String, ByVal loadCryptoKey As String, ByVal saveFileName As String, ByVal saveCryptoKey As String) As Boolean
      ' Saving is delegated entirely to CLocalFileConctol, which receives the current management
      ' info and help folder along with both file names and crypto keys.
      Dim hr As Boolean = MainControl.CLocalFileConctol.SaveLocalFile(loadFilename, loadCryptoKey, saveFileName, saveCryptoKey, Me.m_TargetDeviceManagementInfo, Me.HelpFolderPath)
      Return hr
   End Function

   Public Overrides Function SetMarketAreaDataSource(_targetCombobox As System.Windows.Forms.ComboBox) As System.Collections.ArrayList
      Dim retList As New ArrayList

      ' Each item pairs a fixed value member with a localized display text from CResource; the
      ' combo box is filled through DataSource, and the function itself returns Nothing.
      retList.Add(New CComboBoxListItem("Japan", CResource.GetResource("MarketArea.Japan")))
      retList.Add(New CComboBoxListItem("NorthAmerica", CResource.GetResource("MarketArea.NorthAmerica")))
      retList.Add(New CComboBoxListItem("Europe", CResource.GetResource("MarketArea.Europe")))
      _targetCombobox.DataSource = retList
      _targetCombobox.ValueMember = "ValueMember"
      _targetCombobox.DisplayMember = "DisplayMember"
      Return Nothing
   End Function

   Public Overrides Function ConfirmAdmin(ByVal password As String, ByVal parentForm As System.Windows.Forms.Form) As Boolean
      Dim ctrConfirmAdmin As New MainControl.CConfirmAdminControl(Me.m_TargetDeviceManagementInfo, Me.LogFolderPath, Me)
      ' On failure the stored management info is left as it was; only a successful check replaces
      ' it with a copy of the control's updated info.
      Dim ret As Boolean = ctrConfirmAdmin.Execute(password)
      If ret Then
         Me.m_TargetDeviceManagementInfo = ctrConfirmAdmin.DeviceManagementInfo.Copy()
      End If
      Return ret
   End Function

   ''' <summary>
   ''' A Function with no Return yields its default, so this reports False; the same holds for the
   ''' two date-time functions below.
   ''' </summary>
   Public Overrides Function ChangeAdminPassword(ByVal oldPassword As String, ByVal newPassword As String, ByVal parentForm As System.Windows.Forms.Form) As Boolean
      '何もしない
   End Function

   Public Overrides Function GetDeviceDateTime(ByVal password As String, ByVal parentForm As System.Windows.Forms.Form, ByRef outDateTime As System.DateTime, ByRef outTimeZone As String) As Boolean
      '何もしない
   End Function

   Public Overrides Function ChangeDeviceDateTime(ByVal password As String, ByVal parentForm As System.Windows.Forms.Form, ByVal _SetToLocalPc As Boolean, ByVal _DateTime As System.DateTime, ByVal _TimeZone As String) As Boolean
      '何もしない
   End Function

   Public Overrides Function ConvertToV2DataFormat(ByVal fileName As String, ByVal cryptoKey As String) As CDevice
      Dim dev As DataObjectV511s.CDevice = CLocalFileConctol.GetDeviceData(fileName, cryptoKey)
      Dim retDev As CDevice = V511stoV20.CConvertDevice.DeviceToV20(dev)
      ' The device object and its B02 data are converted by separate calls, and the converted B02
      ' data replaces whatever DeviceToV20 put there.
      retDev.DeviceDataB02 = V511stoV20.CConvertDevice.DataDataToV20(dev.DeviceDataB02)
      Return retDev
   End Function

   Public Overrides Function ConvertToAllDataFormat(ByVal fileName As String, ByVal cryptoKey As String) As IDevice()

      Dim dev As DataObjectV511s.CDevice
      Dim dev20 As CDevice
      Dim dev23 As DRADEVIO.bt.psa.v2.DataObjectV23.CDevice
      Dim dev30 As DRADEVIO.bt.psa.v3.DataObjectV30.CDevice
      Dim dev31 As DRADEVIO.bt.psa.v3.DataObjectV31.CDevice
      Dim dev32 As DRADEVIO.bt.psa.v3.DataObjectV32.CDevice
      Dim dev322 As DataObjectV322.CDevice
      Dim dev34 As DataObjectV34.CDevice
      Dim dev345 As DataObjectV345.CDevice
      Dim dev40 As DataObjectV40.CDevice
      Dim dev401 As DataObjectV401.CDevice
      Dim dev41 As DataObjectV41.CDevice

      '================v5.1 s 概要dev===================
      dev = CLocalFileConctol.GetDeviceData(fileName, cryptoKey)
      '================v4.1 概要dev===================
      dev41 = V511stoV41.CConvertDevice.DeviceToV41(dev)
      ' Every version below is built in the same two steps: convert the device object, then
      ' overwrite its DeviceDataB02 with a separately converted copy. Versions 4.1, 4.0.1, 3.4.5,
      ' 3.4 and 3.2.2 come directly from the v5.1s data.
      dev41.DeviceDataB02 = V511stoV41.CConvertDevice.DataDataToV41(dev.DeviceDataB02)
      '================v4.0.1 概要dev===================
      dev401 = V511stoV401.CConvertDevice.DeviceToV401(dev)
      dev401.DeviceDataB02 = V511stoV401.CConvertDevice.DataDataToV401(dev.DeviceDataB02)
      '================v3.4.5 概要dev===================
      dev345 = V511stoV345.CConvertDevice.DeviceToV345(dev)
      dev345.DeviceDataB02 = V511stoV345.CConvertDevice.DataDataToV345(dev.DeviceDataB02)
      '================v3.4 概要dev===================
      dev34 = V511stoV34.CConvertDevice.DeviceToV34(dev)
      dev34.DeviceDataB02 = V511stoV34.CConvertDevice.DataDataToV34(dev.DeviceDataB02)
      '================v3.2.2 概要dev===================
      dev322 = V511stoV322.CConvertDevice.DeviceToV322(dev)
      dev322.DeviceDataB02 = V511stoV322.CConvertDevice.DataDataToV322(dev.DeviceDataB02)
      '================v4.0 概要dev===================
      dev40 = V34toV40.CConvertDevice.DeviceToV40(dev34)
      dev40.DeviceDataB02 = V34toV40.CConvertDevice.DataDataToV40(dev34.DeviceDataB02)
      '----------------
      dev32 = V40toV32.CConvertDevice.DeviceToV32(dev40)
      ' dev32 feeds dev31 and is also placed in the result array.
      dev32.DeviceDataB02 = V40toV32.CConvertDevice.DataDataToV32(dev40.DeviceDataB02)
      dev31 = V32toV31.CConvertDevice.DeviceToV31(dev32)
      dev31.DeviceDataB02 = V32toV31.CConvertDevice.DataDataToV31(dev32.DeviceDataB02)
      '================v3.0 概要dev===================
      dev30 = V31toV30.CConvertDevice.DeviceToV30(dev31)
      dev30.DeviceDataB02 = V31toV30.CConvertDevice.DataDataToV30(dev31.DeviceDataB02)
      dev20 = V30toV20.CConvertDevice.DeviceToV20(dev30)
      dev20.DeviceDataB02 = V30toV20.CConvertDevice.DataDataToV20(dev30.DeviceDataB02)
      dev23 = V30toV23.CConvertDevice.DeviceToV23(dev30)
      dev23.DeviceDataB02 = V30toV23.CConvertDevice.DataDataToV23(dev30.DeviceDataB02)

      'v5.1 s
      Dim array(10) As IDevice

      ' An upper bound of 10 gives eleven slots, 0 to 10, all filled. Slot 7 receives dev32
      ' (v3.2), and slot 9 holds dev23 ahead of dev20 in slot 10.
      array(0) = dev
      'v4.1
      array(1) = dev41
      'v4.0.1
      array(2) = dev401
      'v3.4.5
      array(3) = dev345
      'v3.4
      array(4) = dev34
      'v3.2.2
      array(5) = dev322
      'v4
      array(6) = dev40
      'v3.2
      array(7) = dev32
      'v3
      array(8) = dev30
      'v2.0/2.3
      array(9) = dev23
      array(10) = dev20

      ' Slot 0 always holds the v5.1s source object; the intermediate v3.1 object is not placed in
      ' the array.
      Return array
   End Function

   ''' <summary>
   ''' 変更日の通知
   ''' </summary>
   ''' <param name="objDeviceManagementInfo">デバイス管理情報</param>
   ''' <remarks></remarks>
   Public Sub NotifyLastAccessDate(ByRef objDeviceManagementInfo As InterfaceDefine.DeviceManagement.CDeviceManagementInfo)
      ' The parameter is ByRef and its LoadConfigList entries are modified in place, so the caller
      ' sees the new dates even without a notification.
      Dim loadConfigAuth As InterfaceDefine.DeviceManagement.CLoadConfig
      Dim loadConfigAds As InterfaceDefine.DeviceManagement.CLoadConfig
      Dim loadConfigAdmin As InterfaceDefine.DeviceManagement.CLoadConfig
      Dim jobChange As Boolean = False

      '処理を行った時間を取得
      Dim runDate As DateTime = DateAndTime.Now

      'ローカルファイル管理でない場合
      If Not objDeviceManagementInfo.IsLocalFileManagement Then
         ' A single runDate is captured above, so every entry stamped in one call gets the same
         ' time. The Device entry is stamped only for devices managed over the network, never for
         ' local-file management.
         objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.Device).LastAccessDate = runDate
         jobChange = True
      End If

      '管理者連携の設定がONの場合
      loadConfigAdmin = objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.Admin)
      If loadConfigAdmin.DoLoad Then
         '管理者設定の連携オプションがデバイスからの場合
         If loadConfigAdmin.LoadOption = ELoadOption.LoadDevice OrElse objDeviceManagementInfo.IsLocalFileManagement Then
            objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.Admin).LastAccessDate = runDate
            jobChange = True
         End If
      End If

      '認証連携の設定がONの場合
      loadConfigAuth = objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.Auth)
      ' Auth and Address stamps also set jobChange, so a change to them alone is notified.
      If loadConfigAuth.DoLoad Then
         If loadConfigAuth.LoadOption = ELoadOption.LoadDevice OrElse objDeviceManagementInfo.IsLocalFileManagement Then
            objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.Auth).LastAccessDate = runDate
            jobChange = True
         End If
      End If

      '宛先連携の設定がONの場合
      loadConfigAds = objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.Address)
      If loadConfigAds.DoLoad Then
         '宛先連携の連携オプションがデバイスからの場合
         If loadConfigAds.LoadOption = ELoadOption.LoadDevice OrElse objDeviceManagementInfo.IsLocalFileManagement Then
            objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.Address).LastAccessDate = runDate
            jobChange = True
         End If
      End If

      If jobChange Then
         ' The notification receives a copy of the updated info, and it is sent only when at least
         ' one entry was stamped.
         NotifyChangeDeviceManagement(objDeviceManagementInfo.Copy)
      End If
   End Sub

   Public Overrides Function GetConfirmAdminWithoutGuiTask() As IExecutableTask
      ' Nothing means this plugin offers no task for this step; the same applies to the two
      ' bulk-copy functions further down.
      Return Nothing
   End Function

   Public Overrides Function GetBulkCopySourceDeviceLoadTask(ByVal LogFileName As String) As IExecutableTask
      Dim task As SdkLibV511s.ExecutableTask.CBulkCopySourceDeviceLoadTask = _
          New SdkLibV511s.ExecutableTask.CBulkCopySourceDeviceLoadTask(Me.LogFolderPath, LogFileName, Me.DataFolderPath, Me.CryptoKey)
      ' The task is handed its own Copy() of the management info, taken when the task is created.
      task.DeviceManagementInfo = TargetDeviceManagementInfo.Copy()
      Return task
   End Function

   Public Overrides Function GetBulkCopyDestinationConfirm(ByVal LogFileName As String) As IExecutableTask
      Return Nothing
   End Function

   Public Overrides Function GetBulkCopyWriteTask(ByVal _device As CDevice, ByVal LogFileName As String) As IExecutableTask
      Return Nothing
   End Function

   Public Function GetTargetDeviceCollection() As CDeviceKeyCollection
      Dim ts As New CDeviceKeyCollection
      ' The file is looked up at StartupPath\plugins\PSDA\runtime\plugins\CtrPh10Plugin.xml; the
      ' collection created above is replaced by whatever ReadPluginXml returns.
      Dim plugInDir As String = System.IO.Path.Combine(Application.StartupPath, "plugins\PSDA\runtime\plugins")
      Dim filename As String = plugInDir + "\CtrPh10Plugin.xml"
      ts = ReadPluginXml(filename)
      ' ReadPluginXml returns Nothing on any read or parse failure, including a missing file; two
      ' built-in keys, both with firmware version 4.0, are then used instead.
      If ts Is Nothing Then
         ts = New CDeviceKeyCollection
         Dim tdevice As CDeviceKey
         'デフォルトでコア700
         tdevice = New CDeviceKey("1.3.6.1.4.1.18334.1.1.1.2.1.58.2.1", "4.0", "DRADEVIO bizhub C35")
         ts.Add(tdevice.Copy)
         tdevice = New CDeviceKey("1.3.6.1.4.1.18334.1.2.1.2.1.58.1.1", "4.0", "Color MF30-1")
         ts.Add(tdevice.Copy)
      End If
      Return ts
   End Function

   Public Overrides Function CanOperateFunction(ByVal _func As EFunction, ByVal sysOid As String) As Boolean
      ' The answer depends only on the function; sysOid is not consulted. Auth, Box, OCRDictionary
      ' and any value not listed return False, everything listed otherwise returns True.
      Select Case _func
         Case EFunction.Address
            Return True
         Case EFunction.Auth
            Return False
         Case EFunction.Admin
            Return True
         Case EFunction.Device
            Return True
         Case EFunction.All
            Return True
         Case EFunction.ManagementFile
            Return True
         Case EFunction.SecurityDetail
            Return True
         Case EFunction.ImageOption
            Return True
         Case EFunction.Box
            Return False
         Case EFunction.OCRDictionary
            Return False

         ' 認証割り当て設定
         Case EFunction.UserAuthorization
            Return True

         ' ユーザー認証設定の追加
         Case EFunction.UserAuthenticate
            Return True

         '認証拒否設定の追加
         Case EFunction.AccessRestriction
            Return True

         '履歴連携                               追加
         Case EFunction.HistoryJob
            Return True

         Case Else
            Return False
      End Select
   End Function

   ''' <summary>
   ''' デバイス名に基づいて機能の取得動作可否を返します。
   ''' </summary>
   ''' <param name="_func">取得する機能</param>
   ''' <param name="sysOid">デバイスのシステムオブジェクトID</param>
   ''' <returns>指定された機能が取得可能な場合はTrue</returns>
   ''' <remarks></remarks>
   Public Overrides Function CanOperateFunctionEx(ByVal _func As EFunction, ByVal sysOid As String) As Boolean
      ' The extended check reports every function as unavailable, whatever the function or device.
      Return False
   End Function

   Private Shared Function ReadPluginXml(ByVal _FileName As String) As CDeviceKeyCollection
      Dim xdoc As New Xml.XmlDocument
      Dim nodeCount As Integer
      Dim strFirmwareVersion As String
      Dim strDeviceDisplayName As String
      Dim strSysObjectId As String
      Dim topNode As System.Xml.XmlNode
      Dim selNode As System.Xml.XmlNode
      Dim TpNode As System.Xml.XmlAttribute
      Dim collection As CDeviceKeyCollection = New CDeviceKeyCollection
      Dim tdevice As CDeviceKey

      strSysObjectId = ""
      strFirmwareVersion = ""
      strDeviceDisplayName = ""
      nodeCount = 0
      Try
         ' With no resolver, Load does not fetch external resources such as DTDs or external
         ' entities referenced by the file.
         xdoc.XmlResolver = Nothing
         xdoc.Load(_FileName)
         topNode = xdoc.DocumentElement()
         For Each selNode In topNode.ChildNodes
            ' Only SysObjectId elements inside a SysObjectIds child of the root element are read;
            ' other elements are skipped.
            If selNode.Name = "SysObjectIds" Then
               For Each childNode As Xml.XmlNode In selNode.ChildNodes
                  If childNode.Name = "SysObjectId" Then
                     For Each TpNode In childNode.Attributes
                        If TpNode.Name.Equals("Id") Then
                           strSysObjectId = TpNode.InnerText
                        End If
                     Next
                     ' The "//" path searches the whole document, so the nth SysObjectId is paired
                     ' with the nth FirmwareVersion and nth DeviceDisplayName in document order.
                     ' Example: for the third entry nodeCount is 2 and Item(2) is used; if fewer
                     ' such elements exist, Item returns Nothing, InnerText throws, and the whole
                     ' read fails.
                     strFirmwareVersion = childNode.SelectNodes("//FirmwareVersion").Item(nodeCount).InnerText
                     strDeviceDisplayName = childNode.SelectNodes("//DeviceDisplayName").Item(nodeCount).InnerText
                     tdevice = New CDeviceKey(strSysObjectId, strFirmwareVersion, strDeviceDisplayName)
                     collection.Add(tdevice.Copy)
                     nodeCount = nodeCount + 1
                  End If
               Next
            End If
         Next
      Catch ex As Exception
         ' Any exception discards entries already read and returns Nothing rather than a partial
         ' list, which triggers the default keys in GetTargetDeviceCollection.
         collection.Clear()
         collection = Nothing
      End Try
      Return collection

   End Function

End Class
