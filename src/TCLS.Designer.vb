Partial Public Class TCLS
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更してください。
	'コード エディタを使用して変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TCLS))
		Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
		Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
		Me.StatusBar = New System.Windows.Forms.StatusBar
		Me.StatusBarPanelUpdate = New System.Windows.Forms.StatusBarPanel
		Me.StatusBarPanelFile = New System.Windows.Forms.StatusBarPanel
		Me.File = New System.Windows.Forms.MenuItem
		Me.OpenProfile = New System.Windows.Forms.MenuItem
		Me.MenuItem6 = New System.Windows.Forms.MenuItem
		Me.SaveNew = New System.Windows.Forms.MenuItem
		Me.MenuItem9 = New System.Windows.Forms.MenuItem
		Me.Shutdown = New System.Windows.Forms.MenuItem
		Me.Help = New System.Windows.Forms.MenuItem
		Me.Version = New System.Windows.Forms.MenuItem
		Me.MainMenu = New System.Windows.Forms.MainMenu
		Me.Panel = New System.Windows.Forms.Panel
		Me.BoxStatus = New System.Windows.Forms.GroupBox
		Me.LabelTech = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.LabelRange = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.LabelComp = New System.Windows.Forms.Label
		Me.LabelSpace = New System.Windows.Forms.Label
		Me.LabelWeight = New System.Windows.Forms.Label
		Me.LabelCd = New System.Windows.Forms.Label
		Me.LabelFps = New System.Windows.Forms.Label
		Me.LabelFp = New System.Windows.Forms.Label
		Me.LabelEnUse = New System.Windows.Forms.Label
		Me.LabelEnRegen = New System.Windows.Forms.Label
		Me.LabelMaxEn = New System.Windows.Forms.Label
		Me.LabelSpeed = New System.Windows.Forms.Label
		Me.LabelView = New System.Windows.Forms.Label
		Me.LabelArmor = New System.Windows.Forms.Label
		Me.LabelHealth = New System.Windows.Forms.Label
		Me.LabelMaxComp = New System.Windows.Forms.Label
		Me.LabelMaxSpace = New System.Windows.Forms.Label
		Me.LabelMaxWeight = New System.Windows.Forms.Label
		Me.LabelClass = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.BoxChara = New System.Windows.Forms.GroupBox
		Me.DataEdu = New System.Windows.Forms.NumericUpDown
		Me.Label20 = New System.Windows.Forms.Label
		Me.DataMech = New System.Windows.Forms.NumericUpDown
		Me.DataTac = New System.Windows.Forms.NumericUpDown
		Me.DataHonor = New System.Windows.Forms.NumericUpDown
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.BoxUnit = New System.Windows.Forms.GroupBox
		Me.DataUnit = New System.Windows.Forms.ComboBox
		Me.DataRank = New System.Windows.Forms.ComboBox
		Me.DataClass = New System.Windows.Forms.ComboBox
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.DataLevel = New System.Windows.Forms.NumericUpDown
		Me.Tab = New System.Windows.Forms.TabControl
		Me.TabEngine = New System.Windows.Forms.TabPage
		Me.DataGridEngine = New System.Windows.Forms.DataGrid
		Me.DatasetEquip = New TCLabSim.DatasetEquip
		Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
		Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.TabPower = New System.Windows.Forms.TabPage
		Me.DataGridPower = New System.Windows.Forms.DataGrid
		Me.DataGridTableStyle3 = New System.Windows.Forms.DataGridTableStyle
		Me.DataGridTextBoxColumn9 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn10 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn11 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn12 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn71 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn13 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn14 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn15 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.TabComp = New System.Windows.Forms.TabPage
		Me.DataGridComp = New System.Windows.Forms.DataGrid
		Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle
		Me.DataGridTextBoxColumn16 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn17 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn18 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn19 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn20 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn21 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn22 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn23 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.TabWeapon = New System.Windows.Forms.TabPage
		Me.DataGridWeapon = New System.Windows.Forms.DataGrid
		Me.DataGridTableStyle4 = New System.Windows.Forms.DataGridTableStyle
		Me.DataGridTextBoxColumn24 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn25 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn26 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn27 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn28 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn29 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn30 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn31 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn32 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn33 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn34 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn35 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.TabArmor = New System.Windows.Forms.TabPage
		Me.DataGridArmor = New System.Windows.Forms.DataGrid
		Me.DataGridTableStyle5 = New System.Windows.Forms.DataGridTableStyle
		Me.DataGridTextBoxColumn36 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn37 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn38 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn39 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn40 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn41 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn42 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn43 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn44 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.TabSensor = New System.Windows.Forms.TabPage
		Me.DataGridSensor = New System.Windows.Forms.DataGrid
		Me.DataGridTableStyle6 = New System.Windows.Forms.DataGridTableStyle
		Me.DataGridTextBoxColumn45 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn46 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn47 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn48 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn49 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn50 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn51 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn52 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.TabMisc1 = New System.Windows.Forms.TabPage
		Me.DataGridMisc1 = New System.Windows.Forms.DataGrid
		Me.DataGridTableStyle7 = New System.Windows.Forms.DataGridTableStyle
		Me.DataGridTextBoxColumn53 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn54 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn55 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn56 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn57 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn58 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn59 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn60 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn61 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.TabMisc2 = New System.Windows.Forms.TabPage
		Me.DataGridMisc2 = New System.Windows.Forms.DataGrid
		Me.DataGridTableStyle8 = New System.Windows.Forms.DataGridTableStyle
		Me.DataGridTextBoxColumn62 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn63 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn64 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn65 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn66 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn67 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn68 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn69 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn70 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.BoxEquip = New System.Windows.Forms.GroupBox
		Me.ButtonUnEquipMisc2 = New System.Windows.Forms.Button
		Me.ButtonUnEquipMisc1 = New System.Windows.Forms.Button
		Me.ButtonUnEquipSensor = New System.Windows.Forms.Button
		Me.ButtonUnEquipArmor = New System.Windows.Forms.Button
		Me.ButtonUnEquipComp = New System.Windows.Forms.Button
		Me.ButtonUnEquipWeapon = New System.Windows.Forms.Button
		Me.ButtonUnEquipPower = New System.Windows.Forms.Button
		Me.ButtonUnEquipEngine = New System.Windows.Forms.Button
		Me.LabelMisc2Name = New System.Windows.Forms.Label
		Me.LabelMisc1Name = New System.Windows.Forms.Label
		Me.LabelSensorName = New System.Windows.Forms.Label
		Me.LabelArmorName = New System.Windows.Forms.Label
		Me.LabelCompName = New System.Windows.Forms.Label
		Me.LabelWeaponName = New System.Windows.Forms.Label
		Me.LabelPowerName = New System.Windows.Forms.Label
		Me.LabelEngineName = New System.Windows.Forms.Label
		Me.Label54 = New System.Windows.Forms.Label
		Me.Label55 = New System.Windows.Forms.Label
		Me.Label56 = New System.Windows.Forms.Label
		Me.Label57 = New System.Windows.Forms.Label
		Me.Label58 = New System.Windows.Forms.Label
		Me.Label59 = New System.Windows.Forms.Label
		Me.Label60 = New System.Windows.Forms.Label
		Me.Label61 = New System.Windows.Forms.Label
		CType(Me.StatusBarPanelUpdate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.StatusBarPanelFile, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel.SuspendLayout()
		Me.BoxStatus.SuspendLayout()
		Me.BoxChara.SuspendLayout()
		CType(Me.DataEdu, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DataMech, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DataTac, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DataHonor, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.BoxUnit.SuspendLayout()
		CType(Me.DataLevel, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Tab.SuspendLayout()
		Me.TabEngine.SuspendLayout()
		CType(Me.DataGridEngine, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DatasetEquip, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPower.SuspendLayout()
		CType(Me.DataGridPower, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabComp.SuspendLayout()
		CType(Me.DataGridComp, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabWeapon.SuspendLayout()
		CType(Me.DataGridWeapon, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabArmor.SuspendLayout()
		CType(Me.DataGridArmor, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabSensor.SuspendLayout()
		CType(Me.DataGridSensor, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabMisc1.SuspendLayout()
		CType(Me.DataGridMisc1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabMisc2.SuspendLayout()
		CType(Me.DataGridMisc2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.BoxEquip.SuspendLayout()
		Me.SuspendLayout()
		'
		'OpenFileDialog
		'
		Me.OpenFileDialog.DefaultExt = "lsp"
		Me.OpenFileDialog.Filter = "LabSimプロファイル (*.lsp)|*.lsp|すべてのファイル (*.*)|*.*"
		Me.OpenFileDialog.ReadOnlyChecked = True
		Me.OpenFileDialog.RestoreDirectory = True
		Me.OpenFileDialog.Title = "開く"
		'
		'SaveFileDialog
		'
		Me.SaveFileDialog.DefaultExt = "lsp"
		Me.SaveFileDialog.Filter = "LabSimプロファイル (*.lsp)|*.lsp|すべてのファイル (*.*)|*.*"
		Me.SaveFileDialog.RestoreDirectory = True
		Me.SaveFileDialog.Title = "名前を付けて保存"
		'
		'StatusBar
		'
		Me.StatusBar.Location = New System.Drawing.Point(0, 471)
		Me.StatusBar.Name = "StatusBar"
		Me.StatusBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanelUpdate, Me.StatusBarPanelFile})
		Me.StatusBar.ShowPanels = True
		Me.StatusBar.Size = New System.Drawing.Size(804, 22)
		Me.StatusBar.TabIndex = 6
		Me.StatusBar.Text = "StatusBar"
		'
		'StatusBarPanelUpdate
		'
		Me.StatusBarPanelUpdate.MinWidth = 40
		Me.StatusBarPanelUpdate.Width = 40
		'
		'StatusBarPanelFile
		'
		Me.StatusBarPanelFile.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
		Me.StatusBarPanelFile.Width = 748
		'
		'File
		'
		Me.File.Index = 0
		Me.File.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.OpenProfile, Me.MenuItem6, Me.SaveNew, Me.MenuItem9, Me.Shutdown})
		Me.File.Text = "ファイル(&F)"
		'
		'OpenProfile
		'
		Me.OpenProfile.Index = 0
		Me.OpenProfile.Shortcut = System.Windows.Forms.Shortcut.CtrlO
		Me.OpenProfile.Text = "プロファイルを開く(&O)"
		'
		'MenuItem6
		'
		Me.MenuItem6.Index = 1
		Me.MenuItem6.Text = "-"
		'
		'SaveNew
		'
		Me.SaveNew.Index = 2
		Me.SaveNew.Shortcut = System.Windows.Forms.Shortcut.CtrlShiftS
		Me.SaveNew.Text = "名前を付けて保存(&A)"
		'
		'MenuItem9
		'
		Me.MenuItem9.Index = 3
		Me.MenuItem9.Text = "-"
		'
		'Shutdown
		'
		Me.Shutdown.Index = 4
		Me.Shutdown.Text = "終了(&X)"
		'
		'Help
		'
		Me.Help.Index = 1
		Me.Help.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Version})
		Me.Help.Text = "ヘルプ(&H)"
		'
		'Version
		'
		Me.Version.Index = 0
		Me.Version.Text = "バージョン情報(&A)"
		'
		'MainMenu
		'
		Me.MainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.File, Me.Help})
		'
		'Panel
		'
		Me.Panel.AutoScroll = True
		Me.Panel.Controls.AddRange(New System.Windows.Forms.Control() {Me.BoxStatus, Me.BoxChara, Me.BoxUnit, Me.Tab, Me.BoxEquip})
		Me.Panel.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Panel.DockPadding.Bottom = 8
		Me.Panel.DockPadding.Left = 200
		Me.Panel.DockPadding.Right = 8
		Me.Panel.DockPadding.Top = 152
		Me.Panel.Location = New System.Drawing.Point(0, 0)
		Me.Panel.Name = "Panel"
		Me.Panel.Size = New System.Drawing.Size(804, 471)
		Me.Panel.TabIndex = 0
		'
		'BoxStatus
		'
		Me.BoxStatus.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelTech, Me.Label26, Me.LabelRange, Me.Label21, Me.Label16, Me.Label23, Me.Label24, Me.Label25, Me.LabelComp, Me.LabelSpace, Me.LabelWeight, Me.LabelCd, Me.LabelFps, Me.LabelFp, Me.LabelEnUse, Me.LabelEnRegen, Me.LabelMaxEn, Me.LabelSpeed, Me.LabelView, Me.LabelArmor, Me.LabelHealth, Me.LabelMaxComp, Me.LabelMaxSpace, Me.LabelMaxWeight, Me.LabelClass, Me.Label13, Me.Label14, Me.Label15, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label6, Me.Label5, Me.Label4, Me.Label3, Me.Label2, Me.Label1})
		Me.BoxStatus.Location = New System.Drawing.Point(8, 0)
		Me.BoxStatus.Name = "BoxStatus"
		Me.BoxStatus.Size = New System.Drawing.Size(184, 280)
		Me.BoxStatus.TabIndex = 1
		Me.BoxStatus.TabStop = False
		Me.BoxStatus.Text = "Unit Status"
		'
		'LabelTech
		'
		Me.LabelTech.Location = New System.Drawing.Point(144, 32)
		Me.LabelTech.Name = "LabelTech"
		Me.LabelTech.Size = New System.Drawing.Size(32, 16)
		Me.LabelTech.TabIndex = 38
		Me.LabelTech.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label26
		'
		Me.Label26.Location = New System.Drawing.Point(8, 32)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(64, 16)
		Me.Label26.TabIndex = 37
		Me.Label26.Text = "Tech Level"
		'
		'LabelRange
		'
		Me.LabelRange.Location = New System.Drawing.Point(136, 192)
		Me.LabelRange.Name = "LabelRange"
		Me.LabelRange.Size = New System.Drawing.Size(40, 16)
		Me.LabelRange.TabIndex = 36
		Me.LabelRange.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label21
		'
		Me.Label21.Location = New System.Drawing.Point(8, 192)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(80, 16)
		Me.Label21.TabIndex = 35
		Me.Label21.Text = "Weapon Range"
		'
		'Label16
		'
		Me.Label16.Location = New System.Drawing.Point(8, 160)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(48, 16)
		Me.Label16.TabIndex = 34
		Me.Label16.Text = "EN Use"
		'
		'Label23
		'
		Me.Label23.Location = New System.Drawing.Point(144, 80)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(8, 16)
		Me.Label23.TabIndex = 33
		Me.Label23.Text = "/"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label24
		'
		Me.Label24.Location = New System.Drawing.Point(144, 64)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(8, 16)
		Me.Label24.TabIndex = 32
		Me.Label24.Text = "/"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label25
		'
		Me.Label25.Location = New System.Drawing.Point(144, 48)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(8, 16)
		Me.Label25.TabIndex = 31
		Me.Label25.Text = "/"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelComp
		'
		Me.LabelComp.Location = New System.Drawing.Point(120, 80)
		Me.LabelComp.Name = "LabelComp"
		Me.LabelComp.Size = New System.Drawing.Size(24, 16)
		Me.LabelComp.TabIndex = 30
		Me.LabelComp.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelSpace
		'
		Me.LabelSpace.Location = New System.Drawing.Point(120, 64)
		Me.LabelSpace.Name = "LabelSpace"
		Me.LabelSpace.Size = New System.Drawing.Size(24, 16)
		Me.LabelSpace.TabIndex = 29
		Me.LabelSpace.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelWeight
		'
		Me.LabelWeight.Location = New System.Drawing.Point(120, 48)
		Me.LabelWeight.Name = "LabelWeight"
		Me.LabelWeight.Size = New System.Drawing.Size(24, 16)
		Me.LabelWeight.TabIndex = 28
		Me.LabelWeight.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelCd
		'
		Me.LabelCd.Location = New System.Drawing.Point(120, 256)
		Me.LabelCd.Name = "LabelCd"
		Me.LabelCd.Size = New System.Drawing.Size(56, 16)
		Me.LabelCd.TabIndex = 27
		Me.LabelCd.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelFps
		'
		Me.LabelFps.Location = New System.Drawing.Point(120, 240)
		Me.LabelFps.Name = "LabelFps"
		Me.LabelFps.Size = New System.Drawing.Size(56, 16)
		Me.LabelFps.TabIndex = 26
		Me.LabelFps.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelFp
		'
		Me.LabelFp.Location = New System.Drawing.Point(128, 224)
		Me.LabelFp.Name = "LabelFp"
		Me.LabelFp.Size = New System.Drawing.Size(48, 16)
		Me.LabelFp.TabIndex = 25
		Me.LabelFp.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelEnUse
		'
		Me.LabelEnUse.Location = New System.Drawing.Point(136, 160)
		Me.LabelEnUse.Name = "LabelEnUse"
		Me.LabelEnUse.Size = New System.Drawing.Size(40, 16)
		Me.LabelEnUse.TabIndex = 24
		Me.LabelEnUse.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelEnRegen
		'
		Me.LabelEnRegen.Location = New System.Drawing.Point(136, 144)
		Me.LabelEnRegen.Name = "LabelEnRegen"
		Me.LabelEnRegen.Size = New System.Drawing.Size(40, 16)
		Me.LabelEnRegen.TabIndex = 23
		Me.LabelEnRegen.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelMaxEn
		'
		Me.LabelMaxEn.Location = New System.Drawing.Point(136, 128)
		Me.LabelMaxEn.Name = "LabelMaxEn"
		Me.LabelMaxEn.Size = New System.Drawing.Size(40, 16)
		Me.LabelMaxEn.TabIndex = 22
		Me.LabelMaxEn.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelSpeed
		'
		Me.LabelSpeed.Location = New System.Drawing.Point(144, 208)
		Me.LabelSpeed.Name = "LabelSpeed"
		Me.LabelSpeed.Size = New System.Drawing.Size(32, 16)
		Me.LabelSpeed.TabIndex = 21
		Me.LabelSpeed.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelView
		'
		Me.LabelView.Location = New System.Drawing.Point(144, 176)
		Me.LabelView.Name = "LabelView"
		Me.LabelView.Size = New System.Drawing.Size(32, 16)
		Me.LabelView.TabIndex = 20
		Me.LabelView.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelArmor
		'
		Me.LabelArmor.Location = New System.Drawing.Point(144, 112)
		Me.LabelArmor.Name = "LabelArmor"
		Me.LabelArmor.Size = New System.Drawing.Size(32, 16)
		Me.LabelArmor.TabIndex = 19
		Me.LabelArmor.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelHealth
		'
		Me.LabelHealth.Location = New System.Drawing.Point(128, 96)
		Me.LabelHealth.Name = "LabelHealth"
		Me.LabelHealth.Size = New System.Drawing.Size(48, 16)
		Me.LabelHealth.TabIndex = 18
		Me.LabelHealth.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelMaxComp
		'
		Me.LabelMaxComp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelMaxComp.Location = New System.Drawing.Point(152, 80)
		Me.LabelMaxComp.Name = "LabelMaxComp"
		Me.LabelMaxComp.Size = New System.Drawing.Size(24, 16)
		Me.LabelMaxComp.TabIndex = 17
		Me.LabelMaxComp.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelMaxSpace
		'
		Me.LabelMaxSpace.Location = New System.Drawing.Point(152, 64)
		Me.LabelMaxSpace.Name = "LabelMaxSpace"
		Me.LabelMaxSpace.Size = New System.Drawing.Size(24, 16)
		Me.LabelMaxSpace.TabIndex = 16
		Me.LabelMaxSpace.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelMaxWeight
		'
		Me.LabelMaxWeight.Location = New System.Drawing.Point(152, 48)
		Me.LabelMaxWeight.Name = "LabelMaxWeight"
		Me.LabelMaxWeight.Size = New System.Drawing.Size(24, 16)
		Me.LabelMaxWeight.TabIndex = 15
		Me.LabelMaxWeight.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelClass
		'
		Me.LabelClass.Location = New System.Drawing.Point(48, 16)
		Me.LabelClass.Name = "LabelClass"
		Me.LabelClass.Size = New System.Drawing.Size(128, 16)
		Me.LabelClass.TabIndex = 14
		Me.LabelClass.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label13
		'
		Me.Label13.Location = New System.Drawing.Point(8, 256)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(96, 16)
		Me.Label13.TabIndex = 13
		Me.Label13.Text = "Cool Down (sec)"
		'
		'Label14
		'
		Me.Label14.Location = New System.Drawing.Point(8, 240)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(48, 16)
		Me.Label14.TabIndex = 12
		Me.Label14.Text = "FP/sec"
		'
		'Label15
		'
		Me.Label15.Location = New System.Drawing.Point(8, 224)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(64, 16)
		Me.Label15.TabIndex = 11
		Me.Label15.Text = "Fire Power"
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(8, 144)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(88, 16)
		Me.Label7.TabIndex = 9
		Me.Label7.Text = "EN Regenerate"
		'
		'Label8
		'
		Me.Label8.Location = New System.Drawing.Point(8, 128)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(48, 16)
		Me.Label8.TabIndex = 8
		Me.Label8.Text = "Max EN"
		'
		'Label9
		'
		Me.Label9.Location = New System.Drawing.Point(8, 208)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(88, 16)
		Me.Label9.TabIndex = 7
		Me.Label9.Text = "Speed (m/sec)"
		'
		'Label10
		'
		Me.Label10.Location = New System.Drawing.Point(8, 176)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(56, 16)
		Me.Label10.TabIndex = 6
		Me.Label10.Text = "View (m)"
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(8, 112)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(40, 16)
		Me.Label6.TabIndex = 5
		Me.Label6.Text = "Armor"
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(8, 96)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(40, 16)
		Me.Label5.TabIndex = 4
		Me.Label5.Text = "Health"
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(8, 80)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(64, 16)
		Me.Label4.TabIndex = 3
		Me.Label4.Text = "Complexity"
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(8, 64)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(40, 16)
		Me.Label3.TabIndex = 2
		Me.Label3.Text = "Space"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(8, 48)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(40, 16)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "Weight"
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(8, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(40, 16)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Class"
		'
		'BoxChara
		'
		Me.BoxChara.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataEdu, Me.Label20, Me.DataMech, Me.DataTac, Me.DataHonor, Me.Label11, Me.Label12, Me.Label17})
		Me.BoxChara.Location = New System.Drawing.Point(8, 288)
		Me.BoxChara.Name = "BoxChara"
		Me.BoxChara.Size = New System.Drawing.Size(184, 116)
		Me.BoxChara.TabIndex = 2
		Me.BoxChara.TabStop = False
		Me.BoxChara.Text = "Character Data"
		'
		'DataEdu
		'
		Me.DataEdu.Location = New System.Drawing.Point(112, 40)
		Me.DataEdu.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
		Me.DataEdu.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
		Me.DataEdu.Name = "DataEdu"
		Me.DataEdu.Size = New System.Drawing.Size(64, 19)
		Me.DataEdu.TabIndex = 17
		Me.DataEdu.TabStop = False
		Me.DataEdu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataEdu.Value = New Decimal(New Integer() {5, 0, 0, 0})
		'
		'Label20
		'
		Me.Label20.Location = New System.Drawing.Point(8, 40)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(72, 16)
		Me.Label20.TabIndex = 18
		Me.Label20.Text = "Education"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'DataMech
		'
		Me.DataMech.Location = New System.Drawing.Point(112, 64)
		Me.DataMech.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
		Me.DataMech.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
		Me.DataMech.Name = "DataMech"
		Me.DataMech.Size = New System.Drawing.Size(64, 19)
		Me.DataMech.TabIndex = 2
		Me.DataMech.TabStop = False
		Me.DataMech.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataMech.Value = New Decimal(New Integer() {5, 0, 0, 0})
		'
		'DataTac
		'
		Me.DataTac.Location = New System.Drawing.Point(112, 16)
		Me.DataTac.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
		Me.DataTac.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
		Me.DataTac.Name = "DataTac"
		Me.DataTac.Size = New System.Drawing.Size(64, 19)
		Me.DataTac.TabIndex = 1
		Me.DataTac.TabStop = False
		Me.DataTac.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataTac.Value = New Decimal(New Integer() {5, 0, 0, 0})
		'
		'DataHonor
		'
		Me.DataHonor.Location = New System.Drawing.Point(112, 88)
		Me.DataHonor.Maximum = New Decimal(New Integer() {800000, 0, 0, 0})
		Me.DataHonor.Name = "DataHonor"
		Me.DataHonor.Size = New System.Drawing.Size(64, 19)
		Me.DataHonor.TabIndex = 3
		Me.DataHonor.TabStop = False
		Me.DataHonor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label11
		'
		Me.Label11.Location = New System.Drawing.Point(8, 88)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(72, 16)
		Me.Label11.TabIndex = 16
		Me.Label11.Text = "Honor"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label12
		'
		Me.Label12.Location = New System.Drawing.Point(8, 64)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(72, 16)
		Me.Label12.TabIndex = 15
		Me.Label12.Text = "Mech Apt"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label17
		'
		Me.Label17.Location = New System.Drawing.Point(8, 16)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(72, 16)
		Me.Label17.TabIndex = 14
		Me.Label17.Text = "Tactics"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'BoxUnit
		'
		Me.BoxUnit.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataUnit, Me.DataRank, Me.DataClass, Me.Label42, Me.Label41, Me.Label19, Me.Label18, Me.DataLevel})
		Me.BoxUnit.Location = New System.Drawing.Point(200, 0)
		Me.BoxUnit.Name = "BoxUnit"
		Me.BoxUnit.Size = New System.Drawing.Size(184, 148)
		Me.BoxUnit.TabIndex = 3
		Me.BoxUnit.TabStop = False
		Me.BoxUnit.Text = "Unit Data"
		'
		'DataUnit
		'
		Me.DataUnit.Items.AddRange(New Object() {"INF", "MOB", "AVI", "SPE"})
		Me.DataUnit.Location = New System.Drawing.Point(48, 64)
		Me.DataUnit.Name = "DataUnit"
		Me.DataUnit.Size = New System.Drawing.Size(128, 20)
		Me.DataUnit.TabIndex = 25
		Me.DataUnit.TabStop = False
		'
		'DataRank
		'
		Me.DataRank.Location = New System.Drawing.Point(112, 88)
		Me.DataRank.Name = "DataRank"
		Me.DataRank.Size = New System.Drawing.Size(64, 20)
		Me.DataRank.TabIndex = 4
		Me.DataRank.TabStop = False
		'
		'DataClass
		'
		Me.DataClass.Items.AddRange(New Object() {"INF", "MOB", "AVI", "SPE"})
		Me.DataClass.Location = New System.Drawing.Point(112, 40)
		Me.DataClass.Name = "DataClass"
		Me.DataClass.Size = New System.Drawing.Size(64, 20)
		Me.DataClass.TabIndex = 2
		Me.DataClass.TabStop = False
		'
		'Label42
		'
		Me.Label42.Location = New System.Drawing.Point(8, 88)
		Me.Label42.Name = "Label42"
		Me.Label42.Size = New System.Drawing.Size(40, 16)
		Me.Label42.TabIndex = 24
		Me.Label42.Text = "Rank"
		Me.Label42.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label41
		'
		Me.Label41.Location = New System.Drawing.Point(8, 64)
		Me.Label41.Name = "Label41"
		Me.Label41.Size = New System.Drawing.Size(40, 16)
		Me.Label41.TabIndex = 23
		Me.Label41.Text = "Unit"
		Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label19
		'
		Me.Label19.Location = New System.Drawing.Point(8, 40)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(40, 16)
		Me.Label19.TabIndex = 22
		Me.Label19.Text = "Class"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label18
		'
		Me.Label18.Location = New System.Drawing.Point(8, 16)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(72, 16)
		Me.Label18.TabIndex = 20
		Me.Label18.Text = "Level"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'DataLevel
		'
		Me.DataLevel.Location = New System.Drawing.Point(112, 16)
		Me.DataLevel.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
		Me.DataLevel.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.DataLevel.Name = "DataLevel"
		Me.DataLevel.Size = New System.Drawing.Size(64, 19)
		Me.DataLevel.TabIndex = 1
		Me.DataLevel.TabStop = False
		Me.DataLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataLevel.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'Tab
		'
		Me.Tab.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabEngine, Me.TabPower, Me.TabComp, Me.TabWeapon, Me.TabArmor, Me.TabSensor, Me.TabMisc1, Me.TabMisc2})
		Me.Tab.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Tab.ItemSize = New System.Drawing.Size(46, 17)
		Me.Tab.Location = New System.Drawing.Point(200, 152)
		Me.Tab.Name = "Tab"
		Me.Tab.SelectedIndex = 0
		Me.Tab.Size = New System.Drawing.Size(596, 311)
		Me.Tab.TabIndex = 5
		Me.Tab.TabStop = False
		'
		'TabEngine
		'
		Me.TabEngine.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridEngine})
		Me.TabEngine.Location = New System.Drawing.Point(4, 21)
		Me.TabEngine.Name = "TabEngine"
		Me.TabEngine.Size = New System.Drawing.Size(588, 286)
		Me.TabEngine.TabIndex = 0
		Me.TabEngine.Text = "Engine"
		'
		'DataGridEngine
		'
		Me.DataGridEngine.AllowNavigation = False
		Me.DataGridEngine.CaptionVisible = False
		Me.DataGridEngine.DataMember = ""
		Me.DataGridEngine.DataSource = Me.DatasetEquip
		Me.DataGridEngine.Dock = System.Windows.Forms.DockStyle.Fill
		Me.DataGridEngine.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridEngine.Location = New System.Drawing.Point(0, 0)
		Me.DataGridEngine.Name = "DataGridEngine"
		Me.DataGridEngine.ParentRowsVisible = False
		Me.DataGridEngine.ReadOnly = True
		Me.DataGridEngine.Size = New System.Drawing.Size(588, 286)
		Me.DataGridEngine.TabIndex = 1
		Me.DataGridEngine.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
		Me.DataGridEngine.TabStop = False
		'
		'DatasetEquip
		'
		Me.DatasetEquip.DataSetName = "DatasetEquip"
		Me.DatasetEquip.Locale = New System.Globalization.CultureInfo("ja-JP")
		'
		'DataGridTableStyle1
		'
		Me.DataGridTableStyle1.DataGrid = Me.DataGridEngine
		Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn7, Me.DataGridTextBoxColumn8})
		Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle1.MappingName = "Engine"
		Me.DataGridTableStyle1.ReadOnly = True
		'
		'DataGridTextBoxColumn1
		'
		Me.DataGridTextBoxColumn1.Format = ""
		Me.DataGridTextBoxColumn1.FormatInfo = Nothing
		Me.DataGridTextBoxColumn1.HeaderText = "Name"
		Me.DataGridTextBoxColumn1.MappingName = "Name"
		Me.DataGridTextBoxColumn1.Width = 125
		'
		'DataGridTextBoxColumn2
		'
		Me.DataGridTextBoxColumn2.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn2.Format = ""
		Me.DataGridTextBoxColumn2.FormatInfo = Nothing
		Me.DataGridTextBoxColumn2.HeaderText = "TechLv"
		Me.DataGridTextBoxColumn2.MappingName = "TechLv"
		Me.DataGridTextBoxColumn2.Width = 50
		'
		'DataGridTextBoxColumn3
		'
		Me.DataGridTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn3.Format = ""
		Me.DataGridTextBoxColumn3.FormatInfo = Nothing
		Me.DataGridTextBoxColumn3.HeaderText = "Health"
		Me.DataGridTextBoxColumn3.MappingName = "Health"
		Me.DataGridTextBoxColumn3.Width = 50
		'
		'DataGridTextBoxColumn4
		'
		Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn4.Format = ""
		Me.DataGridTextBoxColumn4.FormatInfo = Nothing
		Me.DataGridTextBoxColumn4.HeaderText = "Power"
		Me.DataGridTextBoxColumn4.MappingName = "Power"
		Me.DataGridTextBoxColumn4.Width = 50
		'
		'DataGridTextBoxColumn5
		'
		Me.DataGridTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn5.Format = ""
		Me.DataGridTextBoxColumn5.FormatInfo = Nothing
		Me.DataGridTextBoxColumn5.HeaderText = "ENuse"
		Me.DataGridTextBoxColumn5.MappingName = "ENuse"
		Me.DataGridTextBoxColumn5.Width = 40
		'
		'DataGridTextBoxColumn6
		'
		Me.DataGridTextBoxColumn6.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn6.Format = ""
		Me.DataGridTextBoxColumn6.FormatInfo = Nothing
		Me.DataGridTextBoxColumn6.HeaderText = "Weight"
		Me.DataGridTextBoxColumn6.MappingName = "Weight"
		Me.DataGridTextBoxColumn6.Width = 40
		'
		'DataGridTextBoxColumn7
		'
		Me.DataGridTextBoxColumn7.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn7.Format = ""
		Me.DataGridTextBoxColumn7.FormatInfo = Nothing
		Me.DataGridTextBoxColumn7.HeaderText = "Space"
		Me.DataGridTextBoxColumn7.MappingName = "Space"
		Me.DataGridTextBoxColumn7.Width = 40
		'
		'DataGridTextBoxColumn8
		'
		Me.DataGridTextBoxColumn8.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn8.Format = ""
		Me.DataGridTextBoxColumn8.FormatInfo = Nothing
		Me.DataGridTextBoxColumn8.HeaderText = "Comp"
		Me.DataGridTextBoxColumn8.MappingName = "Comp"
		Me.DataGridTextBoxColumn8.Width = 40
		'
		'TabPower
		'
		Me.TabPower.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridPower})
		Me.TabPower.Location = New System.Drawing.Point(4, 21)
		Me.TabPower.Name = "TabPower"
		Me.TabPower.Size = New System.Drawing.Size(588, 286)
		Me.TabPower.TabIndex = 3
		Me.TabPower.Text = "Power"
		Me.TabPower.Visible = False
		'
		'DataGridPower
		'
		Me.DataGridPower.CaptionVisible = False
		Me.DataGridPower.DataMember = ""
		Me.DataGridPower.DataSource = Me.DatasetEquip
		Me.DataGridPower.Dock = System.Windows.Forms.DockStyle.Fill
		Me.DataGridPower.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridPower.Location = New System.Drawing.Point(0, 0)
		Me.DataGridPower.Name = "DataGridPower"
		Me.DataGridPower.ParentRowsVisible = False
		Me.DataGridPower.ReadOnly = True
		Me.DataGridPower.Size = New System.Drawing.Size(588, 286)
		Me.DataGridPower.TabIndex = 2
		Me.DataGridPower.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle3})
		Me.DataGridPower.TabStop = False
		'
		'DataGridTableStyle3
		'
		Me.DataGridTableStyle3.DataGrid = Me.DataGridPower
		Me.DataGridTableStyle3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn9, Me.DataGridTextBoxColumn10, Me.DataGridTextBoxColumn11, Me.DataGridTextBoxColumn12, Me.DataGridTextBoxColumn71, Me.DataGridTextBoxColumn13, Me.DataGridTextBoxColumn14, Me.DataGridTextBoxColumn15})
		Me.DataGridTableStyle3.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle3.MappingName = "Power"
		Me.DataGridTableStyle3.ReadOnly = True
		'
		'DataGridTextBoxColumn9
		'
		Me.DataGridTextBoxColumn9.Format = ""
		Me.DataGridTextBoxColumn9.FormatInfo = Nothing
		Me.DataGridTextBoxColumn9.HeaderText = "Name"
		Me.DataGridTextBoxColumn9.MappingName = "Name"
		Me.DataGridTextBoxColumn9.Width = 125
		'
		'DataGridTextBoxColumn10
		'
		Me.DataGridTextBoxColumn10.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn10.Format = ""
		Me.DataGridTextBoxColumn10.FormatInfo = Nothing
		Me.DataGridTextBoxColumn10.HeaderText = "TechLv"
		Me.DataGridTextBoxColumn10.MappingName = "TechLv"
		Me.DataGridTextBoxColumn10.Width = 50
		'
		'DataGridTextBoxColumn11
		'
		Me.DataGridTextBoxColumn11.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn11.Format = ""
		Me.DataGridTextBoxColumn11.FormatInfo = Nothing
		Me.DataGridTextBoxColumn11.HeaderText = "MaxEN"
		Me.DataGridTextBoxColumn11.MappingName = "MaxEN"
		Me.DataGridTextBoxColumn11.Width = 50
		'
		'DataGridTextBoxColumn12
		'
		Me.DataGridTextBoxColumn12.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn12.Format = ""
		Me.DataGridTextBoxColumn12.FormatInfo = Nothing
		Me.DataGridTextBoxColumn12.HeaderText = "ENregen"
		Me.DataGridTextBoxColumn12.MappingName = "ENregen"
		Me.DataGridTextBoxColumn12.Width = 50
		'
		'DataGridTextBoxColumn71
		'
		Me.DataGridTextBoxColumn71.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.DataGridTextBoxColumn71.Format = ""
		Me.DataGridTextBoxColumn71.FormatInfo = Nothing
		Me.DataGridTextBoxColumn71.HeaderText = "Source"
		Me.DataGridTextBoxColumn71.MappingName = "Source"
		Me.DataGridTextBoxColumn71.Width = 60
		'
		'DataGridTextBoxColumn13
		'
		Me.DataGridTextBoxColumn13.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn13.Format = ""
		Me.DataGridTextBoxColumn13.FormatInfo = Nothing
		Me.DataGridTextBoxColumn13.HeaderText = "Weight"
		Me.DataGridTextBoxColumn13.MappingName = "Weight"
		Me.DataGridTextBoxColumn13.Width = 40
		'
		'DataGridTextBoxColumn14
		'
		Me.DataGridTextBoxColumn14.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn14.Format = ""
		Me.DataGridTextBoxColumn14.FormatInfo = Nothing
		Me.DataGridTextBoxColumn14.HeaderText = "Space"
		Me.DataGridTextBoxColumn14.MappingName = "Space"
		Me.DataGridTextBoxColumn14.Width = 40
		'
		'DataGridTextBoxColumn15
		'
		Me.DataGridTextBoxColumn15.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn15.Format = ""
		Me.DataGridTextBoxColumn15.FormatInfo = Nothing
		Me.DataGridTextBoxColumn15.HeaderText = "Comp"
		Me.DataGridTextBoxColumn15.MappingName = "Comp"
		Me.DataGridTextBoxColumn15.Width = 40
		'
		'TabComp
		'
		Me.TabComp.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridComp})
		Me.TabComp.Location = New System.Drawing.Point(4, 21)
		Me.TabComp.Name = "TabComp"
		Me.TabComp.Size = New System.Drawing.Size(588, 286)
		Me.TabComp.TabIndex = 1
		Me.TabComp.Text = "Computer"
		Me.TabComp.Visible = False
		'
		'DataGridComp
		'
		Me.DataGridComp.CaptionVisible = False
		Me.DataGridComp.DataMember = ""
		Me.DataGridComp.DataSource = Me.DatasetEquip
		Me.DataGridComp.Dock = System.Windows.Forms.DockStyle.Fill
		Me.DataGridComp.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridComp.Location = New System.Drawing.Point(0, 0)
		Me.DataGridComp.Name = "DataGridComp"
		Me.DataGridComp.ParentRowsVisible = False
		Me.DataGridComp.ReadOnly = True
		Me.DataGridComp.Size = New System.Drawing.Size(588, 286)
		Me.DataGridComp.TabIndex = 3
		Me.DataGridComp.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle2})
		Me.DataGridComp.TabStop = False
		'
		'DataGridTableStyle2
		'
		Me.DataGridTableStyle2.DataGrid = Me.DataGridComp
		Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn16, Me.DataGridTextBoxColumn17, Me.DataGridTextBoxColumn18, Me.DataGridTextBoxColumn19, Me.DataGridTextBoxColumn20, Me.DataGridTextBoxColumn21, Me.DataGridTextBoxColumn22, Me.DataGridTextBoxColumn23})
		Me.DataGridTableStyle2.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle2.MappingName = "Comp"
		Me.DataGridTableStyle2.ReadOnly = True
		'
		'DataGridTextBoxColumn16
		'
		Me.DataGridTextBoxColumn16.Format = ""
		Me.DataGridTextBoxColumn16.FormatInfo = Nothing
		Me.DataGridTextBoxColumn16.HeaderText = "Name"
		Me.DataGridTextBoxColumn16.MappingName = "Name"
		Me.DataGridTextBoxColumn16.Width = 125
		'
		'DataGridTextBoxColumn17
		'
		Me.DataGridTextBoxColumn17.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn17.Format = ""
		Me.DataGridTextBoxColumn17.FormatInfo = Nothing
		Me.DataGridTextBoxColumn17.HeaderText = "TechLv"
		Me.DataGridTextBoxColumn17.MappingName = "TechLv"
		Me.DataGridTextBoxColumn17.Width = 50
		'
		'DataGridTextBoxColumn18
		'
		Me.DataGridTextBoxColumn18.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn18.Format = ""
		Me.DataGridTextBoxColumn18.FormatInfo = Nothing
		Me.DataGridTextBoxColumn18.HeaderText = "MaxComp"
		Me.DataGridTextBoxColumn18.MappingName = "MaxComp"
		Me.DataGridTextBoxColumn18.Width = 50
		'
		'DataGridTextBoxColumn19
		'
		Me.DataGridTextBoxColumn19.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn19.Format = ""
		Me.DataGridTextBoxColumn19.FormatInfo = Nothing
		Me.DataGridTextBoxColumn19.HeaderText = "XPbonus"
		Me.DataGridTextBoxColumn19.MappingName = "XPbonus"
		Me.DataGridTextBoxColumn19.Width = 50
		'
		'DataGridTextBoxColumn20
		'
		Me.DataGridTextBoxColumn20.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn20.Format = ""
		Me.DataGridTextBoxColumn20.FormatInfo = Nothing
		Me.DataGridTextBoxColumn20.HeaderText = "ENuse"
		Me.DataGridTextBoxColumn20.MappingName = "ENuse"
		Me.DataGridTextBoxColumn20.Width = 40
		'
		'DataGridTextBoxColumn21
		'
		Me.DataGridTextBoxColumn21.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn21.Format = ""
		Me.DataGridTextBoxColumn21.FormatInfo = Nothing
		Me.DataGridTextBoxColumn21.HeaderText = "Weight"
		Me.DataGridTextBoxColumn21.MappingName = "Weight"
		Me.DataGridTextBoxColumn21.Width = 40
		'
		'DataGridTextBoxColumn22
		'
		Me.DataGridTextBoxColumn22.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn22.Format = ""
		Me.DataGridTextBoxColumn22.FormatInfo = Nothing
		Me.DataGridTextBoxColumn22.HeaderText = "Space"
		Me.DataGridTextBoxColumn22.MappingName = "Space"
		Me.DataGridTextBoxColumn22.Width = 40
		'
		'DataGridTextBoxColumn23
		'
		Me.DataGridTextBoxColumn23.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn23.Format = ""
		Me.DataGridTextBoxColumn23.FormatInfo = Nothing
		Me.DataGridTextBoxColumn23.HeaderText = "Comp"
		Me.DataGridTextBoxColumn23.MappingName = "Comp"
		Me.DataGridTextBoxColumn23.Width = 40
		'
		'TabWeapon
		'
		Me.TabWeapon.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridWeapon})
		Me.TabWeapon.Location = New System.Drawing.Point(4, 21)
		Me.TabWeapon.Name = "TabWeapon"
		Me.TabWeapon.Size = New System.Drawing.Size(588, 286)
		Me.TabWeapon.TabIndex = 2
		Me.TabWeapon.Text = "Weapon"
		Me.TabWeapon.Visible = False
		'
		'DataGridWeapon
		'
		Me.DataGridWeapon.CaptionVisible = False
		Me.DataGridWeapon.DataMember = ""
		Me.DataGridWeapon.DataSource = Me.DatasetEquip
		Me.DataGridWeapon.Dock = System.Windows.Forms.DockStyle.Fill
		Me.DataGridWeapon.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridWeapon.Location = New System.Drawing.Point(0, 0)
		Me.DataGridWeapon.Name = "DataGridWeapon"
		Me.DataGridWeapon.ParentRowsVisible = False
		Me.DataGridWeapon.ReadOnly = True
		Me.DataGridWeapon.Size = New System.Drawing.Size(588, 286)
		Me.DataGridWeapon.TabIndex = 4
		Me.DataGridWeapon.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle4})
		Me.DataGridWeapon.TabStop = False
		'
		'DataGridTableStyle4
		'
		Me.DataGridTableStyle4.DataGrid = Me.DataGridWeapon
		Me.DataGridTableStyle4.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn24, Me.DataGridTextBoxColumn25, Me.DataGridTextBoxColumn26, Me.DataGridTextBoxColumn27, Me.DataGridTextBoxColumn28, Me.DataGridTextBoxColumn29, Me.DataGridTextBoxColumn30, Me.DataGridTextBoxColumn31, Me.DataGridTextBoxColumn32, Me.DataGridTextBoxColumn33, Me.DataGridTextBoxColumn34, Me.DataGridTextBoxColumn35})
		Me.DataGridTableStyle4.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle4.MappingName = "Weapon"
		Me.DataGridTableStyle4.ReadOnly = True
		'
		'DataGridTextBoxColumn24
		'
		Me.DataGridTextBoxColumn24.Format = ""
		Me.DataGridTextBoxColumn24.FormatInfo = Nothing
		Me.DataGridTextBoxColumn24.HeaderText = "Name"
		Me.DataGridTextBoxColumn24.MappingName = "Name"
		Me.DataGridTextBoxColumn24.Width = 125
		'
		'DataGridTextBoxColumn25
		'
		Me.DataGridTextBoxColumn25.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn25.Format = ""
		Me.DataGridTextBoxColumn25.FormatInfo = Nothing
		Me.DataGridTextBoxColumn25.HeaderText = "TechLv"
		Me.DataGridTextBoxColumn25.MappingName = "TechLv"
		Me.DataGridTextBoxColumn25.Width = 50
		'
		'DataGridTextBoxColumn26
		'
		Me.DataGridTextBoxColumn26.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn26.Format = ""
		Me.DataGridTextBoxColumn26.FormatInfo = Nothing
		Me.DataGridTextBoxColumn26.HeaderText = "FP"
		Me.DataGridTextBoxColumn26.MappingName = "FP"
		Me.DataGridTextBoxColumn26.Width = 50
		'
		'DataGridTextBoxColumn27
		'
		Me.DataGridTextBoxColumn27.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn27.Format = ""
		Me.DataGridTextBoxColumn27.FormatInfo = Nothing
		Me.DataGridTextBoxColumn27.HeaderText = "CD"
		Me.DataGridTextBoxColumn27.MappingName = "CD"
		Me.DataGridTextBoxColumn27.Width = 50
		'
		'DataGridTextBoxColumn28
		'
		Me.DataGridTextBoxColumn28.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn28.Format = ""
		Me.DataGridTextBoxColumn28.FormatInfo = Nothing
		Me.DataGridTextBoxColumn28.HeaderText = "FP/s"
		Me.DataGridTextBoxColumn28.MappingName = "FP/s"
		Me.DataGridTextBoxColumn28.Width = 50
		'
		'DataGridTextBoxColumn29
		'
		Me.DataGridTextBoxColumn29.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn29.Format = ""
		Me.DataGridTextBoxColumn29.FormatInfo = Nothing
		Me.DataGridTextBoxColumn29.HeaderText = "Range"
		Me.DataGridTextBoxColumn29.MappingName = "Range"
		Me.DataGridTextBoxColumn29.Width = 50
		'
		'DataGridTextBoxColumn30
		'
		Me.DataGridTextBoxColumn30.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.DataGridTextBoxColumn30.Format = ""
		Me.DataGridTextBoxColumn30.FormatInfo = Nothing
		Me.DataGridTextBoxColumn30.HeaderText = "Target"
		Me.DataGridTextBoxColumn30.MappingName = "Target"
		Me.DataGridTextBoxColumn30.Width = 50
		'
		'DataGridTextBoxColumn31
		'
		Me.DataGridTextBoxColumn31.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.DataGridTextBoxColumn31.Format = ""
		Me.DataGridTextBoxColumn31.FormatInfo = Nothing
		Me.DataGridTextBoxColumn31.HeaderText = "Attrib"
		Me.DataGridTextBoxColumn31.MappingName = "Attrib"
		Me.DataGridTextBoxColumn31.Width = 50
		'
		'DataGridTextBoxColumn32
		'
		Me.DataGridTextBoxColumn32.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn32.Format = ""
		Me.DataGridTextBoxColumn32.FormatInfo = Nothing
		Me.DataGridTextBoxColumn32.HeaderText = "ENuse"
		Me.DataGridTextBoxColumn32.MappingName = "ENuse"
		Me.DataGridTextBoxColumn32.Width = 40
		'
		'DataGridTextBoxColumn33
		'
		Me.DataGridTextBoxColumn33.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn33.Format = ""
		Me.DataGridTextBoxColumn33.FormatInfo = Nothing
		Me.DataGridTextBoxColumn33.HeaderText = "Weight"
		Me.DataGridTextBoxColumn33.MappingName = "Weight"
		Me.DataGridTextBoxColumn33.Width = 40
		'
		'DataGridTextBoxColumn34
		'
		Me.DataGridTextBoxColumn34.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn34.Format = ""
		Me.DataGridTextBoxColumn34.FormatInfo = Nothing
		Me.DataGridTextBoxColumn34.HeaderText = "Space"
		Me.DataGridTextBoxColumn34.MappingName = "Space"
		Me.DataGridTextBoxColumn34.Width = 40
		'
		'DataGridTextBoxColumn35
		'
		Me.DataGridTextBoxColumn35.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn35.Format = ""
		Me.DataGridTextBoxColumn35.FormatInfo = Nothing
		Me.DataGridTextBoxColumn35.HeaderText = "Comp"
		Me.DataGridTextBoxColumn35.MappingName = "Comp"
		Me.DataGridTextBoxColumn35.Width = 40
		'
		'TabArmor
		'
		Me.TabArmor.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridArmor})
		Me.TabArmor.Location = New System.Drawing.Point(4, 21)
		Me.TabArmor.Name = "TabArmor"
		Me.TabArmor.Size = New System.Drawing.Size(588, 286)
		Me.TabArmor.TabIndex = 4
		Me.TabArmor.Text = "Armor"
		Me.TabArmor.Visible = False
		'
		'DataGridArmor
		'
		Me.DataGridArmor.CaptionVisible = False
		Me.DataGridArmor.DataMember = ""
		Me.DataGridArmor.DataSource = Me.DatasetEquip
		Me.DataGridArmor.Dock = System.Windows.Forms.DockStyle.Fill
		Me.DataGridArmor.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridArmor.Location = New System.Drawing.Point(0, 0)
		Me.DataGridArmor.Name = "DataGridArmor"
		Me.DataGridArmor.ReadOnly = True
		Me.DataGridArmor.Size = New System.Drawing.Size(588, 286)
		Me.DataGridArmor.TabIndex = 5
		Me.DataGridArmor.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle5})
		Me.DataGridArmor.TabStop = False
		'
		'DataGridTableStyle5
		'
		Me.DataGridTableStyle5.DataGrid = Me.DataGridArmor
		Me.DataGridTableStyle5.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn36, Me.DataGridTextBoxColumn37, Me.DataGridTextBoxColumn38, Me.DataGridTextBoxColumn39, Me.DataGridTextBoxColumn40, Me.DataGridTextBoxColumn41, Me.DataGridTextBoxColumn42, Me.DataGridTextBoxColumn43, Me.DataGridTextBoxColumn44})
		Me.DataGridTableStyle5.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle5.MappingName = "Armor"
		'
		'DataGridTextBoxColumn36
		'
		Me.DataGridTextBoxColumn36.Format = ""
		Me.DataGridTextBoxColumn36.FormatInfo = Nothing
		Me.DataGridTextBoxColumn36.HeaderText = "Name"
		Me.DataGridTextBoxColumn36.MappingName = "Name"
		Me.DataGridTextBoxColumn36.Width = 125
		'
		'DataGridTextBoxColumn37
		'
		Me.DataGridTextBoxColumn37.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn37.Format = ""
		Me.DataGridTextBoxColumn37.FormatInfo = Nothing
		Me.DataGridTextBoxColumn37.HeaderText = "TechLv"
		Me.DataGridTextBoxColumn37.MappingName = "TechLv"
		Me.DataGridTextBoxColumn37.Width = 50
		'
		'DataGridTextBoxColumn38
		'
		Me.DataGridTextBoxColumn38.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn38.Format = ""
		Me.DataGridTextBoxColumn38.FormatInfo = Nothing
		Me.DataGridTextBoxColumn38.HeaderText = "Health"
		Me.DataGridTextBoxColumn38.MappingName = "Health"
		Me.DataGridTextBoxColumn38.Width = 50
		'
		'DataGridTextBoxColumn39
		'
		Me.DataGridTextBoxColumn39.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn39.Format = ""
		Me.DataGridTextBoxColumn39.FormatInfo = Nothing
		Me.DataGridTextBoxColumn39.HeaderText = "Armor"
		Me.DataGridTextBoxColumn39.MappingName = "Armor"
		Me.DataGridTextBoxColumn39.Width = 50
		'
		'DataGridTextBoxColumn40
		'
		Me.DataGridTextBoxColumn40.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.DataGridTextBoxColumn40.Format = ""
		Me.DataGridTextBoxColumn40.FormatInfo = Nothing
		Me.DataGridTextBoxColumn40.HeaderText = "Attrib"
		Me.DataGridTextBoxColumn40.MappingName = "Attrib"
		Me.DataGridTextBoxColumn40.Width = 125
		'
		'DataGridTextBoxColumn41
		'
		Me.DataGridTextBoxColumn41.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn41.Format = ""
		Me.DataGridTextBoxColumn41.FormatInfo = Nothing
		Me.DataGridTextBoxColumn41.HeaderText = "ENuse"
		Me.DataGridTextBoxColumn41.MappingName = "ENuse"
		Me.DataGridTextBoxColumn41.Width = 40
		'
		'DataGridTextBoxColumn42
		'
		Me.DataGridTextBoxColumn42.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn42.Format = ""
		Me.DataGridTextBoxColumn42.FormatInfo = Nothing
		Me.DataGridTextBoxColumn42.HeaderText = "Weight"
		Me.DataGridTextBoxColumn42.MappingName = "Weight"
		Me.DataGridTextBoxColumn42.Width = 40
		'
		'DataGridTextBoxColumn43
		'
		Me.DataGridTextBoxColumn43.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn43.Format = ""
		Me.DataGridTextBoxColumn43.FormatInfo = Nothing
		Me.DataGridTextBoxColumn43.HeaderText = "Space"
		Me.DataGridTextBoxColumn43.MappingName = "Space"
		Me.DataGridTextBoxColumn43.Width = 40
		'
		'DataGridTextBoxColumn44
		'
		Me.DataGridTextBoxColumn44.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn44.Format = ""
		Me.DataGridTextBoxColumn44.FormatInfo = Nothing
		Me.DataGridTextBoxColumn44.HeaderText = "Comp"
		Me.DataGridTextBoxColumn44.MappingName = "Comp"
		Me.DataGridTextBoxColumn44.Width = 40
		'
		'TabSensor
		'
		Me.TabSensor.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridSensor})
		Me.TabSensor.Location = New System.Drawing.Point(4, 21)
		Me.TabSensor.Name = "TabSensor"
		Me.TabSensor.Size = New System.Drawing.Size(588, 286)
		Me.TabSensor.TabIndex = 5
		Me.TabSensor.Text = "Sensor"
		Me.TabSensor.Visible = False
		'
		'DataGridSensor
		'
		Me.DataGridSensor.CaptionVisible = False
		Me.DataGridSensor.DataMember = ""
		Me.DataGridSensor.DataSource = Me.DatasetEquip
		Me.DataGridSensor.Dock = System.Windows.Forms.DockStyle.Fill
		Me.DataGridSensor.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridSensor.Location = New System.Drawing.Point(0, 0)
		Me.DataGridSensor.Name = "DataGridSensor"
		Me.DataGridSensor.ReadOnly = True
		Me.DataGridSensor.Size = New System.Drawing.Size(588, 286)
		Me.DataGridSensor.TabIndex = 6
		Me.DataGridSensor.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle6})
		Me.DataGridSensor.TabStop = False
		'
		'DataGridTableStyle6
		'
		Me.DataGridTableStyle6.DataGrid = Me.DataGridSensor
		Me.DataGridTableStyle6.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn45, Me.DataGridTextBoxColumn46, Me.DataGridTextBoxColumn47, Me.DataGridTextBoxColumn48, Me.DataGridTextBoxColumn49, Me.DataGridTextBoxColumn50, Me.DataGridTextBoxColumn51, Me.DataGridTextBoxColumn52})
		Me.DataGridTableStyle6.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle6.MappingName = "Sensor"
		Me.DataGridTableStyle6.ReadOnly = True
		'
		'DataGridTextBoxColumn45
		'
		Me.DataGridTextBoxColumn45.Format = ""
		Me.DataGridTextBoxColumn45.FormatInfo = Nothing
		Me.DataGridTextBoxColumn45.HeaderText = "Name"
		Me.DataGridTextBoxColumn45.MappingName = "Name"
		Me.DataGridTextBoxColumn45.Width = 125
		'
		'DataGridTextBoxColumn46
		'
		Me.DataGridTextBoxColumn46.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn46.Format = ""
		Me.DataGridTextBoxColumn46.FormatInfo = Nothing
		Me.DataGridTextBoxColumn46.HeaderText = "TechLv"
		Me.DataGridTextBoxColumn46.MappingName = "TechLv"
		Me.DataGridTextBoxColumn46.Width = 50
		'
		'DataGridTextBoxColumn47
		'
		Me.DataGridTextBoxColumn47.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn47.Format = ""
		Me.DataGridTextBoxColumn47.FormatInfo = Nothing
		Me.DataGridTextBoxColumn47.HeaderText = "Range"
		Me.DataGridTextBoxColumn47.MappingName = "Range"
		Me.DataGridTextBoxColumn47.Width = 50
		'
		'DataGridTextBoxColumn48
		'
		Me.DataGridTextBoxColumn48.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.DataGridTextBoxColumn48.Format = ""
		Me.DataGridTextBoxColumn48.FormatInfo = Nothing
		Me.DataGridTextBoxColumn48.HeaderText = "View"
		Me.DataGridTextBoxColumn48.MappingName = "View"
		Me.DataGridTextBoxColumn48.Width = 50
		'
		'DataGridTextBoxColumn49
		'
		Me.DataGridTextBoxColumn49.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn49.Format = ""
		Me.DataGridTextBoxColumn49.FormatInfo = Nothing
		Me.DataGridTextBoxColumn49.HeaderText = "ENuse"
		Me.DataGridTextBoxColumn49.MappingName = "ENuse"
		Me.DataGridTextBoxColumn49.Width = 40
		'
		'DataGridTextBoxColumn50
		'
		Me.DataGridTextBoxColumn50.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn50.Format = ""
		Me.DataGridTextBoxColumn50.FormatInfo = Nothing
		Me.DataGridTextBoxColumn50.HeaderText = "Weight"
		Me.DataGridTextBoxColumn50.MappingName = "Weight"
		Me.DataGridTextBoxColumn50.Width = 40
		'
		'DataGridTextBoxColumn51
		'
		Me.DataGridTextBoxColumn51.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn51.Format = ""
		Me.DataGridTextBoxColumn51.FormatInfo = Nothing
		Me.DataGridTextBoxColumn51.HeaderText = "Space"
		Me.DataGridTextBoxColumn51.MappingName = "Space"
		Me.DataGridTextBoxColumn51.Width = 40
		'
		'DataGridTextBoxColumn52
		'
		Me.DataGridTextBoxColumn52.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn52.Format = ""
		Me.DataGridTextBoxColumn52.FormatInfo = Nothing
		Me.DataGridTextBoxColumn52.HeaderText = "Comp"
		Me.DataGridTextBoxColumn52.MappingName = "Comp"
		Me.DataGridTextBoxColumn52.Width = 40
		'
		'TabMisc1
		'
		Me.TabMisc1.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridMisc1})
		Me.TabMisc1.Location = New System.Drawing.Point(4, 21)
		Me.TabMisc1.Name = "TabMisc1"
		Me.TabMisc1.Size = New System.Drawing.Size(588, 286)
		Me.TabMisc1.TabIndex = 6
		Me.TabMisc1.Text = "Misc1"
		Me.TabMisc1.Visible = False
		'
		'DataGridMisc1
		'
		Me.DataGridMisc1.CaptionVisible = False
		Me.DataGridMisc1.DataMember = ""
		Me.DataGridMisc1.DataSource = Me.DatasetEquip
		Me.DataGridMisc1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.DataGridMisc1.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridMisc1.Location = New System.Drawing.Point(0, 0)
		Me.DataGridMisc1.Name = "DataGridMisc1"
		Me.DataGridMisc1.ReadOnly = True
		Me.DataGridMisc1.Size = New System.Drawing.Size(588, 286)
		Me.DataGridMisc1.TabIndex = 7
		Me.DataGridMisc1.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle7})
		Me.DataGridMisc1.TabStop = False
		'
		'DataGridTableStyle7
		'
		Me.DataGridTableStyle7.DataGrid = Me.DataGridMisc1
		Me.DataGridTableStyle7.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn53, Me.DataGridTextBoxColumn54, Me.DataGridTextBoxColumn55, Me.DataGridTextBoxColumn56, Me.DataGridTextBoxColumn57, Me.DataGridTextBoxColumn58, Me.DataGridTextBoxColumn59, Me.DataGridTextBoxColumn60, Me.DataGridTextBoxColumn61})
		Me.DataGridTableStyle7.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle7.MappingName = "Misc1"
		Me.DataGridTableStyle7.ReadOnly = True
		'
		'DataGridTextBoxColumn53
		'
		Me.DataGridTextBoxColumn53.Format = ""
		Me.DataGridTextBoxColumn53.FormatInfo = Nothing
		Me.DataGridTextBoxColumn53.HeaderText = "Name"
		Me.DataGridTextBoxColumn53.MappingName = "Name"
		Me.DataGridTextBoxColumn53.Width = 125
		'
		'DataGridTextBoxColumn54
		'
		Me.DataGridTextBoxColumn54.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn54.Format = ""
		Me.DataGridTextBoxColumn54.FormatInfo = Nothing
		Me.DataGridTextBoxColumn54.HeaderText = "TechLv"
		Me.DataGridTextBoxColumn54.MappingName = "TechLv"
		Me.DataGridTextBoxColumn54.Width = 50
		'
		'DataGridTextBoxColumn55
		'
		Me.DataGridTextBoxColumn55.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.DataGridTextBoxColumn55.Format = ""
		Me.DataGridTextBoxColumn55.FormatInfo = Nothing
		Me.DataGridTextBoxColumn55.HeaderText = "Type"
		Me.DataGridTextBoxColumn55.MappingName = "Type"
		Me.DataGridTextBoxColumn55.Width = 145
		'
		'DataGridTextBoxColumn56
		'
		Me.DataGridTextBoxColumn56.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn56.Format = ""
		Me.DataGridTextBoxColumn56.FormatInfo = Nothing
		Me.DataGridTextBoxColumn56.HeaderText = "Effect"
		Me.DataGridTextBoxColumn56.MappingName = "Effect"
		Me.DataGridTextBoxColumn56.Width = 50
		'
		'DataGridTextBoxColumn57
		'
		Me.DataGridTextBoxColumn57.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn57.Format = ""
		Me.DataGridTextBoxColumn57.FormatInfo = Nothing
		Me.DataGridTextBoxColumn57.HeaderText = "ENuse"
		Me.DataGridTextBoxColumn57.MappingName = "ENuse"
		Me.DataGridTextBoxColumn57.Width = 40
		'
		'DataGridTextBoxColumn58
		'
		Me.DataGridTextBoxColumn58.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn58.Format = ""
		Me.DataGridTextBoxColumn58.FormatInfo = Nothing
		Me.DataGridTextBoxColumn58.HeaderText = "Weight"
		Me.DataGridTextBoxColumn58.MappingName = "Weight"
		Me.DataGridTextBoxColumn58.Width = 40
		'
		'DataGridTextBoxColumn59
		'
		Me.DataGridTextBoxColumn59.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn59.Format = ""
		Me.DataGridTextBoxColumn59.FormatInfo = Nothing
		Me.DataGridTextBoxColumn59.HeaderText = "Space"
		Me.DataGridTextBoxColumn59.MappingName = "Space"
		Me.DataGridTextBoxColumn59.Width = 40
		'
		'DataGridTextBoxColumn60
		'
		Me.DataGridTextBoxColumn60.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn60.Format = ""
		Me.DataGridTextBoxColumn60.FormatInfo = Nothing
		Me.DataGridTextBoxColumn60.HeaderText = "Comp"
		Me.DataGridTextBoxColumn60.MappingName = "Comp"
		Me.DataGridTextBoxColumn60.Width = 40
		'
		'DataGridTextBoxColumn61
		'
		Me.DataGridTextBoxColumn61.Format = ""
		Me.DataGridTextBoxColumn61.FormatInfo = Nothing
		Me.DataGridTextBoxColumn61.HeaderText = "Note"
		Me.DataGridTextBoxColumn61.MappingName = "Note"
		Me.DataGridTextBoxColumn61.Width = 120
		'
		'TabMisc2
		'
		Me.TabMisc2.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridMisc2})
		Me.TabMisc2.Location = New System.Drawing.Point(4, 21)
		Me.TabMisc2.Name = "TabMisc2"
		Me.TabMisc2.Size = New System.Drawing.Size(588, 286)
		Me.TabMisc2.TabIndex = 7
		Me.TabMisc2.Text = "Misc2"
		Me.TabMisc2.Visible = False
		'
		'DataGridMisc2
		'
		Me.DataGridMisc2.CaptionVisible = False
		Me.DataGridMisc2.DataMember = ""
		Me.DataGridMisc2.DataSource = Me.DatasetEquip
		Me.DataGridMisc2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.DataGridMisc2.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridMisc2.Location = New System.Drawing.Point(0, 0)
		Me.DataGridMisc2.Name = "DataGridMisc2"
		Me.DataGridMisc2.ReadOnly = True
		Me.DataGridMisc2.Size = New System.Drawing.Size(588, 286)
		Me.DataGridMisc2.TabIndex = 8
		Me.DataGridMisc2.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle8})
		Me.DataGridMisc2.TabStop = False
		'
		'DataGridTableStyle8
		'
		Me.DataGridTableStyle8.DataGrid = Me.DataGridMisc2
		Me.DataGridTableStyle8.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn62, Me.DataGridTextBoxColumn63, Me.DataGridTextBoxColumn64, Me.DataGridTextBoxColumn65, Me.DataGridTextBoxColumn66, Me.DataGridTextBoxColumn67, Me.DataGridTextBoxColumn68, Me.DataGridTextBoxColumn69, Me.DataGridTextBoxColumn70})
		Me.DataGridTableStyle8.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle8.MappingName = "Misc2"
		Me.DataGridTableStyle8.ReadOnly = True
		'
		'DataGridTextBoxColumn62
		'
		Me.DataGridTextBoxColumn62.Format = ""
		Me.DataGridTextBoxColumn62.FormatInfo = Nothing
		Me.DataGridTextBoxColumn62.HeaderText = "Name"
		Me.DataGridTextBoxColumn62.MappingName = "Name"
		Me.DataGridTextBoxColumn62.Width = 125
		'
		'DataGridTextBoxColumn63
		'
		Me.DataGridTextBoxColumn63.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn63.Format = ""
		Me.DataGridTextBoxColumn63.FormatInfo = Nothing
		Me.DataGridTextBoxColumn63.HeaderText = "TechLv"
		Me.DataGridTextBoxColumn63.MappingName = "TechLv"
		Me.DataGridTextBoxColumn63.Width = 50
		'
		'DataGridTextBoxColumn64
		'
		Me.DataGridTextBoxColumn64.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.DataGridTextBoxColumn64.Format = ""
		Me.DataGridTextBoxColumn64.FormatInfo = Nothing
		Me.DataGridTextBoxColumn64.HeaderText = "Type"
		Me.DataGridTextBoxColumn64.MappingName = "Type"
		Me.DataGridTextBoxColumn64.Width = 145
		'
		'DataGridTextBoxColumn65
		'
		Me.DataGridTextBoxColumn65.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn65.Format = ""
		Me.DataGridTextBoxColumn65.FormatInfo = Nothing
		Me.DataGridTextBoxColumn65.HeaderText = "Effect"
		Me.DataGridTextBoxColumn65.MappingName = "Effect"
		Me.DataGridTextBoxColumn65.Width = 50
		'
		'DataGridTextBoxColumn66
		'
		Me.DataGridTextBoxColumn66.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn66.Format = ""
		Me.DataGridTextBoxColumn66.FormatInfo = Nothing
		Me.DataGridTextBoxColumn66.HeaderText = "ENuse"
		Me.DataGridTextBoxColumn66.MappingName = "ENuse"
		Me.DataGridTextBoxColumn66.Width = 40
		'
		'DataGridTextBoxColumn67
		'
		Me.DataGridTextBoxColumn67.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn67.Format = ""
		Me.DataGridTextBoxColumn67.FormatInfo = Nothing
		Me.DataGridTextBoxColumn67.HeaderText = "Weight"
		Me.DataGridTextBoxColumn67.MappingName = "Weight"
		Me.DataGridTextBoxColumn67.Width = 40
		'
		'DataGridTextBoxColumn68
		'
		Me.DataGridTextBoxColumn68.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn68.Format = ""
		Me.DataGridTextBoxColumn68.FormatInfo = Nothing
		Me.DataGridTextBoxColumn68.HeaderText = "Space"
		Me.DataGridTextBoxColumn68.MappingName = "Space"
		Me.DataGridTextBoxColumn68.Width = 40
		'
		'DataGridTextBoxColumn69
		'
		Me.DataGridTextBoxColumn69.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn69.Format = ""
		Me.DataGridTextBoxColumn69.FormatInfo = Nothing
		Me.DataGridTextBoxColumn69.HeaderText = "Comp"
		Me.DataGridTextBoxColumn69.MappingName = "Comp"
		Me.DataGridTextBoxColumn69.Width = 40
		'
		'DataGridTextBoxColumn70
		'
		Me.DataGridTextBoxColumn70.Format = ""
		Me.DataGridTextBoxColumn70.FormatInfo = Nothing
		Me.DataGridTextBoxColumn70.HeaderText = "Note"
		Me.DataGridTextBoxColumn70.MappingName = "Note"
		Me.DataGridTextBoxColumn70.Width = 120
		'
		'BoxEquip
		'
		Me.BoxEquip.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButtonUnEquipMisc2, Me.ButtonUnEquipMisc1, Me.ButtonUnEquipSensor, Me.ButtonUnEquipArmor, Me.ButtonUnEquipComp, Me.ButtonUnEquipWeapon, Me.ButtonUnEquipPower, Me.ButtonUnEquipEngine, Me.LabelMisc2Name, Me.LabelMisc1Name, Me.LabelSensorName, Me.LabelArmorName, Me.LabelCompName, Me.LabelWeaponName, Me.LabelPowerName, Me.LabelEngineName, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label58, Me.Label59, Me.Label60, Me.Label61})
		Me.BoxEquip.Location = New System.Drawing.Point(392, 0)
		Me.BoxEquip.Name = "BoxEquip"
		Me.BoxEquip.Size = New System.Drawing.Size(280, 148)
		Me.BoxEquip.TabIndex = 4
		Me.BoxEquip.TabStop = False
		Me.BoxEquip.Text = "Unit Equipment"
		'
		'ButtonUnEquipMisc2
		'
		Me.ButtonUnEquipMisc2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
		Me.ButtonUnEquipMisc2.Location = New System.Drawing.Point(216, 126)
		Me.ButtonUnEquipMisc2.Name = "ButtonUnEquipMisc2"
		Me.ButtonUnEquipMisc2.Size = New System.Drawing.Size(56, 16)
		Me.ButtonUnEquipMisc2.TabIndex = 29
		Me.ButtonUnEquipMisc2.TabStop = False
		Me.ButtonUnEquipMisc2.Text = "remove"
		'
		'ButtonUnEquipMisc1
		'
		Me.ButtonUnEquipMisc1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
		Me.ButtonUnEquipMisc1.Location = New System.Drawing.Point(216, 110)
		Me.ButtonUnEquipMisc1.Name = "ButtonUnEquipMisc1"
		Me.ButtonUnEquipMisc1.Size = New System.Drawing.Size(56, 16)
		Me.ButtonUnEquipMisc1.TabIndex = 28
		Me.ButtonUnEquipMisc1.TabStop = False
		Me.ButtonUnEquipMisc1.Text = "remove"
		'
		'ButtonUnEquipSensor
		'
		Me.ButtonUnEquipSensor.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
		Me.ButtonUnEquipSensor.Location = New System.Drawing.Point(216, 94)
		Me.ButtonUnEquipSensor.Name = "ButtonUnEquipSensor"
		Me.ButtonUnEquipSensor.Size = New System.Drawing.Size(56, 16)
		Me.ButtonUnEquipSensor.TabIndex = 27
		Me.ButtonUnEquipSensor.TabStop = False
		Me.ButtonUnEquipSensor.Text = "remove"
		'
		'ButtonUnEquipArmor
		'
		Me.ButtonUnEquipArmor.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
		Me.ButtonUnEquipArmor.Location = New System.Drawing.Point(216, 78)
		Me.ButtonUnEquipArmor.Name = "ButtonUnEquipArmor"
		Me.ButtonUnEquipArmor.Size = New System.Drawing.Size(56, 16)
		Me.ButtonUnEquipArmor.TabIndex = 26
		Me.ButtonUnEquipArmor.TabStop = False
		Me.ButtonUnEquipArmor.Text = "remove"
		'
		'ButtonUnEquipComp
		'
		Me.ButtonUnEquipComp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
		Me.ButtonUnEquipComp.Location = New System.Drawing.Point(216, 46)
		Me.ButtonUnEquipComp.Name = "ButtonUnEquipComp"
		Me.ButtonUnEquipComp.Size = New System.Drawing.Size(56, 16)
		Me.ButtonUnEquipComp.TabIndex = 25
		Me.ButtonUnEquipComp.TabStop = False
		Me.ButtonUnEquipComp.Text = "remove"
		'
		'ButtonUnEquipWeapon
		'
		Me.ButtonUnEquipWeapon.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
		Me.ButtonUnEquipWeapon.Location = New System.Drawing.Point(216, 62)
		Me.ButtonUnEquipWeapon.Name = "ButtonUnEquipWeapon"
		Me.ButtonUnEquipWeapon.Size = New System.Drawing.Size(56, 16)
		Me.ButtonUnEquipWeapon.TabIndex = 24
		Me.ButtonUnEquipWeapon.TabStop = False
		Me.ButtonUnEquipWeapon.Text = "remove"
		'
		'ButtonUnEquipPower
		'
		Me.ButtonUnEquipPower.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
		Me.ButtonUnEquipPower.Location = New System.Drawing.Point(216, 30)
		Me.ButtonUnEquipPower.Name = "ButtonUnEquipPower"
		Me.ButtonUnEquipPower.Size = New System.Drawing.Size(56, 16)
		Me.ButtonUnEquipPower.TabIndex = 23
		Me.ButtonUnEquipPower.TabStop = False
		Me.ButtonUnEquipPower.Text = "remove"
		'
		'ButtonUnEquipEngine
		'
		Me.ButtonUnEquipEngine.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
		Me.ButtonUnEquipEngine.Location = New System.Drawing.Point(216, 14)
		Me.ButtonUnEquipEngine.Name = "ButtonUnEquipEngine"
		Me.ButtonUnEquipEngine.Size = New System.Drawing.Size(56, 16)
		Me.ButtonUnEquipEngine.TabIndex = 22
		Me.ButtonUnEquipEngine.TabStop = False
		Me.ButtonUnEquipEngine.Text = "remove"
		'
		'LabelMisc2Name
		'
		Me.LabelMisc2Name.Location = New System.Drawing.Point(80, 128)
		Me.LabelMisc2Name.Name = "LabelMisc2Name"
		Me.LabelMisc2Name.Size = New System.Drawing.Size(128, 16)
		Me.LabelMisc2Name.TabIndex = 21
		Me.LabelMisc2Name.Text = "Empty"
		Me.LabelMisc2Name.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelMisc1Name
		'
		Me.LabelMisc1Name.Location = New System.Drawing.Point(80, 112)
		Me.LabelMisc1Name.Name = "LabelMisc1Name"
		Me.LabelMisc1Name.Size = New System.Drawing.Size(128, 16)
		Me.LabelMisc1Name.TabIndex = 20
		Me.LabelMisc1Name.Text = "Empty"
		Me.LabelMisc1Name.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelSensorName
		'
		Me.LabelSensorName.Location = New System.Drawing.Point(80, 96)
		Me.LabelSensorName.Name = "LabelSensorName"
		Me.LabelSensorName.Size = New System.Drawing.Size(128, 16)
		Me.LabelSensorName.TabIndex = 19
		Me.LabelSensorName.Text = "Empty"
		Me.LabelSensorName.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelArmorName
		'
		Me.LabelArmorName.Location = New System.Drawing.Point(80, 80)
		Me.LabelArmorName.Name = "LabelArmorName"
		Me.LabelArmorName.Size = New System.Drawing.Size(128, 16)
		Me.LabelArmorName.TabIndex = 18
		Me.LabelArmorName.Text = "Empty"
		Me.LabelArmorName.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelCompName
		'
		Me.LabelCompName.Location = New System.Drawing.Point(80, 48)
		Me.LabelCompName.Name = "LabelCompName"
		Me.LabelCompName.Size = New System.Drawing.Size(128, 16)
		Me.LabelCompName.TabIndex = 17
		Me.LabelCompName.Text = "Empty"
		Me.LabelCompName.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelWeaponName
		'
		Me.LabelWeaponName.Location = New System.Drawing.Point(80, 64)
		Me.LabelWeaponName.Name = "LabelWeaponName"
		Me.LabelWeaponName.Size = New System.Drawing.Size(128, 16)
		Me.LabelWeaponName.TabIndex = 16
		Me.LabelWeaponName.Text = "Empty"
		Me.LabelWeaponName.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelPowerName
		'
		Me.LabelPowerName.Location = New System.Drawing.Point(80, 32)
		Me.LabelPowerName.Name = "LabelPowerName"
		Me.LabelPowerName.Size = New System.Drawing.Size(128, 16)
		Me.LabelPowerName.TabIndex = 15
		Me.LabelPowerName.Text = "Empty"
		Me.LabelPowerName.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelEngineName
		'
		Me.LabelEngineName.Location = New System.Drawing.Point(80, 16)
		Me.LabelEngineName.Name = "LabelEngineName"
		Me.LabelEngineName.Size = New System.Drawing.Size(128, 16)
		Me.LabelEngineName.TabIndex = 14
		Me.LabelEngineName.Text = "Empty"
		Me.LabelEngineName.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label54
		'
		Me.Label54.Location = New System.Drawing.Point(8, 128)
		Me.Label54.Name = "Label54"
		Me.Label54.Size = New System.Drawing.Size(40, 16)
		Me.Label54.TabIndex = 7
		Me.Label54.Text = "Misc2"
		'
		'Label55
		'
		Me.Label55.Location = New System.Drawing.Point(8, 112)
		Me.Label55.Name = "Label55"
		Me.Label55.Size = New System.Drawing.Size(40, 16)
		Me.Label55.TabIndex = 6
		Me.Label55.Text = "Misc1"
		'
		'Label56
		'
		Me.Label56.Location = New System.Drawing.Point(8, 96)
		Me.Label56.Name = "Label56"
		Me.Label56.Size = New System.Drawing.Size(48, 16)
		Me.Label56.TabIndex = 5
		Me.Label56.Text = "Sensor"
		'
		'Label57
		'
		Me.Label57.Location = New System.Drawing.Point(8, 80)
		Me.Label57.Name = "Label57"
		Me.Label57.Size = New System.Drawing.Size(40, 16)
		Me.Label57.TabIndex = 4
		Me.Label57.Text = "Armor"
		'
		'Label58
		'
		Me.Label58.Location = New System.Drawing.Point(8, 48)
		Me.Label58.Name = "Label58"
		Me.Label58.Size = New System.Drawing.Size(56, 16)
		Me.Label58.TabIndex = 3
		Me.Label58.Text = "Computer"
		'
		'Label59
		'
		Me.Label59.Location = New System.Drawing.Point(8, 64)
		Me.Label59.Name = "Label59"
		Me.Label59.Size = New System.Drawing.Size(48, 16)
		Me.Label59.TabIndex = 2
		Me.Label59.Text = "Weapon"
		'
		'Label60
		'
		Me.Label60.Location = New System.Drawing.Point(8, 32)
		Me.Label60.Name = "Label60"
		Me.Label60.Size = New System.Drawing.Size(40, 16)
		Me.Label60.TabIndex = 1
		Me.Label60.Text = "Power"
		'
		'Label61
		'
		Me.Label61.Location = New System.Drawing.Point(8, 16)
		Me.Label61.Name = "Label61"
		Me.Label61.Size = New System.Drawing.Size(40, 16)
		Me.Label61.TabIndex = 0
		Me.Label61.Text = "Engine"
		'
		'TCLS
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.ClientSize = New System.Drawing.Size(804, 493)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel, Me.StatusBar})
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Menu = Me.MainMenu
		Me.Name = "TCLS"
		Me.Text = "TacticalCommanders LaboratorySimulator"
		CType(Me.StatusBarPanelUpdate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.StatusBarPanelFile, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel.ResumeLayout(False)
		Me.BoxStatus.ResumeLayout(False)
		Me.BoxChara.ResumeLayout(False)
		CType(Me.DataEdu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataMech, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataTac, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DataHonor, System.ComponentModel.ISupportInitialize).EndInit()
		Me.BoxUnit.ResumeLayout(False)
		CType(Me.DataLevel, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Tab.ResumeLayout(False)
		Me.TabEngine.ResumeLayout(False)
		CType(Me.DataGridEngine, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.DatasetEquip, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPower.ResumeLayout(False)
		CType(Me.DataGridPower, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabComp.ResumeLayout(False)
		CType(Me.DataGridComp, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabWeapon.ResumeLayout(False)
		CType(Me.DataGridWeapon, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabArmor.ResumeLayout(False)
		CType(Me.DataGridArmor, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabSensor.ResumeLayout(False)
		CType(Me.DataGridSensor, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabMisc1.ResumeLayout(False)
		CType(Me.DataGridMisc1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabMisc2.ResumeLayout(False)
		CType(Me.DataGridMisc2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.BoxEquip.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
