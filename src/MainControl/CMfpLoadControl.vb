' Builds the device settings window and loads a device's settings, either over the network or from
' a locally managed file. The constructor only stores paths, the device management info, the
' plugin and the reload flag. LoadDeviceSetting calls executeLoad, which picks the network or
' local path and fills m_Device, m_LoadResult and the error fields. It then normalizes the loaded
' data and hands it to the parent view. FirstLoadDeviceSetting may first run a device restore and
' then builds a titled FDeviceView from the current management info.
Imports DRADEVIO.bt.psa.v4.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.SdkSequence
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.PublicInterface
Imports DRADEVIO.bt.psa.v2.Plugin
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.SuperRestore
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace MainControl
  Partial Public Class CMfpLoadControl
    '---------------------------------------------------------------------
    'メンバー変数定義エリア
    '---------------------------------------------------------------------
    Private m_CtrPh10Plugin As CCtrPh10Plugin      'プラグインメインクラス
    Private m_DeviceManagementInfo As CDeviceManagementInfo 'デバイス位置情報管理クラス
    Private m_Device As CDevice                     'デバイスデータ制御クラス
    Private m_DataFolderPath As String
    Private m_LogFolderPath As String
    Private m_HelpFolderPath As String
    ''' <summary>
    ''' Set by the load routines and read back by executeLoad as its return value.
    ''' </summary>
    Private m_LoadResult As Boolean                 'ロード処理結果
    Private m_LastSdkError As Integer               'SDKの内部エラーコード
    Private m_LastError As CSdkSequence.ESDKLIBERROR 'ロード処理時に発生したエラー番号

    ''' <summary>
    ''' When True, no error boxes are shown, and the loading-start and observe flags passed to the
    ''' loaders are switched off.
    ''' </summary>
    Private m_Reload As Boolean
    Private m_Parent As FDeviceView

    ''' <summary>
    ''' Never assigned here, so LogFile yields an empty string unless it is set elsewhere in the
    ''' class.
    ''' </summary>
    Private m_LogFile As String

#Region "イベントプロパティ"
    ''' <summary>
    ''' Observeイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <remarks></remarks>
    Public Event OnNextLocal(ByVal sender As Double)


#End Region

    '---------------------------------------------------------------------
    '概要：コンストラクタ
    '   m_DeviceManagementInfo,m_SysOIDCollection,m_KeyOperatorCodeCollectionが
    '   設定されている事前条件で動作するコントロールクラス
    '内容：SDKによる読込処理を実行する
    '事前条件：SysOID＆キーオペレータコードが存在の確認とパスワード変更チェックを
    '       行っていることが前提
    '---------------------------------------------------------------------
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DataFolderPath As String, ByVal _LogFolderPath As String, ByVal _HelpFolderPath As String, _
           ByVal _CtrPh10Plugin As CCtrPh10Plugin, ByVal _Parent As Form, Optional _Reload As Boolean = False)

      m_DataFolderPath = _DataFolderPath
      m_LogFolderPath = _LogFolderPath
      m_HelpFolderPath = _HelpFolderPath
      'デバイス位置情報管理クラスを本体側からコピー
      m_DeviceManagementInfo = _DeviceManagementInfo
      'プラグインメインクラスの設定
      m_CtrPh10Plugin = _CtrPh10Plugin
      m_Reload = _Reload
      ' DirectCast throws InvalidCastException unless _Parent is an FDeviceView; LoadDeviceSetting
      ' later writes the loaded device to this view.
      m_Parent = DirectCast(_Parent, FDeviceView)
    End Sub

    '---------------------------------------------------------------------
    '概要；初回情報取得を行うフォームのロード・表示
    '内容：初回情報取得を行うフォームロード・表示処理を行う
    ' ：管理項目のロードから開始する事前条件として、状態が全て最新の状態の 
    'メソッドが発行されるまで処理は行わない
    '   SysOIDコレクションから当フラグを取得後、trueであれば
    '   呼び出し元のdoLoadフラグのチェックとdo_Load項目がtrueの場合のみ、
    '   管理項目が有効な項目とし更新項目を作成する
    '---------------------------------------------------------------------

    Public Function FirstLoadDeviceSetting() As Form
      Dim FirstControl As FDeviceView
      Dim strMessage As String
      Dim superRestoreControl As CSuperRestoreControl
      Dim AuthConfig As InterfaceDefine.DeviceManagement.CLoadConfig
      ' The restore branch runs only when an AuthSetting entry exists in the load list, is marked
      ' DoLoad, and restore is enabled.
      AuthConfig = m_DeviceManagementInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.AuthSetting)
      If Not AuthConfig Is Nothing AndAlso AuthConfig.DoLoad Then
        If m_DeviceManagementInfo.SuperRestoreInfo.Enable Then
          'デバイス切り替え時に「DeviceからのLOAD」を選択した場合
          superRestoreControl = New CSuperRestoreControl(m_DeviceManagementInfo,
                                                         m_CtrPh10Plugin.LogFolderPath,
                                                         m_CtrPh10Plugin.DataFolderPath,
                                                         m_CtrPh10Plugin.HelpFolderPath)
          ' If Init fails, the restore is skipped by turning it off and clearing its file name,
          ' but the restore control's management info is still adopted below.
          If superRestoreControl.Init(m_CtrPh10Plugin.DataFolderPath, m_CtrPh10Plugin.CryptoKey) Then
            If Not superRestoreControl.Execute() Then
              Return Nothing
            End If
            ' Restore still being enabled after Execute returns True is treated as not finished,
            ' so no form is built.
            If superRestoreControl.DeviceManagementInfo.SuperRestoreInfo.Enable Then
              Return Nothing
            End If
          Else
            m_DeviceManagementInfo.SuperRestoreInfo.Enable = False
            m_DeviceManagementInfo.SuperRestoreInfo.FileName = ""
          End If
          m_DeviceManagementInfo = superRestoreControl.DeviceManagementInfo
        End If
      End If

      ' TargetDevice receives whatever m_Device holds now; only the load routines set it.
      FirstControl = New FDeviceView(m_CtrPh10Plugin)

      FirstControl.LogFolderPath = m_LogFolderPath
      'データ制御クラスを待避
      FirstControl.TargetDevice = m_Device
      'デバイス管理クラスを待避
      FirstControl.TargetDeviceManagementInfo = m_DeviceManagementInfo

      '7475対応
      strMessage = ""

      ' The title joins, in list order, one resource label for each Address, Admin or Auth entry
      ' marked DoLoad, separated by "/". The device's group, register name and host are appended.
      ' For example, Address and Auth loaded with group G, name R and host H gives
      ' "AddrLabel/AuthLabel - G:R:H". If none is loaded, the title is just " - G:R:H".
      Dim loadConfig As InterfaceDefine.DeviceManagement.CLoadConfig
      With m_DeviceManagementInfo
        For index As Integer = 0 To .LoadConfigList.Count - 1
          loadConfig = .LoadConfigList.Item(index)
          '7475対応
          Select Case loadConfig.FunctionKind
            Case CEnumDefine.EFunction.AddressSetting
              'アドレス情報
              If loadConfig.DoLoad Then
                ' The separator is added only once the message already holds a label, so there is
                ' no leading "/".
                If strMessage <> "" Then
                  strMessage += "/"
                End If
                strMessage += CResource.GetResource("Message_LastAccess_AddressSetting", "", "")
              End If
            Case CEnumDefine.EFunction.AdminSetting
              '管理者情報
              If loadConfig.DoLoad Then
                If strMessage <> "" Then
                  strMessage += "/"
                End If
                strMessage += CResource.GetResource("Message_LastAccess_AdminSetting", "", "")
              End If
            Case CEnumDefine.EFunction.AuthSetting
              '認証情報
              If loadConfig.DoLoad Then
                If strMessage <> "" Then
                  strMessage += "/"
                End If
                strMessage += CResource.GetResource("Message_LastAccess_AuthSetting", "", "")
              End If
          End Select
        Next
        ' The device identity is appended after the loop in every case, even when no function
        ' label was added.
        strMessage += " - " & .GroupName & ":" & .RegisterName & ":" & .HostAddress
      End With

      '該当するフォームのTextプロパティに最終アクセス機能を反映
      FirstControl.Text = strMessage
      Return FirstControl
    End Function
    ''' <summary>
    ''' Reports the error kept by the last failed network load; a successful local load resets it to
    ''' 0.
    ''' </summary>
    Public ReadOnly Property LastError() As CSdkSequence.ESDKLIBERROR
      Get
        Return m_LastError
      End Get
    End Property

    '---------------------------------------------------------------------
    '概要：デバイス情報のロードを行う処理
    '内容：デバイスIPアドレスなどを基にデバイス情報をロードし、
    ' ：正常終了した場合はその値を取得する。
    '---------------------------------------------------------------------
    Public Function LoadDeviceSetting() As CDevice
      ' ネットワークロード処理を実行する
      If Not executeLoad() Then
        ' On failure m_Device is left as it was and the parent view is not updated; callers
        ' inspect LastError.
        Return Nothing
      End If
      With m_Device
        ' Each CCommon call works on a local copy of the B02 data, which is then assigned back.
        ' Defaults are applied first and validation runs on the defaulted result.
        Dim wkDeviveDataB02 As CDeviceData = .DeviceDataB02
        CCommon.SettingDefaultCollection(wkDeviveDataB02, m_Device)
        .DeviceDataB02 = wkDeviveDataB02

        wkDeviveDataB02 = .DeviceDataB02
        CCommon.AllValidator(wkDeviveDataB02, m_Device)
        .DeviceDataB02 = wkDeviveDataB02
      End With
      'ロードデータを現在の設定データとする
      m_Device.DeviceData = m_Device.DeviceDataB02.Copy()
      m_Device.DeviceDataB01 = m_Device.DeviceDataB02.Copy()


      ' デバイスデータを画面に通知する
      m_Parent.DeviceData = m_Device
      Return m_Device
    End Function


    '---------------------------------------------------------------------
    '概要：ロード処理の振り分け
    '内容：ローカルファイル管理ならファイルから、それ以外はmfpから読み込む
    '---------------------------------------------------------------------
    Private Function executeLoad() As Boolean
      ' Local file management always uses the V4 local loader.
      If m_DeviceManagementInfo.IsLocalFileManagement Then
        loadLocalMfpInfoV4()
      Else
        loadMfpInfo()
      End If
      ' Returns the flag the chosen loader left behind. After a thread abort in loadMfpInfo the
      ' flag is not reset and keeps its earlier value.
      Return m_LoadResult
    End Function

    '---------------------------------------------------------------------
    '概要：mfpからのロード処理
    '---------------------------------------------------------------------
    Private Sub loadMfpInfo()
      Dim loadControl As CLoadController
      Try
        ' Both flags are the inverse of m_Reload, so a first load enables them and a reload
        ' disables them.
        Dim isIgonoreStartLoading As Boolean = Not m_Reload
        Dim isShowObserveMessage As Boolean = Not m_Reload
        loadControl = New CLoadController(
                   m_LogFolderPath,
                   m_DataFolderPath,
                   m_CtrPh10Plugin.CryptoKey,
                   m_DeviceManagementInfo,
                   m_Parent,
                   isIgonoreStartLoading,
                   isShowObserveMessage,
                   m_Reload)
        ' The loader gets the plugin's target device key collection before Execute runs.
        loadControl.SysOID_Collection = m_CtrPh10Plugin.TargetDeviceKeyCollection

        loadControl.Execute()

        m_LoadResult = loadControl.LoadResult
        ' On success both the device and the loader's updated management info replace the cached
        ' ones, so later FirstLoadDeviceSetting calls see the loader's last-access state.
        If m_LoadResult = True Then
          'ロードが成功した場合キャッシュに情報を格納
          m_Device = loadControl.Device
          '最後にアクセスした項目などを設定
          m_DeviceManagementInfo = loadControl.DeviceManagementInfo

        Else
          m_LastSdkError = loadControl.LastSdkError
          m_LastError = loadControl.LastError

          ' On a reload no message is shown; the error codes are still stored for LastError.
          If m_Reload = False Then
            Select Case m_LastError
              ' Both cancel codes fall into an empty case, so a user cancel shows no dialog.
              Case CSdkSequence.ESDKLIBERROR.esdklibDeviceLoadCancel,                      'ユーザーキャンセル
                   CSdkSequence.ESDKLIBERROR.ESDKLIBERROR_USERCANCEL
              Case Else
                Dim msg As Library.CMessageBox = New Library.CMessageBox(m_CtrPh10Plugin.MessageBoxTitle)
                ' This one Open API error text gets its own message; any other failure shows the
                ' generic load error.
                If loadControl.LastOpenApiError = "GeneralOverInspectLogLimit" Then
                  msg.ShowErrorMsg("Message_OverInspectLogLimit", "")
                Else
                  msg.ShowErrorMsg("Message_LoadError", "")
                End If
            End Select
          End If

        End If

      Catch ex As System.Threading.ThreadAbortException
        ' A cancel aborts this thread; it shows no error box.

      Catch ex As Exception
        ' Any other exception counts as a failed load; m_LastError keeps its earlier value.
        m_LoadResult = False
        If m_Reload = False Then
          Dim msg As Library.CMessageBox = New Library.CMessageBox(m_CtrPh10Plugin.MessageBoxTitle)
          msg.ShowErrorMsg("Message_LoadError", "")
        End If

      Finally
        ' The loader reference is dropped and a full collection is forced whether the load
        ' succeeded, failed or was aborted.
        loadControl = Nothing
        GC.Collect()
      End Try

    End Sub

    '---------------------------------------------------------------------
    '概要：ローカルファイルからのロード処理
    '内容：
    '---------------------------------------------------------------------
    Private Sub loadLocalMfpInfo()
      ' Sets the result only on success; on failure m_LoadResult and m_LastError keep their
      ' earlier values.
      m_Device = CLocalFileConctol.LoadLocalFile(m_DataFolderPath, m_DeviceManagementInfo, m_CtrPh10Plugin.CryptoKey)
      If Not m_Device Is Nothing Then
        m_LoadResult = True
        m_LastError = 0
      End If
    End Sub

    Public ReadOnly Property LogFile() As String
      Get
        ' Returns an empty string instead of Nothing.
        If m_LogFile Is Nothing Then
          m_LogFile = ""
        End If
        Return m_LogFile
      End Get
    End Property

    '---------------------------------------------------------------------
    '概要：Vsion4ローカルファイルからのロード処理
    'Port.設定なのでこちらは変更しない
    'V5ではポートで検索しない
    '---------------------------------------------------------------------
    Private Sub loadLocalMfpInfoV4()
      ' Decimal-point conversion and the detail extraction run only when the file gave back a
      ' device.
      m_Device = CLocalFileConctol.LoadLocalFile(m_DataFolderPath, m_DeviceManagementInfo, m_CtrPh10Plugin.CryptoKey)
      If Not m_Device Is Nothing Then
        '一度取り込んだファイルは小数点をピリオドに変更
        '小数点をカンマの国で使用するためのファイル読込の際の対策
        ChgDecimalpoint(m_Device)

        '7276対応
        Try
          ' Errors in the extraction and WSDL cleanup are swallowed by the empty Catch, so they
          ' never change the load result set below.
          m_LastError = 0
          Dim loadControl As CDetailInfoLoadSequence
          loadControl = New CDetailInfoLoadSequence(
                     m_LogFolderPath,
                     m_DataFolderPath,
                      m_CtrPh10Plugin.CryptoKey,
                    Not m_Reload,
                    Not m_Reload,
                    m_Reload)
          loadControl.DeviceManagementInfo = m_DeviceManagementInfo
          loadControl.Parent = m_Parent

          loadControl.ExtractforLacal()
          '7539 ローカルからの読み込み時にはWSDLファイルをすべて削除する
          Dim strFileNames As String() = IO.Directory.GetFiles(m_DataFolderPath & "Define\CtrPh10Plugin\WSDL")
          For i As Integer = 0 To strFileNames.Length - 1
            ' The extension is compared upper-cased, so .wsdl and .WSDL both match. Names starting
            ' with Change, Create or Set are kept, a case-sensitive test. For example,
            ' GetUser.wsdl is deleted while SetUser.wsdl and notes.txt stay.
            If System.IO.Path.GetExtension(strFileNames(i)).ToUpper.Equals(".WSDL") _
               AndAlso Not (IO.Path.GetFileNameWithoutExtension(strFileNames(i)).StartsWith("Change") _
               OrElse IO.Path.GetFileNameWithoutExtension(strFileNames(i)).StartsWith("Create") _
               OrElse IO.Path.GetFileNameWithoutExtension(strFileNames(i)).StartsWith("Set")) Then
              System.IO.File.Delete(strFileNames(i))
            End If
          Next
        Catch ex As Exception

        End Try


      End If
      ' Success depends only on whether the file load returned a device.
      If Not m_Device Is Nothing Then
        m_LoadResult = True
        m_LastError = 0
      Else
        m_LoadResult = False
      End If
    End Sub

#Region "プロパティ"
    ''' <summary>
    ''' 加工されたデバイス管理情報クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property DeviceManagementInfo() As CDeviceManagementInfo
      Get
        Return m_DeviceManagementInfo
      End Get
    End Property
#End Region
#Region "小数点変換処理"
    ''' <summary>
    ''' Applies the same conversion to the current, B01 and B02 data. Each collection is read into a
    ''' local, converted, and assigned back. Always returns True.
    ''' </summary>
    Private Function ChgDecimalpoint(ByRef source As CDevice) As Boolean
      Dim ProgramKeyCollection As Device.Address.CProgramKeyCollection
      ProgramKeyCollection = source.DeviceData.Address.ProgramKeyCollection
      ChgDecimalpoint(ProgramKeyCollection)
      source.DeviceData.Address.ProgramKeyCollection = ProgramKeyCollection

      ProgramKeyCollection = source.DeviceDataB01.Address.ProgramKeyCollection
      ChgDecimalpoint(ProgramKeyCollection)
      source.DeviceDataB01.Address.ProgramKeyCollection = ProgramKeyCollection

      ProgramKeyCollection = source.DeviceDataB02.Address.ProgramKeyCollection
      ChgDecimalpoint(ProgramKeyCollection)
      source.DeviceDataB02.Address.ProgramKeyCollection = ProgramKeyCollection
      Return True
    End Function
    ''' <summary>
    ''' Converts every program key in turn; the per-key Boolean result is ignored.
    ''' </summary>
    Private Function ChgDecimalpoint(ByRef source As Device.Address.CProgramKeyCollection) As Boolean
      For i As Integer = 0 To source.Count - 1
        ChgDecimalpoint(source(i))
      Next
      Return True
    End Function
    ''' <summary>
    ''' Returns the converted text rather than changing the ByRef argument. Nothing or empty input
    ''' comes back unchanged.
    ''' </summary>
    Private Function ChgDecimalpoint(ByRef source As String) As String
      If String.IsNullOrEmpty(source) Then
        Return source
      End If

      Dim d As Double
      Dim ret As String = source

      Try
        ' A comma-decimal parse is tried first. For example, "12,5" becomes 12.5 and is written
        ' back as "12.5" when the current culture is en-US.
        d = Convert.ToDouble(ret, System.Globalization.CultureInfo.GetCultureInfo("fr-FR"))
        ret = Convert.ToString(d, System.Globalization.CultureInfo.CurrentCulture)
      Catch ex1 As Exception
        Try
          ' If the comma-decimal parse throws, a period-decimal parse is tried. If that also
          ' throws, the original text is returned unchanged.
          d = Convert.ToDouble(ret, System.Globalization.CultureInfo.GetCultureInfo("en-US"))
          ret = Convert.ToString(d, System.Globalization.CultureInfo.CurrentCulture)
        Catch ex2 As Exception
        End Try
      End Try

      Return ret
    End Function
    ''' <summary>
    ''' Rewrites each numeric text field of the scan and print settings in the current culture's
    ''' format.
    ''' </summary>
    Private Function ChgDecimalpoint(ByRef source As Device.Address.CProgramKey) As Boolean
      Try
        With source.ScanConfiguration
          With .OriginalSize
            With .Dimension
              .X = ChgDecimalpoint(.X)
              .Y = ChgDecimalpoint(.Y)
            End With
          End With
          With .OriginalErase
            .Center = ChgDecimalpoint(.Center)
            .Top = ChgDecimalpoint(.Top)
            .Bottom = ChgDecimalpoint(.Bottom)
            .Left = ChgDecimalpoint(.Left)
            .Right = ChgDecimalpoint(.Right)
          End With
          With .Bind
            .Value = ChgDecimalpoint(.Value)
          End With


        End With
        '7216対応
        With source.PrintConfiguration.TextPrintInfo
          With .DateStamp.PositionAdjust
            .Horizontal.Value = ChgDecimalpoint(.Horizontal.Value)
            .Vertical.Value = ChgDecimalpoint(.Vertical.Value)
          End With
          With .PageStamp.PositionAdjust
            .Horizontal.Value = ChgDecimalpoint(.Horizontal.Value)
            .Vertical.Value = ChgDecimalpoint(.Vertical.Value)
          End With
          With .Stamp.PositionAdjust
            .Horizontal.Value = ChgDecimalpoint(.Horizontal.Value)
            .Vertical.Value = ChgDecimalpoint(.Vertical.Value)
          End With
        End With
      Catch ex As Exception
        ' Any exception stops the conversion partway, so fields handled before the failure stay
        ' converted and the later ones do not.
        Return False
      End Try

      Return True
    End Function
#End Region
  End Class
End Namespace
