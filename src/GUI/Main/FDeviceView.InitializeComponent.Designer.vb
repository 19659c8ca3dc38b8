Namespace GUI.Main
Partial Class FDeviceView
	Inherits System.Windows.Forms.Form
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FDeviceView))
		Me.StatusBar1 = New System.Windows.Forms.StatusStrip
		Me.StatusBarPanel1 = New System.Windows.Forms.ToolStripStatusLabel
		Me.prgSequence = New System.Windows.Forms.ToolStripProgressBar
		Me.lblDeviceStatus = New System.Windows.Forms.ToolStripStatusLabel
		Me.pnlButton = New System.Windows.Forms.Panel
		Me.btnCancel_AcsD = New System.Windows.Forms.Button
		Me.lnkHelp = New System.Windows.Forms.LinkLabel
		Me.btnLoad_AcsD = New System.Windows.Forms.Button
		Me.btnWrite_AcsD = New System.Windows.Forms.Button
		Me.pnlMain = New System.Windows.Forms.Panel
		Me.pnlView = New System.Windows.Forms.Panel
		Me.Splitter1 = New System.Windows.Forms.Splitter
		Me.pnlLeft = New System.Windows.Forms.Panel
		Me.treFunc = New System.Windows.Forms.TreeView
		Me.imgForTree = New System.Windows.Forms.ImageList(Me.components)
		Me.lblSelectFunction_Acs = New System.Windows.Forms.Label
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.mnuMain = New System.Windows.Forms.MenuStrip
		Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuLoadFromDevice = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuWriteToDevice = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuLineReadWrite = New System.Windows.Forms.ToolStripSeparator
		Me.mnuFileImport = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileImportFromFile = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileImportFromLDAP = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileImportFromDevice = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileImportFromOldDeviceFile = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileImportFromICCardFile = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileImportFromHidICCardFile = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileImportFromH10301File = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileImportFromH10302File = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileImportFromH10304File = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileImportFromICCardFileSerial = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileImportRtua = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileExport = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileExportTrack = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileExportUser = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileExportAddress = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileExportRtua = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuLineCloseS = New System.Windows.Forms.ToolStripSeparator
		Me.mnuFileImportFromFileAll = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuFileExportAll = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuAuthRestore = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuLineClose = New System.Windows.Forms.ToolStripSeparator
		Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuEditAdd = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuEditModify = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuEditRemove = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuLineEdit1 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuListColumnSetting = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuLineEdit2 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuEditCopy = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuEditPaste = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuLineEdit3 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuEditSearch = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuEditSetDefault = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuLineEdit4 = New System.Windows.Forms.ToolStripSeparator
		Me.mnuSettingLimit = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSettingLimitTrack = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuSettingLimitUser = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuClearCounter = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuClearCounterTrack = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuClearCounterUser = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuAuthSetting = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuAuthModeChange = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuAuthCounterDivisionChange = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuAbbrSetting = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuAddressSettingClear = New System.Windows.Forms.ToolStripMenuItem
		Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.StatusBar1.SuspendLayout()
		Me.pnlButton.SuspendLayout()
		Me.pnlMain.SuspendLayout()
		Me.pnlLeft.SuspendLayout()
		Me.mnuMain.SuspendLayout()
		Me.SuspendLayout()
		'
		'StatusBar1
		'
		Me.StatusBar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBarPanel1, Me.prgSequence, Me.lblDeviceStatus})
		Me.StatusBar1.Location = New System.Drawing.Point(0, 494)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Size = New System.Drawing.Size(752, 22)
		Me.StatusBar1.TabIndex = 2
		Me.StatusBar1.Text = "StatusBar1"
		'
		'StatusBarPanel1
		'
		Me.StatusBarPanel1.Name = "StatusBarPanel1"
		Me.StatusBarPanel1.Size = New System.Drawing.Size(0, 17)
		'
		'prgSequence
		'
		Me.prgSequence.Name = "prgSequence"
		Me.prgSequence.Size = New System.Drawing.Size(255, 16)
		Me.prgSequence.Step = 1
		'
		'lblDeviceStatus
		'
		Me.lblDeviceStatus.Name = "lblDeviceStatus"
		Me.lblDeviceStatus.Size = New System.Drawing.Size(0, 17)
		'
		'pnlButton
		'
		Me.pnlButton.Controls.Add(Me.btnCancel_AcsD)
		Me.pnlButton.Controls.Add(Me.lnkHelp)
		Me.pnlButton.Controls.Add(Me.btnLoad_AcsD)
		Me.pnlButton.Controls.Add(Me.btnWrite_AcsD)
		Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.pnlButton.Location = New System.Drawing.Point(0, 452)
		Me.pnlButton.Name = "pnlButton"
		Me.pnlButton.Size = New System.Drawing.Size(752, 42)
		Me.pnlButton.TabIndex = 3
		'
		'btnCancel_AcsD
		'
		Me.btnCancel_AcsD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnCancel_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnCancel_AcsD.Location = New System.Drawing.Point(106, 8)
		Me.btnCancel_AcsD.Name = "btnCancel_AcsD"
		Me.btnCancel_AcsD.Size = New System.Drawing.Size(212, 31)
		Me.btnCancel_AcsD.TabIndex = 27
		Me.btnCancel_AcsD.Text = "Cancel"
		'
		'lnkHelp
		'
		Me.lnkHelp.BackColor = System.Drawing.Color.Transparent
		Me.lnkHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lnkHelp.Location = New System.Drawing.Point(10, 14)
		Me.lnkHelp.Name = "lnkHelp"
		Me.lnkHelp.Size = New System.Drawing.Size(100, 16)
		Me.lnkHelp.TabIndex = 25
		Me.lnkHelp.TabStop = True
		Me.lnkHelp.Tag = "02611"
		Me.lnkHelp.Text = "Help"
		Me.lnkHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btnLoad_AcsD
		'
		Me.btnLoad_AcsD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnLoad_AcsD.Image = CType(resources.GetObject("btnLoad_AcsD.Image"), System.Drawing.Image)
		Me.btnLoad_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnLoad_AcsD.Location = New System.Drawing.Point(320, 8)
		Me.btnLoad_AcsD.Name = "btnLoad_AcsD"
		Me.btnLoad_AcsD.Size = New System.Drawing.Size(212, 31)
		Me.btnLoad_AcsD.TabIndex = 0
		Me.btnLoad_AcsD.Text = "装置から読込み"
		'
		'btnWrite_AcsD
		'
		Me.btnWrite_AcsD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnWrite_AcsD.Image = CType(resources.GetObject("btnWrite_AcsD.Image"), System.Drawing.Image)
		Me.btnWrite_AcsD.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnWrite_AcsD.Location = New System.Drawing.Point(534, 8)
		Me.btnWrite_AcsD.Name = "btnWrite_AcsD"
		Me.btnWrite_AcsD.Size = New System.Drawing.Size(212, 31)
		Me.btnWrite_AcsD.TabIndex = 1
		Me.btnWrite_AcsD.Text = "装置に書込み"
		'
		'pnlMain
		'
		Me.pnlMain.Controls.Add(Me.pnlView)
		Me.pnlMain.Controls.Add(Me.Splitter1)
		Me.pnlMain.Controls.Add(Me.pnlLeft)
		Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnlMain.Location = New System.Drawing.Point(0, 0)
		Me.pnlMain.Name = "pnlMain"
		Me.pnlMain.Size = New System.Drawing.Size(752, 452)
		Me.pnlMain.TabIndex = 4
		'
		'pnlView
		'
		Me.pnlView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlView.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnlView.Location = New System.Drawing.Point(219, 0)
		Me.pnlView.Name = "pnlView"
		Me.pnlView.Size = New System.Drawing.Size(533, 452)
		Me.pnlView.TabIndex = 1
		'
		'Splitter1
		'
		Me.Splitter1.Location = New System.Drawing.Point(216, 0)
		Me.Splitter1.Name = "Splitter1"
		Me.Splitter1.Size = New System.Drawing.Size(3, 452)
		Me.Splitter1.TabIndex = 0
		Me.Splitter1.TabStop = False
		'
		'pnlLeft
		'
		Me.pnlLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlLeft.Controls.Add(Me.treFunc)
		Me.pnlLeft.Controls.Add(Me.lblSelectFunction_Acs)
		Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
		Me.pnlLeft.Location = New System.Drawing.Point(0, 0)
		Me.pnlLeft.Name = "pnlLeft"
		Me.pnlLeft.Size = New System.Drawing.Size(216, 452)
		Me.pnlLeft.TabIndex = 0
		'
		'treFunc
		'
		Me.treFunc.Dock = System.Windows.Forms.DockStyle.Fill
		Me.treFunc.ImageIndex = 0
		Me.treFunc.ImageList = Me.imgForTree
		Me.treFunc.Location = New System.Drawing.Point(0, 36)
		Me.treFunc.Name = "treFunc"
		Me.treFunc.SelectedImageIndex = 0
		Me.treFunc.Size = New System.Drawing.Size(212, 412)
		Me.treFunc.TabIndex = 1
		'
		'imgForTree
		'
		Me.imgForTree.ImageStream = CType(resources.GetObject("imgForTree.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.imgForTree.TransparentColor = System.Drawing.Color.Transparent
		Me.imgForTree.Images.SetKeyName(0, "")
		Me.imgForTree.Images.SetKeyName(1, "")
		Me.imgForTree.Images.SetKeyName(2, "")
		Me.imgForTree.Images.SetKeyName(3, "")
		Me.imgForTree.Images.SetKeyName(4, "")
		Me.imgForTree.Images.SetKeyName(5, "")
		Me.imgForTree.Images.SetKeyName(6, "")
		Me.imgForTree.Images.SetKeyName(7, "")
		Me.imgForTree.Images.SetKeyName(8, "")
		Me.imgForTree.Images.SetKeyName(9, "")
		Me.imgForTree.Images.SetKeyName(10, "")
		Me.imgForTree.Images.SetKeyName(11, "")
		Me.imgForTree.Images.SetKeyName(12, "")
		Me.imgForTree.Images.SetKeyName(13, "")
		Me.imgForTree.Images.SetKeyName(14, "")
		Me.imgForTree.Images.SetKeyName(15, "")
		Me.imgForTree.Images.SetKeyName(16, "")
		Me.imgForTree.Images.SetKeyName(17, "")
		Me.imgForTree.Images.SetKeyName(18, "")
		Me.imgForTree.Images.SetKeyName(19, "")
		Me.imgForTree.Images.SetKeyName(20, "")
		Me.imgForTree.Images.SetKeyName(21, "")
		Me.imgForTree.Images.SetKeyName(22, "")
		Me.imgForTree.Images.SetKeyName(23, "")
		Me.imgForTree.Images.SetKeyName(24, "")
		Me.imgForTree.Images.SetKeyName(25, "")
		Me.imgForTree.Images.SetKeyName(26, "")
		Me.imgForTree.Images.SetKeyName(27, "")
		Me.imgForTree.Images.SetKeyName(28, "")
		Me.imgForTree.Images.SetKeyName(29, "")
		Me.imgForTree.Images.SetKeyName(30, "")
		Me.imgForTree.Images.SetKeyName(31, "")
		Me.imgForTree.Images.SetKeyName(32, "")
		Me.imgForTree.Images.SetKeyName(33, "")
		Me.imgForTree.Images.SetKeyName(34, "")
		Me.imgForTree.Images.SetKeyName(35, "")
		Me.imgForTree.Images.SetKeyName(36, "")
		Me.imgForTree.Images.SetKeyName(37, "")
		Me.imgForTree.Images.SetKeyName(38, "")
		Me.imgForTree.Images.SetKeyName(39, "")
		Me.imgForTree.Images.SetKeyName(40, "")
		Me.imgForTree.Images.SetKeyName(41, "")
		Me.imgForTree.Images.SetKeyName(42, "")
		Me.imgForTree.Images.SetKeyName(43, "")
		Me.imgForTree.Images.SetKeyName(44, "")
		Me.imgForTree.Images.SetKeyName(45, "")
		Me.imgForTree.Images.SetKeyName(46, "")
		Me.imgForTree.Images.SetKeyName(47, "")
		Me.imgForTree.Images.SetKeyName(48, "")
		Me.imgForTree.Images.SetKeyName(49, "")
		Me.imgForTree.Images.SetKeyName(50, "")
		Me.imgForTree.Images.SetKeyName(51, "")
		Me.imgForTree.Images.SetKeyName(52, "")
		Me.imgForTree.Images.SetKeyName(53, "")
		Me.imgForTree.Images.SetKeyName(54, "")
		Me.imgForTree.Images.SetKeyName(55, "")
		Me.imgForTree.Images.SetKeyName(56, "")
		Me.imgForTree.Images.SetKeyName(57, "")
		Me.imgForTree.Images.SetKeyName(58, "")
		Me.imgForTree.Images.SetKeyName(59, "")
		Me.imgForTree.Images.SetKeyName(60, "")
		Me.imgForTree.Images.SetKeyName(61, "")
		Me.imgForTree.Images.SetKeyName(62, "")
		Me.imgForTree.Images.SetKeyName(63, "")
		Me.imgForTree.Images.SetKeyName(64, "")
		Me.imgForTree.Images.SetKeyName(65, "")
		Me.imgForTree.Images.SetKeyName(66, "AuthDeviceInfo.ico")
		Me.imgForTree.Images.SetKeyName(67, "")
		'
		'lblSelectFunction_Acs
		'
		Me.lblSelectFunction_Acs.Dock = System.Windows.Forms.DockStyle.Top
		Me.lblSelectFunction_Acs.Location = New System.Drawing.Point(0, 0)
		Me.lblSelectFunction_Acs.Name = "lblSelectFunction_Acs"
		Me.lblSelectFunction_Acs.Size = New System.Drawing.Size(212, 36)
		Me.lblSelectFunction_Acs.TabIndex = 0
		Me.lblSelectFunction_Acs.Text = "機能選択(&F):"
		Me.lblSelectFunction_Acs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'mnuMain
		'
		Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit})
		Me.mnuMain.Location = New System.Drawing.Point(0, 0)
		Me.mnuMain.Name = "mnuMain"
		Me.mnuMain.Size = New System.Drawing.Size(752, 24)
		Me.mnuMain.TabIndex = 5
		Me.mnuMain.Text = "MenuStrip1"
		Me.mnuMain.Visible = False
		'
		'mnuFile
		'
		Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLoadFromDevice, Me.mnuWriteToDevice, Me.mnuLineReadWrite, Me.mnuFileImport, Me.mnuFileExport, Me.mnuLineCloseS, Me.mnuFileImportFromFileAll, Me.mnuFileExportAll, Me.mnuAuthRestore, Me.mnuLineClose, Me.mnuFileClose})
		Me.mnuFile.MergeAction = System.Windows.Forms.MergeAction.MatchOnly
		Me.mnuFile.MergeIndex = 0
		Me.mnuFile.Name = "mnuFile"
		Me.mnuFile.Size = New System.Drawing.Size(66, 20)
		Me.mnuFile.Text = "ファイル(&F)"
		'
		'mnuLoadFromDevice
		'
		Me.mnuLoadFromDevice.Name = "mnuLoadFromDevice"
		Me.mnuLoadFromDevice.Size = New System.Drawing.Size(275, 22)
		Me.mnuLoadFromDevice.Text = "装置から読込み"
		'
		'mnuWriteToDevice
		'
		Me.mnuWriteToDevice.Name = "mnuWriteToDevice"
		Me.mnuWriteToDevice.Size = New System.Drawing.Size(275, 22)
		Me.mnuWriteToDevice.Text = "装置に書込み"
		'
		'mnuLineReadWrite
		'
		Me.mnuLineReadWrite.Name = "mnuLineReadWrite"
		Me.mnuLineReadWrite.Size = New System.Drawing.Size(272, 6)
		'
		'mnuFileImport
		'
		Me.mnuFileImport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileImportFromFile, Me.mnuFileImportFromLDAP, Me.mnuFileImportFromDevice, Me.mnuFileImportFromOldDeviceFile, Me.mnuFileImportFromICCardFile, Me.mnuFileImportFromHidICCardFile, Me.mnuFileImportFromICCardFileSerial, Me.mnuFileImportRtua})
		Me.mnuFileImport.Name = "mnuFileImport"
		Me.mnuFileImport.Size = New System.Drawing.Size(275, 22)
		Me.mnuFileImport.Text = "インポート"
		'
		'mnuFileImportFromFile
		'
		Me.mnuFileImportFromFile.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuFileImportFromFile.MergeIndex = 0
		Me.mnuFileImportFromFile.Name = "mnuFileImportFromFile"
		Me.mnuFileImportFromFile.Size = New System.Drawing.Size(241, 22)
		Me.mnuFileImportFromFile.Text = "個別設定をファイルから読み込む(&I)..."
		'
		'mnuFileImportFromLDAP
		'
		Me.mnuFileImportFromLDAP.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuFileImportFromLDAP.MergeIndex = 1
		Me.mnuFileImportFromLDAP.Name = "mnuFileImportFromLDAP"
		Me.mnuFileImportFromLDAP.Size = New System.Drawing.Size(241, 22)
		Me.mnuFileImportFromLDAP.Text = "LDAPサーバから読み込む..."
		'
		'mnuFileImportFromDevice
		'
		Me.mnuFileImportFromDevice.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuFileImportFromDevice.MergeIndex = 2
		Me.mnuFileImportFromDevice.Name = "mnuFileImportFromDevice"
		Me.mnuFileImportFromDevice.Size = New System.Drawing.Size(241, 22)
		Me.mnuFileImportFromDevice.Text = "旧装置から読み込む..."
		'
		'mnuFileImportFromOldDeviceFile
		'
		Me.mnuFileImportFromOldDeviceFile.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuFileImportFromOldDeviceFile.MergeIndex = 3
		Me.mnuFileImportFromOldDeviceFile.Name = "mnuFileImportFromOldDeviceFile"
		Me.mnuFileImportFromOldDeviceFile.Size = New System.Drawing.Size(241, 22)
		Me.mnuFileImportFromOldDeviceFile.Text = "旧装置ファイルから読込む..."
		'
		'mnuFileImportFromICCardFile
		'
		Me.mnuFileImportFromICCardFile.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuFileImportFromICCardFile.MergeIndex = 4
		Me.mnuFileImportFromICCardFile.Name = "mnuFileImportFromICCardFile"
		Me.mnuFileImportFromICCardFile.Size = New System.Drawing.Size(241, 22)
		Me.mnuFileImportFromICCardFile.Text = "ICカード情報を読込み"
		'
		'mnuFileImportFromHidICCardFile
		'
		Me.mnuFileImportFromHidICCardFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileImportFromH10301File, Me.mnuFileImportFromH10302File, Me.mnuFileImportFromH10304File})
		Me.mnuFileImportFromHidICCardFile.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuFileImportFromHidICCardFile.MergeIndex = 5
		Me.mnuFileImportFromHidICCardFile.Name = "mnuFileImportFromHidICCardFile"
		Me.mnuFileImportFromHidICCardFile.Size = New System.Drawing.Size(241, 22)
		Me.mnuFileImportFromHidICCardFile.Text = "HIDカードデータの読込み"
		'
		'mnuFileImportFromH10301File
		'
		Me.mnuFileImportFromH10301File.Name = "mnuFileImportFromH10301File"
		Me.mnuFileImportFromH10301File.Size = New System.Drawing.Size(231, 22)
		Me.mnuFileImportFromH10301File.Text = "H10301フォーマットデータの読込み"
		'
		'mnuFileImportFromH10302File
		'
		Me.mnuFileImportFromH10302File.Name = "mnuFileImportFromH10302File"
		Me.mnuFileImportFromH10302File.Size = New System.Drawing.Size(231, 22)
		Me.mnuFileImportFromH10302File.Text = "H10302フォーマットデータの読込み"
		'
		'mnuFileImportFromH10304File
		'
		Me.mnuFileImportFromH10304File.Name = "mnuFileImportFromH10304File"
		Me.mnuFileImportFromH10304File.Size = New System.Drawing.Size(231, 22)
		Me.mnuFileImportFromH10304File.Text = "H10304フォーマットデータの読込み"
		'
		'mnuFileImportFromICCardFileSerial
		'
		Me.mnuFileImportFromICCardFileSerial.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuFileImportFromICCardFileSerial.MergeIndex = 6
		Me.mnuFileImportFromICCardFileSerial.Name = "mnuFileImportFromICCardFileSerial"
		Me.mnuFileImportFromICCardFileSerial.Size = New System.Drawing.Size(241, 22)
		Me.mnuFileImportFromICCardFileSerial.Text = "ICカード情報を連続読込み"
		'
		'mnuFileImportRtua
		'
		Me.mnuFileImportRtua.Name = "mnuFileImportRtua"
		Me.mnuFileImportRtua.Size = New System.Drawing.Size(241, 22)
		Me.mnuFileImportRtua.Text = "Erie形式ファイルの読込み"
		'
		'mnuFileExport
		'
		Me.mnuFileExport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileExportTrack, Me.mnuFileExportUser, Me.mnuFileExportAddress, Me.mnuFileExportRtua})
		Me.mnuFileExport.Name = "mnuFileExport"
		Me.mnuFileExport.Size = New System.Drawing.Size(275, 22)
		Me.mnuFileExport.Text = "エクスポート"
		'
		'mnuFileExportTrack
		'
		Me.mnuFileExportTrack.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuFileExportTrack.MergeIndex = 0
		Me.mnuFileExportTrack.Name = "mnuFileExportTrack"
		Me.mnuFileExportTrack.Size = New System.Drawing.Size(273, 22)
		Me.mnuFileExportTrack.Text = "部門リストをTabText形式で保存(&T)..."
		'
		'mnuFileExportUser
		'
		Me.mnuFileExportUser.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuFileExportUser.MergeIndex = 1
		Me.mnuFileExportUser.Name = "mnuFileExportUser"
		Me.mnuFileExportUser.Size = New System.Drawing.Size(273, 22)
		Me.mnuFileExportUser.Text = "ユーザリストをTabText形式で保存(&U)..."
		'
		'mnuFileExportAddress
		'
		Me.mnuFileExportAddress.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuFileExportAddress.MergeIndex = 2
		Me.mnuFileExportAddress.Name = "mnuFileExportAddress"
		Me.mnuFileExportAddress.Size = New System.Drawing.Size(273, 22)
		Me.mnuFileExportAddress.Text = "短縮宛先リストをTabText形式で保存(&A)..."
		'
		'mnuFileExportRtua
		'
		Me.mnuFileExportRtua.Name = "mnuFileExportRtua"
		Me.mnuFileExportRtua.Size = New System.Drawing.Size(273, 22)
		Me.mnuFileExportRtua.Text = "ErieTool形式で保存"
		'
		'mnuLineCloseS
		'
		Me.mnuLineCloseS.Name = "mnuLineCloseS"
		Me.mnuLineCloseS.Size = New System.Drawing.Size(272, 6)
		'
		'mnuFileImportFromFileAll
		'
		Me.mnuFileImportFromFileAll.Name = "mnuFileImportFromFileAll"
		Me.mnuFileImportFromFileAll.Size = New System.Drawing.Size(275, 22)
		Me.mnuFileImportFromFileAll.Text = "全ての宛先設定をファイルから読み込む(&L)..."
		'
		'mnuFileExportAll
		'
		Me.mnuFileExportAll.Name = "mnuFileExportAll"
		Me.mnuFileExportAll.Size = New System.Drawing.Size(275, 22)
		Me.mnuFileExportAll.Text = "宛先設定を全てファイルに保存(&S)..."
		'
		'mnuAuthRestore
		'
		Me.mnuAuthRestore.Name = "mnuAuthRestore"
		Me.mnuAuthRestore.Size = New System.Drawing.Size(275, 22)
		Me.mnuAuthRestore.Text = "認証設定のリストア..."
		'
		'mnuLineClose
		'
		Me.mnuLineClose.Name = "mnuLineClose"
		Me.mnuLineClose.Size = New System.Drawing.Size(272, 6)
		'
		'mnuFileClose
		'
		Me.mnuFileClose.Name = "mnuFileClose"
		Me.mnuFileClose.Size = New System.Drawing.Size(275, 22)
		Me.mnuFileClose.Text = "閉じる"
		'
		'mnuEdit
		'
		Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEditAdd, Me.mnuEditModify, Me.mnuEditRemove, Me.mnuLineEdit1, Me.mnuListColumnSetting, Me.mnuLineEdit2, Me.mnuEditCopy, Me.mnuEditPaste, Me.mnuLineEdit3, Me.mnuEditSearch, Me.mnuEditSetDefault, Me.mnuLineEdit4, Me.mnuSettingLimit, Me.mnuClearCounter, Me.mnuAuthSetting, Me.mnuAbbrSetting})
		Me.mnuEdit.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuEdit.MergeIndex = 1
		Me.mnuEdit.Name = "mnuEdit"
		Me.mnuEdit.Size = New System.Drawing.Size(56, 20)
		Me.mnuEdit.Text = "編集(&E)"
		'
		'mnuEditAdd
		'
		Me.mnuEditAdd.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuEditAdd.MergeIndex = 0
		Me.mnuEditAdd.Name = "mnuEditAdd"
		Me.mnuEditAdd.Size = New System.Drawing.Size(154, 22)
		Me.mnuEditAdd.Text = "追加"
		'
		'mnuEditModify
		'
		Me.mnuEditModify.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuEditModify.MergeIndex = 1
		Me.mnuEditModify.Name = "mnuEditModify"
		Me.mnuEditModify.Size = New System.Drawing.Size(154, 22)
		Me.mnuEditModify.Text = "編集"
		'
		'mnuEditRemove
		'
		Me.mnuEditRemove.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuEditRemove.MergeIndex = 2
		Me.mnuEditRemove.Name = "mnuEditRemove"
		Me.mnuEditRemove.Size = New System.Drawing.Size(154, 22)
		Me.mnuEditRemove.Text = "削除(&D)"
		'
		'mnuLineEdit1
		'
		Me.mnuLineEdit1.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuLineEdit1.MergeIndex = 3
		Me.mnuLineEdit1.Name = "mnuLineEdit1"
		Me.mnuLineEdit1.Size = New System.Drawing.Size(151, 6)
		'
		'mnuListColumnSetting
		'
		Me.mnuListColumnSetting.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuListColumnSetting.MergeIndex = 4
		Me.mnuListColumnSetting.Name = "mnuListColumnSetting"
		Me.mnuListColumnSetting.Size = New System.Drawing.Size(154, 22)
		Me.mnuListColumnSetting.Text = "表示項目設定"
		'
		'mnuLineEdit2
		'
		Me.mnuLineEdit2.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuLineEdit2.MergeIndex = 5
		Me.mnuLineEdit2.Name = "mnuLineEdit2"
		Me.mnuLineEdit2.Size = New System.Drawing.Size(151, 6)
		'
		'mnuEditCopy
		'
		Me.mnuEditCopy.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuEditCopy.MergeIndex = 6
		Me.mnuEditCopy.Name = "mnuEditCopy"
		Me.mnuEditCopy.Size = New System.Drawing.Size(154, 22)
		Me.mnuEditCopy.Text = "コピー(&C)"
		'
		'mnuEditPaste
		'
		Me.mnuEditPaste.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuEditPaste.MergeIndex = 7
		Me.mnuEditPaste.Name = "mnuEditPaste"
		Me.mnuEditPaste.Size = New System.Drawing.Size(154, 22)
		Me.mnuEditPaste.Text = "貼り付け(&P)"
		'
		'mnuLineEdit3
		'
		Me.mnuLineEdit3.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuLineEdit3.MergeIndex = 8
		Me.mnuLineEdit3.Name = "mnuLineEdit3"
		Me.mnuLineEdit3.Size = New System.Drawing.Size(151, 6)
		'
		'mnuEditSearch
		'
		Me.mnuEditSearch.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuEditSearch.MergeIndex = 9
		Me.mnuEditSearch.Name = "mnuEditSearch"
		Me.mnuEditSearch.Size = New System.Drawing.Size(154, 22)
		Me.mnuEditSearch.Text = "検索(&S)"
		'
		'mnuEditSetDefault
		'
		Me.mnuEditSetDefault.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuEditSetDefault.MergeIndex = 10
		Me.mnuEditSetDefault.Name = "mnuEditSetDefault"
		Me.mnuEditSetDefault.Size = New System.Drawing.Size(154, 22)
		Me.mnuEditSetDefault.Text = "既定に設定"
		'
		'mnuLineEdit4
		'
		Me.mnuLineEdit4.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuLineEdit4.MergeIndex = 11
		Me.mnuLineEdit4.Name = "mnuLineEdit4"
		Me.mnuLineEdit4.Size = New System.Drawing.Size(151, 6)
		'
		'mnuSettingLimit
		'
		Me.mnuSettingLimit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSettingLimitTrack, Me.mnuSettingLimitUser})
		Me.mnuSettingLimit.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuSettingLimit.MergeIndex = 12
		Me.mnuSettingLimit.Name = "mnuSettingLimit"
		Me.mnuSettingLimit.Size = New System.Drawing.Size(154, 22)
		Me.mnuSettingLimit.Text = "上限値一括設定"
		'
		'mnuSettingLimitTrack
		'
		Me.mnuSettingLimitTrack.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuSettingLimitTrack.MergeIndex = 0
		Me.mnuSettingLimitTrack.Name = "mnuSettingLimitTrack"
		Me.mnuSettingLimitTrack.Size = New System.Drawing.Size(100, 22)
		Me.mnuSettingLimitTrack.Text = "部門"
		'
		'mnuSettingLimitUser
		'
		Me.mnuSettingLimitUser.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuSettingLimitUser.MergeIndex = 1
		Me.mnuSettingLimitUser.Name = "mnuSettingLimitUser"
		Me.mnuSettingLimitUser.Size = New System.Drawing.Size(100, 22)
		Me.mnuSettingLimitUser.Text = "ユーザ"
		'
		'mnuClearCounter
		'
		Me.mnuClearCounter.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuClearCounterTrack, Me.mnuClearCounterUser})
		Me.mnuClearCounter.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuClearCounter.MergeIndex = 13
		Me.mnuClearCounter.Name = "mnuClearCounter"
		Me.mnuClearCounter.Size = New System.Drawing.Size(154, 22)
		Me.mnuClearCounter.Text = "カウンタ一括クリア"
		'
		'mnuClearCounterTrack
		'
		Me.mnuClearCounterTrack.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuClearCounterTrack.MergeIndex = 0
		Me.mnuClearCounterTrack.Name = "mnuClearCounterTrack"
		Me.mnuClearCounterTrack.Size = New System.Drawing.Size(100, 22)
		Me.mnuClearCounterTrack.Text = "部門"
		'
		'mnuClearCounterUser
		'
		Me.mnuClearCounterUser.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuClearCounterUser.MergeIndex = 1
		Me.mnuClearCounterUser.Name = "mnuClearCounterUser"
		Me.mnuClearCounterUser.Size = New System.Drawing.Size(100, 22)
		Me.mnuClearCounterUser.Text = "ユーザ"
		'
		'mnuAuthSetting
		'
		Me.mnuAuthSetting.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAuthModeChange, Me.mnuAuthCounterDivisionChange})
		Me.mnuAuthSetting.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuAuthSetting.MergeIndex = 14
		Me.mnuAuthSetting.Name = "mnuAuthSetting"
		Me.mnuAuthSetting.Size = New System.Drawing.Size(154, 22)
		Me.mnuAuthSetting.Text = "認証設定"
		'
		'mnuAuthModeChange
		'
		Me.mnuAuthModeChange.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuAuthModeChange.MergeIndex = 0
		Me.mnuAuthModeChange.Name = "mnuAuthModeChange"
		Me.mnuAuthModeChange.Size = New System.Drawing.Size(198, 22)
		Me.mnuAuthModeChange.Text = "認証モード変更ウィザード"
		'
		'mnuAuthCounterDivisionChange
		'
		Me.mnuAuthCounterDivisionChange.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuAuthCounterDivisionChange.MergeIndex = 1
		Me.mnuAuthCounterDivisionChange.Name = "mnuAuthCounterDivisionChange"
		Me.mnuAuthCounterDivisionChange.Size = New System.Drawing.Size(198, 22)
		Me.mnuAuthCounterDivisionChange.Text = "カウンタ領域変更ウィザード"
		'
		'mnuAbbrSetting
		'
		Me.mnuAbbrSetting.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAddressSettingClear})
		Me.mnuAbbrSetting.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuAbbrSetting.MergeIndex = 15
		Me.mnuAbbrSetting.Name = "mnuAbbrSetting"
		Me.mnuAbbrSetting.Size = New System.Drawing.Size(154, 22)
		Me.mnuAbbrSetting.Text = "宛先設定"
		'
		'mnuAddressSettingClear
		'
		Me.mnuAddressSettingClear.MergeAction = System.Windows.Forms.MergeAction.Insert
		Me.mnuAddressSettingClear.MergeIndex = 0
		Me.mnuAddressSettingClear.Name = "mnuAddressSettingClear"
		Me.mnuAddressSettingClear.Size = New System.Drawing.Size(170, 22)
		Me.mnuAddressSettingClear.Text = "宛先を全てクリア.(&C).."
		'
		'HelpProvider1
		'
		Me.HelpProvider1.HelpNamespace = My.Resources.Resources.DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_GUI_MdiChild_AdminSetting_MfpAdminSetting_pnlDetail_grpSetting_ctlSerialNumber_lblTitle_ToolTip
		'
		'FDeviceView
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.ClientSize = New System.Drawing.Size(752, 516)
		Me.Controls.Add(Me.pnlMain)
		Me.Controls.Add(Me.pnlButton)
		Me.Controls.Add(Me.StatusBar1)
		Me.Controls.Add(Me.mnuMain)
		Me.HelpProvider1.SetHelpKeyword(Me, "/data/C450Ph2.html")
		Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "FDeviceView"
		Me.HelpProvider1.SetShowHelp(Me, True)
		Me.Text = "FDeviceView"
		Me.StatusBar1.ResumeLayout(False)
		Me.StatusBar1.PerformLayout()
		Me.pnlButton.ResumeLayout(False)
		Me.pnlMain.ResumeLayout(False)
		Me.pnlLeft.ResumeLayout(False)
		Me.mnuMain.ResumeLayout(False)
		Me.mnuMain.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class
End Namespace
