' Exports a device's data to an encrypted file after a save dialog, an overwrite confirmation and
' a key entry dialog. Execute resets UserCancel. Any step the user backs out of sets UserCancel to
' True and returns False, so a caller can tell a cancel from a failed export, which returns False
' with the flag still False. The export itself is done by CLocalFileConctol.ExportToFile, whose
' result is returned unchanged.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Library.Security.Core

Namespace GUI.Main.FileIO

    ''' <summary>
    ''' ファイルエクスポートクラス（HDD全体情報）
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CFileExportAll
        ''' <summary>
        ''' Owner window for every dialog Execute shows.
        ''' </summary>
        Dim m_ParentForm As Form
        ''' <summary>
        ''' Read by the caller after Execute returns False.
        ''' </summary>
        Public UserCancel As Boolean = False

        Public Sub New(ByVal _parent As Form)
            m_ParentForm = _parent
        End Sub

        ''' <summary>
        ''' エクスポート実行
        ''' </summary>
        ''' <remarks></remarks>
        Public Function Execute(ByVal _Device As CDevice, _
                                ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                                ByVal _HelpFolderPath As String, _
                                ByVal _MessageBoxTitle As String) As Boolean

            Dim _retDB As Boolean

            ' Reset so a cancel from an earlier call is not reported again.
            Me.UserCancel = False

            '保存パス入力
            Dim _saveFileDialog As New System.Windows.Forms.SaveFileDialog
            _saveFileDialog.DefaultExt = Utility.CConst.MFP_FILE_EXT
            _saveFileDialog.Filter = Utility.CConst.MFP_FILE_FILTER
            ' The dialog's own overwrite prompt is off because the existence check below asks with
            ' the application's message box instead.
            _saveFileDialog.OverwritePrompt = False
            If _saveFileDialog.ShowDialog(m_ParentForm) = Windows.Forms.DialogResult.Cancel Then
                Me.UserCancel = True
                Return (False)
            End If
            'ファイル存在するか
            If Dir(_saveFileDialog.FileName) <> "" Then
                Dim msgBox As New Library.CMessageBox(_MessageBoxTitle)
                If msgBox.ShowYesNoMsg("Message_FileExists") = Windows.Forms.DialogResult.No Then
                    Me.UserCancel = True
                    Return (False)
                End If
            End If
            Dim strFilePath As String = _saveFileDialog.FileName
            '暗号化キー取得
            Dim work As New FInputCryptoKey(_HelpFolderPath, FInputCryptoKey.OpenMode.DoBackUp)
            work.EnableConfirm = True
            If work.ShowDialog(m_ParentForm) <> Windows.Forms.DialogResult.OK Then
                ' The key dialog is disposed on both the cancel and the success path.
                work.Dispose()
                Me.UserCancel = True
                Return (False)
            End If
            ' The key is read before Dispose releases the form.
            Dim strCryptoKey As String = work.Key
            work.Dispose()

            'エクスポート
            _retDB = CtrPh10Plugin.MainControl.CLocalFileConctol.ExportToFile(_Device, _DeviceManagementInfo, strFilePath, strCryptoKey)
            Return (_retDB)
        End Function

    End Class
End Namespace
