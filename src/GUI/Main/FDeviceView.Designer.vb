Namespace GUI.Main
Partial Class FDeviceView
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuEditRemove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListColumnSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAddressSettingClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents imgForTree As System.Windows.Forms.ImageList
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents pnlView As System.Windows.Forms.Panel
    Friend WithEvents treFunc As System.Windows.Forms.TreeView
    Friend WithEvents lblSelectFunction_Acs As System.Windows.Forms.Label
    Friend WithEvents mnuClearCounter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSettingLimit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAuthSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAuthModeChange As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAuthCounterDivisionChange As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditModify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLineEdit1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuLineEdit3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuLineEdit4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuLineEdit2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuAbbrSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditSetDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSettingLimitTrack As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSettingLimitUser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearCounterTrack As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearCounterUser As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents lnkHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents mnuFileImportFromICCardFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAuthRestore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImportFromOldDeviceFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCancel_AcsD As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents prgSequence As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents mnuFileImportFromHidICCardFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLineCloseS As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileExportRtua As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImportRtua As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblDeviceStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuFileImportFromH10301File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImportFromH10302File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImportFromH10304File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImportFromICCardFileSerial As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
