Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.Main.FileIO

    ''' <summary>
    ''' ファイルインポートクラス（HDD全体情報）
    ''' Reads back a file written by CFileExportAll: the address settings (ExecuteImportAddress)
    ''' or the authentication settings for the restore wizard (ExecuteImportAuthSetting).
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CFileImport
        Dim m_ParentForm As Form

        ''' <summary>
        ''' Tells a cancelled dialog from a failed import, since both return False. Each Execute
        ''' resets it.
        ''' </summary>
        Public UserCancel As Boolean = False
        ''' <summary>認証デバイス設定がファイルと機器とで一致しない</summary>
        Public bDeviceConflict As Boolean = False
        ''' <summary>機器オプション(HDD)がファイルと機器とで一致しない</summary>
        Public bOptionConflict As Boolean = False
        ''' <summary>機器がセキュリティ強化(High)状態である</summary>
        Public OnSecurity As Boolean = False
        ''' <summary>機器が認証デバイス(カード、生体)を使用している</summary>
        Public CanUseAuthDevice As Boolean = False

        Public Sub New(ByVal _parent As Form)
            m_ParentForm = _parent
        End Sub

        ''' <summary>
        ''' 宛先設定インポート実行
        ''' </summary>
        ''' <param name="_Device">読込んだデバイス(成功時)</param>
        ''' <remarks></remarks>
        Public Function ExecuteImportAddress(ByRef _Device As CDevice, _
                                             ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                                             ByVal _HelpFolderPath As String, _
                                             ByVal _DeviceDate As String) As Boolean
            Dim strCryptoKey As String = ""
            Me.UserCancel = False

            Dim strFilePath As String = selectFile(_HelpFolderPath, strCryptoKey)
            If strFilePath = "" Then
                Me.UserCancel = True
                Return False
            End If
            Return ImportAddress(strFilePath, strCryptoKey, _Device)
        End Function

        ''' <summary>
        ''' 宛先設定の読込み
        ''' The file holds the device as it was read (DeviceDataB02); the edit buffers get copies
        ''' of it. False when the file cannot be read with the key.
        ''' </summary>
        Public Function ImportAddress(ByVal _FileName As String, ByVal _CryptoKey As String, ByRef _Device As CDevice) As Boolean
            Dim dev As CDevice = CtrPh10Plugin.MainControl.CLocalFileConctol.ImportLocalFile(_FileName, _CryptoKey)
            If dev Is Nothing OrElse dev.DeviceDataB02 Is Nothing Then
                Return False
            End If
            dev.DeviceData = dev.DeviceDataB02.Copy()
            dev.DeviceDataB01 = dev.DeviceDataB02.Copy()
            _Device = dev
            Return True
        End Function

        ''' <summary>
        ''' Marks the speed dials, groups and program keys read from a file (objAddress) against
        ''' those the printer holds (objPrinterAddress), slot by slot, as the write check reads
        ''' them: Add where the printer's slot is empty, Edit where it holds other data, Delete
        ''' where the file's slot is empty. A slot that holds the same data keeps its state as read.
        ''' </summary>
        Public Shared Sub MarkAddress(ByVal objAddress As Device.CAddress, ByVal objPrinterAddress As Device.CAddress)
            MarkEntries(objAddress.AbbrCollection, objPrinterAddress.AbbrCollection)
            MarkEntries(objAddress.GroupAbbrCollection, objPrinterAddress.GroupAbbrCollection)
            MarkEntries(objAddress.ProgramKeyCollection, objPrinterAddress.ProgramKeyCollection)
        End Sub

        ''' <summary>The entries are CAbbr, CGroupAbbr or CProgramKey, whose IsEntry and EditFlag are read late bound.</summary>
        Private Shared Sub MarkEntries(ByVal objList As IList, ByVal objPrinterList As IList)
            For intIndex As Integer = 0 To Math.Min(objList.Count, objPrinterList.Count) - 1
                Dim objEntry As Object = objList(intIndex)
                Dim objPrinterEntry As Object = objPrinterList(intIndex)
                If objEntry.Equals(objPrinterEntry) OrElse Not (objEntry.IsEntry OrElse objPrinterEntry.IsEntry) Then Continue For
                If Not objPrinterEntry.IsEntry Then
                    objEntry.EditFlag = Device.Common.CEnumDefine.EEditFlag.Add
                ElseIf objEntry.IsEntry Then
                    objEntry.EditFlag = Device.Common.CEnumDefine.EEditFlag.Edit
                Else
                    objEntry.EditFlag = Device.Common.CEnumDefine.EEditFlag.Delete
                End If
            Next
        End Sub

        ''' <summary>
        ''' 認証設定インポート実行
        ''' </summary>
        ''' <param name="_Result">読込んだデバイス(成功時)</param>
        ''' <param name="_Device">復元先デバイス</param>
        ''' <remarks></remarks>
        Public Function ExecuteImportAuthSetting(ByRef _Result As CDevice, _
                                                 ByVal _Device As CDevice, _
                                                 ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                                                 ByVal _HelpFolderPath As String) As Boolean
            Dim strCryptoKey As String = ""
            Me.UserCancel = False

            Dim strFilePath As String = selectFile(_HelpFolderPath, strCryptoKey)
            If strFilePath = "" Then
                Me.UserCancel = True
                Return False
            End If
            Return ImportAuthSetting(strFilePath, strCryptoKey, _Result, _Device)
        End Function

        ''' <summary>
        ''' 認証設定の読込みと照合
        ''' Refused when the file cannot be read, when the device is in high security
        ''' (OnSecurity) or when the file and the device differ in their HDD (bOptionConflict).
        ''' An auth device setting that differs is reported (bDeviceConflict) but not refused.
        ''' </summary>
        Public Function ImportAuthSetting(ByVal _FileName As String, ByVal _CryptoKey As String, _
                                          ByRef _Result As CDevice, ByVal _Device As CDevice) As Boolean
            Me.bDeviceConflict = False
            Me.bOptionConflict = False
            Me.OnSecurity = False
            Me.CanUseAuthDevice = False

            Dim dev As CDevice = CtrPh10Plugin.MainControl.CLocalFileConctol.ImportLocalFile(_FileName, _CryptoKey)
            If dev Is Nothing OrElse dev.DeviceDataB02 Is Nothing Then
                Return False
            End If

            Dim curAdmin As Device.CDeviceAdminSetting = _Device.DeviceDataB02.DeviceAdminSetting
            Dim fileAdmin As Device.CDeviceAdminSetting = dev.DeviceDataB02.DeviceAdminSetting

            'セキュリティ強化状態では復元しない
            Me.OnSecurity = curAdmin.PermanentSetting.Security.IsSerurityLevelHigh()
            If Me.OnSecurity Then
                Return False
            End If

            '機器オプション照合
            If curAdmin.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled <> fileAdmin.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                Me.bOptionConflict = True
                Return False
            End If

            '認証デバイス照合
            With curAdmin.PermanentSetting.AuthDeviceSetting
                Me.CanUseAuthDevice = .IsCard() OrElse .IsBiometric()
                Me.bDeviceConflict = Not (.DeviceAuthMethod = fileAdmin.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod _
                                     AndAlso .CardAuthSetting.CardType = fileAdmin.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType _
                                     AndAlso .BiometricAuthSetting.BiometricAuthDeviceType = fileAdmin.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType)
            End With

            _Result = dev
            Return True
        End Function

        ''' <summary>
        ''' 読込みファイルと暗号化キーの入力
        ''' Returns the chosen file, or "" when the user cancels either dialog.
        ''' </summary>
        Private Function selectFile(ByVal _HelpFolderPath As String, ByRef _CryptoKey As String) As String
            Dim _openFileDialog As New System.Windows.Forms.OpenFileDialog
            _openFileDialog.DefaultExt = Utility.CConst.MFP_FILE_EXT
            _openFileDialog.Filter = Utility.CConst.MFP_FILE_FILTER
            If _openFileDialog.ShowDialog(m_ParentForm) <> Windows.Forms.DialogResult.OK Then
                Return ""
            End If

            '暗号化キー取得
            Dim work As New FInputCryptoKey(_HelpFolderPath, FInputCryptoKey.OpenMode.DoRestore)
            If work.ShowDialog(m_ParentForm) <> Windows.Forms.DialogResult.OK Then
                Return ""
            End If
            _CryptoKey = work.Key
            Return _openFileDialog.FileName
        End Function

    End Class
End Namespace
