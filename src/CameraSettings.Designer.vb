<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CameraSettings
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CameraSettings))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenEXEOriginalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripOpen100Original = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpen110 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpen120 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpen130 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpen140 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveEXEOriginalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSave100Org = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSave110 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSave120 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSave130 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSave140 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenEXECrackedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripOpenSkidrow1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripOpenReloaded1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RELOADEDToolStripMenuItemRELOADED11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RELOADEDToolStripMenuItemRELOADED12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RELOADEDToolStripMenuItemRELOADED13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RELOADEDToolStripMenuItemRELOADED14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveEXECrackedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSaveRealoaded1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSaveSkidrow1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RELOADEDToolStripMenuItemSAVE11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RELOADEDToolStripMenuItemSave12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RELOADEDToolStripMenuItemSave13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RELOADEDToolStripMenuItemSave14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestorePES2012CameraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupPES2012exeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadmeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PesonlinedeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PescornernetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ModdingwaycomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBoxLongFar = New System.Windows.Forms.TextBox()
        Me.TextBoxLongNear = New System.Windows.Forms.TextBox()
        Me.TextBoxLongHeight = New System.Windows.Forms.TextBox()
        Me.TextBoxMidRangeFar = New System.Windows.Forms.TextBox()
        Me.TextBoxMidRangeNear = New System.Windows.Forms.TextBox()
        Me.TextBoxMidRangeHeight = New System.Windows.Forms.TextBox()
        Me.TextBoxLiveBroadFar = New System.Windows.Forms.TextBox()
        Me.TextBoxLiveBroadNear = New System.Windows.Forms.TextBox()
        Me.TextBoxLiveBroadHeight = New System.Windows.Forms.TextBox()
        Me.TextBoxPlayFar = New System.Windows.Forms.TextBox()
        Me.TextBoxPlayNear = New System.Windows.Forms.TextBox()
        Me.TextBoxPlayHeight = New System.Windows.Forms.TextBox()
        Me.TextBoxVertWideFar = New System.Windows.Forms.TextBox()
        Me.TextBoxVertWideNear = New System.Windows.Forms.TextBox()
        Me.TextBoxVertWideHeight = New System.Windows.Forms.TextBox()
        Me.TextBoxPitchFar = New System.Windows.Forms.TextBox()
        Me.TextBoxPitchNear = New System.Windows.Forms.TextBox()
        Me.TextBoxPitchHeight = New System.Windows.Forms.TextBox()
        Me.TextBoxNormalBlimpFar = New System.Windows.Forms.TextBox()
        Me.TextBoxNormalBlimpNear = New System.Windows.Forms.TextBox()
        Me.TextBoxNormalBlimpHeight = New System.Windows.Forms.TextBox()
        Me.TextBoxNormalWideFar = New System.Windows.Forms.TextBox()
        Me.TextBoxNormalwideNear = New System.Windows.Forms.TextBox()
        Me.TextBoxNormalWideHeight = New System.Windows.Forms.TextBox()
        Me.TextBoxPfad = New System.Windows.Forms.TextBox()
        Me.CheckBoxEXE110org = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEXE110cracked = New System.Windows.Forms.CheckBox()
        Me.GroupBoxCameraTye = New System.Windows.Forms.GroupBox()
        Me.TrackBarModulator = New System.Windows.Forms.TrackBar()
        Me.TrackBarAngle = New System.Windows.Forms.TrackBar()
        Me.TrackBarFar = New System.Windows.Forms.TrackBar()
        Me.TrackBarNear = New System.Windows.Forms.TrackBar()
        Me.TrackBarHigh = New System.Windows.Forms.TrackBar()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownCameraModulator = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoximportPES10 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxCamera = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDownFarSide = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownHeight = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownNearSide = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoximportPES11 = New System.Windows.Forms.CheckBox()
        Me.LabelHight = New System.Windows.Forms.Label()
        Me.LabelNear = New System.Windows.Forms.Label()
        Me.LabelFar = New System.Windows.Forms.Label()
        Me.LabelCameraAngel = New System.Windows.Forms.Label()
        Me.NumericUpDownCameraAngel = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxHiddenCameras = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSetAngel = New System.Windows.Forms.CheckBox()
        Me.ButtonAccept = New System.Windows.Forms.Button()
        Me.TextBoxModulatorPitch = New System.Windows.Forms.TextBox()
        Me.TextBoxModulatorBlimp = New System.Windows.Forms.TextBox()
        Me.TextBoxModulatorWide = New System.Windows.Forms.TextBox()
        Me.TextBoxAnglePitch = New System.Windows.Forms.TextBox()
        Me.TextBoxAngleBlimp = New System.Windows.Forms.TextBox()
        Me.TextBoxAngleWide = New System.Windows.Forms.TextBox()
        Me.ListBoxPES10Wide = New System.Windows.Forms.ListBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBoxReplay = New System.Windows.Forms.GroupBox()
        Me.LabelOffsideReplay = New System.Windows.Forms.Label()
        Me.LabelFoulReplay = New System.Windows.Forms.Label()
        Me.LabelGoalReplay = New System.Windows.Forms.Label()
        Me.LabelReplayShot = New System.Windows.Forms.Label()
        Me.LabelBlur = New System.Windows.Forms.Label()
        Me.CheckBoxBlurEffect = New System.Windows.Forms.CheckBox()
        Me.CheckBoxReplayOffside = New System.Windows.Forms.CheckBox()
        Me.CheckBoxReplayFoul = New System.Windows.Forms.CheckBox()
        Me.CheckBoxReplayShot = New System.Windows.Forms.CheckBox()
        Me.CheckBoxReplayGoal = New System.Windows.Forms.CheckBox()
        Me.GroupBoxBlur = New System.Windows.Forms.GroupBox()
        Me.LabelBalls = New System.Windows.Forms.Label()
        Me.CheckBoxBallumunlocked = New System.Windows.Forms.CheckBox()
        Me.LabelStadium = New System.Windows.Forms.Label()
        Me.CheckBoxStadiumunlocked = New System.Windows.Forms.CheckBox()
        Me.LabelGeneral = New System.Windows.Forms.Label()
        Me.CheckBoxGeneralunlocked = New System.Windows.Forms.CheckBox()
        Me.LabelTraining = New System.Windows.Forms.Label()
        Me.CheckBoxTrainingunlocked = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TrackBar22 = New System.Windows.Forms.TrackBar()
        Me.TextBoxReplayShot = New System.Windows.Forms.TextBox()
        Me.TextBoxReplayGoal = New System.Windows.Forms.TextBox()
        Me.TextBoxReplayFoul = New System.Windows.Forms.TextBox()
        Me.TextBoxReplayOffside = New System.Windows.Forms.TextBox()
        Me.TextBoxBlurEffect = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ListBoxCameras = New System.Windows.Forms.ListBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ListBoxPES10Close = New System.Windows.Forms.ListBox()
        Me.ListBoxPES10Medium = New System.Windows.Forms.ListBox()
        Me.ListBoxPES10Long = New System.Windows.Forms.ListBox()
        Me.ListBoxPES10Broad1 = New System.Windows.Forms.ListBox()
        Me.ListBoxPES10Broad2 = New System.Windows.Forms.ListBox()
        Me.ListBoxPES10VerticalWide = New System.Windows.Forms.ListBox()
        Me.ListBoxPES10Player = New System.Windows.Forms.ListBox()
        Me.ListBoxPES11Player = New System.Windows.Forms.ListBox()
        Me.ListBoxPES11VerticalWide = New System.Windows.Forms.ListBox()
        Me.ListBoxPES11Broad2 = New System.Windows.Forms.ListBox()
        Me.ListBoxPES11Broad1 = New System.Windows.Forms.ListBox()
        Me.ListBoxPES11Long = New System.Windows.Forms.ListBox()
        Me.ListBoxPES11Medium = New System.Windows.Forms.ListBox()
        Me.ListBoxPES11Close = New System.Windows.Forms.ListBox()
        Me.ListBoxPES11Wide = New System.Windows.Forms.ListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ListBoxPES12OriginalCameras = New System.Windows.Forms.ListBox()
        Me.lblLoadGame = New System.Windows.Forms.Label()
        Me.TextBoxAngleLiveBroad = New System.Windows.Forms.TextBox()
        Me.TextBoxAnglePlayer = New System.Windows.Forms.TextBox()
        Me.TextBoxAngleVertiWide = New System.Windows.Forms.TextBox()
        Me.TextBoxAngleMidRange = New System.Windows.Forms.TextBox()
        Me.TextBoxAnglelLong = New System.Windows.Forms.TextBox()
        Me.TextBoxModulatorLong = New System.Windows.Forms.TextBox()
        Me.TextBoxModulatorMidRange = New System.Windows.Forms.TextBox()
        Me.TextBoxModulatorLiveBroad = New System.Windows.Forms.TextBox()
        Me.TextBoxModulatorPlayer = New System.Windows.Forms.TextBox()
        Me.TextBoxModulatorVertiWide = New System.Windows.Forms.TextBox()
        Me.CheckBoxEXE100cracked = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEXE100org = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEXE120cracked = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEXE120org = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEXE130cracked = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEXE130org = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEXE160cracked = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEXE160org = New System.Windows.Forms.CheckBox()
        Me.TextBoxReplayOffside1 = New System.Windows.Forms.TextBox()
        Me.TextBoxReplayOffside2 = New System.Windows.Forms.TextBox()
        Me.ListBoxBlurAUS = New System.Windows.Forms.ListBox()
        Me.ListBoxBlurAN = New System.Windows.Forms.ListBox()
        Me.TextBoxGeneralSettings = New System.Windows.Forms.TextBox()
        Me.TextBoxTrainingsSettings = New System.Windows.Forms.TextBox()
        Me.TextBoxGeneralSettings1 = New System.Windows.Forms.TextBox()
        Me.TextBoxStadiumSettings = New System.Windows.Forms.TextBox()
        Me.TextBoxStadiumSettings1 = New System.Windows.Forms.TextBox()
        Me.TextBoxBallSettings = New System.Windows.Forms.TextBox()
        Me.CheckBoxImportPES2013Hidden = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenVerticalFarFar = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenVerticalFarNear = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenVerticalFarHigh = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenFrontFar = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenFrontNear = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenFrontHigh = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenBroadcastingCloseFar = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenBroadcastingCloseNear = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenBroadcastingCloseHigh = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenBroadcastingLongFar = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenBroadcastingLongNear = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenBroadcastingLongHigh = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenBroadcastingWideFar = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenBroadcastingWideNear = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenBroadcastingWideHigh = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenCloseFar = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenCloseNear = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenCloseHigh = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenCloseModulator = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenCloseAngle = New System.Windows.Forms.TextBox()
        Me.ListBoxPES2013HiddenClose = New System.Windows.Forms.ListBox()
        Me.CheckBoxPES2013HiddenClose = New System.Windows.Forms.CheckBox()
        Me.ListBoxPES2013HiddenBroadcastingWide = New System.Windows.Forms.ListBox()
        Me.CheckBoxPES2013HiddenBroadcastingWide = New System.Windows.Forms.CheckBox()
        Me.TextBoxHiddenBroadcastingWideModulator = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenBroadcastingWideAngle = New System.Windows.Forms.TextBox()
        Me.CheckBoxPES2013HiddenBroadcastingClose = New System.Windows.Forms.CheckBox()
        Me.TextBoxHiddenBroadcastingCloseModulator = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenBroadcastingCloseAngle = New System.Windows.Forms.TextBox()
        Me.CheckBoxPES2013HiddenBroadcastingLong = New System.Windows.Forms.CheckBox()
        Me.TextBoxHiddenBroadcastingLongModulator = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenBroadcastingLongAngle = New System.Windows.Forms.TextBox()
        Me.ListBoxPES2013HiddenBroadcastingLong = New System.Windows.Forms.ListBox()
        Me.ListBoxPES2013HiddenBroadcastingClose = New System.Windows.Forms.ListBox()
        Me.CheckBoxPES2013HiddenFront = New System.Windows.Forms.CheckBox()
        Me.TextBoxHiddenFrontModulator = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenFrontAngle = New System.Windows.Forms.TextBox()
        Me.ListBoxPES2013HiddenFront = New System.Windows.Forms.ListBox()
        Me.CheckBoxPES2013HiddenVerticalFar = New System.Windows.Forms.CheckBox()
        Me.TextBoxHiddenVerticalFarModulator = New System.Windows.Forms.TextBox()
        Me.TextBoxHiddenVerticalFarAngle = New System.Windows.Forms.TextBox()
        Me.ListBoxPES2013HiddenVerticalFar = New System.Windows.Forms.ListBox()
        Me.CheckBoxEXE100cracked1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEXE140cracked = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEXE140org = New System.Windows.Forms.CheckBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TextBoxPfadSystem = New System.Windows.Forms.TextBox()
        Me.TextBoxSYSMidRange = New System.Windows.Forms.TextBox()
        Me.TextBoxSYSLong = New System.Windows.Forms.TextBox()
        Me.TextBoxSYSWide = New System.Windows.Forms.TextBox()
        Me.TextBoxSYSPitchSide = New System.Windows.Forms.TextBox()
        Me.TextBoxSYSLiveBroad = New System.Windows.Forms.TextBox()
        Me.TextBoxSYSVertical = New System.Windows.Forms.TextBox()
        Me.TextBoxSYSPlayer = New System.Windows.Forms.TextBox()
        Me.TextBoxSYSBlimp = New System.Windows.Forms.TextBox()
        Me.ButtonSaveFullEdit = New System.Windows.Forms.Button()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBoxCameraTye.SuspendLayout()
        CType(Me.TrackBarModulator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarFar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarNear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCameraModulator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFarSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownNearSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCameraAngel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBoxReplay.SuspendLayout()
        Me.GroupBoxBlur.SuspendLayout()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 596)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(366, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(29, 17)
        Me.ToolStripStatusLabel1.Text = "v1.0"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(244, 17)
        Me.ToolStripStatusLabel2.Text = "Copyright © 2013 by LorroTo  | BIG THX cylarex"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.ReadmeToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(366, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenEXEOriginalToolStripMenuItem, Me.SaveEXEOriginalToolStripMenuItem, Me.ToolStripSeparator1, Me.OpenEXECrackedToolStripMenuItem, Me.SaveEXECrackedToolStripMenuItem, Me.ToolStripSeparator2, Me.CloseToolStripMenuItem})
        Me.MenuToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.MenuToolStripMenuItem.Text = "File"
        '
        'OpenEXEOriginalToolStripMenuItem
        '
        Me.OpenEXEOriginalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripOpen100Original, Me.ToolStripMenuItemOpen110, Me.ToolStripMenuItemOpen120, Me.ToolStripMenuItemOpen130, Me.ToolStripMenuItemOpen140})
        Me.OpenEXEOriginalToolStripMenuItem.Image = CType(resources.GetObject("OpenEXEOriginalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenEXEOriginalToolStripMenuItem.Name = "OpenEXEOriginalToolStripMenuItem"
        Me.OpenEXEOriginalToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.OpenEXEOriginalToolStripMenuItem.Text = "open EXE (original)"
        '
        'ToolStripOpen100Original
        '
        Me.ToolStripOpen100Original.Image = CType(resources.GetObject("ToolStripOpen100Original.Image"), System.Drawing.Image)
        Me.ToolStripOpen100Original.Name = "ToolStripOpen100Original"
        Me.ToolStripOpen100Original.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripOpen100Original.Text = "1.1.0"
        '
        'ToolStripMenuItemOpen110
        '
        Me.ToolStripMenuItemOpen110.Image = CType(resources.GetObject("ToolStripMenuItemOpen110.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemOpen110.Name = "ToolStripMenuItemOpen110"
        Me.ToolStripMenuItemOpen110.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItemOpen110.Text = "1.1.0"
        Me.ToolStripMenuItemOpen110.Visible = False
        '
        'ToolStripMenuItemOpen120
        '
        Me.ToolStripMenuItemOpen120.Image = CType(resources.GetObject("ToolStripMenuItemOpen120.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemOpen120.Name = "ToolStripMenuItemOpen120"
        Me.ToolStripMenuItemOpen120.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItemOpen120.Text = "1.2.0"
        Me.ToolStripMenuItemOpen120.Visible = False
        '
        'ToolStripMenuItemOpen130
        '
        Me.ToolStripMenuItemOpen130.Image = CType(resources.GetObject("ToolStripMenuItemOpen130.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemOpen130.Name = "ToolStripMenuItemOpen130"
        Me.ToolStripMenuItemOpen130.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItemOpen130.Text = "1.3.0"
        Me.ToolStripMenuItemOpen130.Visible = False
        '
        'ToolStripMenuItemOpen140
        '
        Me.ToolStripMenuItemOpen140.Image = CType(resources.GetObject("ToolStripMenuItemOpen140.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemOpen140.Name = "ToolStripMenuItemOpen140"
        Me.ToolStripMenuItemOpen140.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItemOpen140.Text = "1.4.0"
        Me.ToolStripMenuItemOpen140.Visible = False
        '
        'SaveEXEOriginalToolStripMenuItem
        '
        Me.SaveEXEOriginalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSave100Org, Me.ToolStripMenuItemSave110, Me.ToolStripMenuItemSave120, Me.ToolStripMenuItemSave130, Me.ToolStripMenuItemSave140})
        Me.SaveEXEOriginalToolStripMenuItem.Image = CType(resources.GetObject("SaveEXEOriginalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveEXEOriginalToolStripMenuItem.Name = "SaveEXEOriginalToolStripMenuItem"
        Me.SaveEXEOriginalToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SaveEXEOriginalToolStripMenuItem.Text = "save EXE (original)"
        '
        'ToolStripSave100Org
        '
        Me.ToolStripSave100Org.Image = CType(resources.GetObject("ToolStripSave100Org.Image"), System.Drawing.Image)
        Me.ToolStripSave100Org.Name = "ToolStripSave100Org"
        Me.ToolStripSave100Org.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripSave100Org.Text = "1.1.0"
        '
        'ToolStripMenuItemSave110
        '
        Me.ToolStripMenuItemSave110.Image = CType(resources.GetObject("ToolStripMenuItemSave110.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemSave110.Name = "ToolStripMenuItemSave110"
        Me.ToolStripMenuItemSave110.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItemSave110.Text = "1.1.0"
        Me.ToolStripMenuItemSave110.Visible = False
        '
        'ToolStripMenuItemSave120
        '
        Me.ToolStripMenuItemSave120.Image = CType(resources.GetObject("ToolStripMenuItemSave120.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemSave120.Name = "ToolStripMenuItemSave120"
        Me.ToolStripMenuItemSave120.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItemSave120.Text = "1.2.0"
        Me.ToolStripMenuItemSave120.Visible = False
        '
        'ToolStripMenuItemSave130
        '
        Me.ToolStripMenuItemSave130.Image = CType(resources.GetObject("ToolStripMenuItemSave130.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemSave130.Name = "ToolStripMenuItemSave130"
        Me.ToolStripMenuItemSave130.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItemSave130.Text = "1.3.0"
        Me.ToolStripMenuItemSave130.Visible = False
        '
        'ToolStripMenuItemSave140
        '
        Me.ToolStripMenuItemSave140.Image = CType(resources.GetObject("ToolStripMenuItemSave140.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemSave140.Name = "ToolStripMenuItemSave140"
        Me.ToolStripMenuItemSave140.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItemSave140.Text = "1.4.0"
        Me.ToolStripMenuItemSave140.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(186, 6)
        Me.ToolStripSeparator1.Visible = False
        '
        'OpenEXECrackedToolStripMenuItem
        '
        Me.OpenEXECrackedToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripOpenSkidrow1, Me.ToolStripOpenReloaded1, Me.RELOADEDToolStripMenuItemRELOADED11, Me.RELOADEDToolStripMenuItemRELOADED12, Me.RELOADEDToolStripMenuItemRELOADED13, Me.RELOADEDToolStripMenuItemRELOADED14})
        Me.OpenEXECrackedToolStripMenuItem.Image = CType(resources.GetObject("OpenEXECrackedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenEXECrackedToolStripMenuItem.Name = "OpenEXECrackedToolStripMenuItem"
        Me.OpenEXECrackedToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.OpenEXECrackedToolStripMenuItem.Text = "open EXE (non DVD)"
        '
        'ToolStripOpenSkidrow1
        '
        Me.ToolStripOpenSkidrow1.Image = CType(resources.GetObject("ToolStripOpenSkidrow1.Image"), System.Drawing.Image)
        Me.ToolStripOpenSkidrow1.Name = "ToolStripOpenSkidrow1"
        Me.ToolStripOpenSkidrow1.Size = New System.Drawing.Size(223, 22)
        Me.ToolStripOpenSkidrow1.Text = "1.0.0 (RELOADED - 19 MB)"
        Me.ToolStripOpenSkidrow1.Visible = False
        '
        'ToolStripOpenReloaded1
        '
        Me.ToolStripOpenReloaded1.Image = CType(resources.GetObject("ToolStripOpenReloaded1.Image"), System.Drawing.Image)
        Me.ToolStripOpenReloaded1.Name = "ToolStripOpenReloaded1"
        Me.ToolStripOpenReloaded1.Size = New System.Drawing.Size(223, 22)
        Me.ToolStripOpenReloaded1.Text = "1.0.0 (SKIDROW - 28 MB)"
        Me.ToolStripOpenReloaded1.Visible = False
        '
        'RELOADEDToolStripMenuItemRELOADED11
        '
        Me.RELOADEDToolStripMenuItemRELOADED11.Image = CType(resources.GetObject("RELOADEDToolStripMenuItemRELOADED11.Image"), System.Drawing.Image)
        Me.RELOADEDToolStripMenuItemRELOADED11.Name = "RELOADEDToolStripMenuItemRELOADED11"
        Me.RELOADEDToolStripMenuItemRELOADED11.Size = New System.Drawing.Size(223, 22)
        Me.RELOADEDToolStripMenuItemRELOADED11.Text = "1.1.0 (RELOADED)"
        '
        'RELOADEDToolStripMenuItemRELOADED12
        '
        Me.RELOADEDToolStripMenuItemRELOADED12.Image = CType(resources.GetObject("RELOADEDToolStripMenuItemRELOADED12.Image"), System.Drawing.Image)
        Me.RELOADEDToolStripMenuItemRELOADED12.Name = "RELOADEDToolStripMenuItemRELOADED12"
        Me.RELOADEDToolStripMenuItemRELOADED12.Size = New System.Drawing.Size(223, 22)
        Me.RELOADEDToolStripMenuItemRELOADED12.Text = "1.2.0 (RELOADED)"
        Me.RELOADEDToolStripMenuItemRELOADED12.Visible = False
        '
        'RELOADEDToolStripMenuItemRELOADED13
        '
        Me.RELOADEDToolStripMenuItemRELOADED13.Image = CType(resources.GetObject("RELOADEDToolStripMenuItemRELOADED13.Image"), System.Drawing.Image)
        Me.RELOADEDToolStripMenuItemRELOADED13.Name = "RELOADEDToolStripMenuItemRELOADED13"
        Me.RELOADEDToolStripMenuItemRELOADED13.Size = New System.Drawing.Size(223, 22)
        Me.RELOADEDToolStripMenuItemRELOADED13.Text = "1.3.0 (RELOADED)"
        Me.RELOADEDToolStripMenuItemRELOADED13.Visible = False
        '
        'RELOADEDToolStripMenuItemRELOADED14
        '
        Me.RELOADEDToolStripMenuItemRELOADED14.Image = CType(resources.GetObject("RELOADEDToolStripMenuItemRELOADED14.Image"), System.Drawing.Image)
        Me.RELOADEDToolStripMenuItemRELOADED14.Name = "RELOADEDToolStripMenuItemRELOADED14"
        Me.RELOADEDToolStripMenuItemRELOADED14.Size = New System.Drawing.Size(223, 22)
        Me.RELOADEDToolStripMenuItemRELOADED14.Text = "1.4.0 (RELOADED)"
        Me.RELOADEDToolStripMenuItemRELOADED14.Visible = False
        '
        'SaveEXECrackedToolStripMenuItem
        '
        Me.SaveEXECrackedToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSaveRealoaded1, Me.ToolStripSaveSkidrow1, Me.RELOADEDToolStripMenuItemSAVE11, Me.RELOADEDToolStripMenuItemSave12, Me.RELOADEDToolStripMenuItemSave13, Me.RELOADEDToolStripMenuItemSave14})
        Me.SaveEXECrackedToolStripMenuItem.Image = CType(resources.GetObject("SaveEXECrackedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveEXECrackedToolStripMenuItem.Name = "SaveEXECrackedToolStripMenuItem"
        Me.SaveEXECrackedToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SaveEXECrackedToolStripMenuItem.Text = "save EXE (non DVD)"
        '
        'ToolStripSaveRealoaded1
        '
        Me.ToolStripSaveRealoaded1.Image = CType(resources.GetObject("ToolStripSaveRealoaded1.Image"), System.Drawing.Image)
        Me.ToolStripSaveRealoaded1.Name = "ToolStripSaveRealoaded1"
        Me.ToolStripSaveRealoaded1.Size = New System.Drawing.Size(223, 22)
        Me.ToolStripSaveRealoaded1.Text = "1.0.0 (SKIDROW - 28 MB)"
        Me.ToolStripSaveRealoaded1.Visible = False
        '
        'ToolStripSaveSkidrow1
        '
        Me.ToolStripSaveSkidrow1.Image = CType(resources.GetObject("ToolStripSaveSkidrow1.Image"), System.Drawing.Image)
        Me.ToolStripSaveSkidrow1.Name = "ToolStripSaveSkidrow1"
        Me.ToolStripSaveSkidrow1.Size = New System.Drawing.Size(223, 22)
        Me.ToolStripSaveSkidrow1.Text = "1.0.0 (RELOADED - 19 MB)"
        Me.ToolStripSaveSkidrow1.Visible = False
        '
        'RELOADEDToolStripMenuItemSAVE11
        '
        Me.RELOADEDToolStripMenuItemSAVE11.Image = CType(resources.GetObject("RELOADEDToolStripMenuItemSAVE11.Image"), System.Drawing.Image)
        Me.RELOADEDToolStripMenuItemSAVE11.Name = "RELOADEDToolStripMenuItemSAVE11"
        Me.RELOADEDToolStripMenuItemSAVE11.Size = New System.Drawing.Size(223, 22)
        Me.RELOADEDToolStripMenuItemSAVE11.Text = "1.1.0 (RELOADED)"
        '
        'RELOADEDToolStripMenuItemSave12
        '
        Me.RELOADEDToolStripMenuItemSave12.Image = CType(resources.GetObject("RELOADEDToolStripMenuItemSave12.Image"), System.Drawing.Image)
        Me.RELOADEDToolStripMenuItemSave12.Name = "RELOADEDToolStripMenuItemSave12"
        Me.RELOADEDToolStripMenuItemSave12.Size = New System.Drawing.Size(223, 22)
        Me.RELOADEDToolStripMenuItemSave12.Text = "1.2.0 (RELOADED)"
        Me.RELOADEDToolStripMenuItemSave12.Visible = False
        '
        'RELOADEDToolStripMenuItemSave13
        '
        Me.RELOADEDToolStripMenuItemSave13.Image = CType(resources.GetObject("RELOADEDToolStripMenuItemSave13.Image"), System.Drawing.Image)
        Me.RELOADEDToolStripMenuItemSave13.Name = "RELOADEDToolStripMenuItemSave13"
        Me.RELOADEDToolStripMenuItemSave13.Size = New System.Drawing.Size(223, 22)
        Me.RELOADEDToolStripMenuItemSave13.Text = "1.3.0 (RELOADED)"
        Me.RELOADEDToolStripMenuItemSave13.Visible = False
        '
        'RELOADEDToolStripMenuItemSave14
        '
        Me.RELOADEDToolStripMenuItemSave14.Image = CType(resources.GetObject("RELOADEDToolStripMenuItemSave14.Image"), System.Drawing.Image)
        Me.RELOADEDToolStripMenuItemSave14.Name = "RELOADEDToolStripMenuItemSave14"
        Me.RELOADEDToolStripMenuItemSave14.Size = New System.Drawing.Size(223, 22)
        Me.RELOADEDToolStripMenuItemSave14.Text = "1.4.0 (RELOADED)"
        Me.RELOADEDToolStripMenuItemSave14.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(186, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Image = CType(resources.GetObject("CloseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.CloseToolStripMenuItem.Text = "Close ..."
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestorePES2012CameraToolStripMenuItem, Me.BackupPES2012exeToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsToolStripMenuItem.Image = CType(resources.GetObject("ToolsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'RestorePES2012CameraToolStripMenuItem
        '
        Me.RestorePES2012CameraToolStripMenuItem.Image = CType(resources.GetObject("RestorePES2012CameraToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RestorePES2012CameraToolStripMenuItem.Name = "RestorePES2012CameraToolStripMenuItem"
        Me.RestorePES2012CameraToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.RestorePES2012CameraToolStripMenuItem.Text = "restore PES 2013 Camera"
        '
        'BackupPES2012exeToolStripMenuItem
        '
        Me.BackupPES2012exeToolStripMenuItem.Image = CType(resources.GetObject("BackupPES2012exeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BackupPES2012exeToolStripMenuItem.Name = "BackupPES2012exeToolStripMenuItem"
        Me.BackupPES2012exeToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.BackupPES2012exeToolStripMenuItem.Text = "backup PES 2013.exe"
        '
        'ReadmeToolStripMenuItem
        '
        Me.ReadmeToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadmeToolStripMenuItem.Image = CType(resources.GetObject("ReadmeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReadmeToolStripMenuItem.Name = "ReadmeToolStripMenuItem"
        Me.ReadmeToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.ReadmeToolStripMenuItem.Text = "Readme"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripSeparator3, Me.PesonlinedeToolStripMenuItem, Me.ToolStripSeparator4, Me.PescornernetToolStripMenuItem, Me.ToolStripSeparator5, Me.ModdingwaycomToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        Me.HelpToolStripMenuItem.Visible = False
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(168, 6)
        '
        'PesonlinedeToolStripMenuItem
        '
        Me.PesonlinedeToolStripMenuItem.Image = CType(resources.GetObject("PesonlinedeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PesonlinedeToolStripMenuItem.Name = "PesonlinedeToolStripMenuItem"
        Me.PesonlinedeToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PesonlinedeToolStripMenuItem.Text = "pes-online.de"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(168, 6)
        '
        'PescornernetToolStripMenuItem
        '
        Me.PescornernetToolStripMenuItem.Image = CType(resources.GetObject("PescornernetToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PescornernetToolStripMenuItem.Name = "PescornernetToolStripMenuItem"
        Me.PescornernetToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PescornernetToolStripMenuItem.Text = "pescorner.net"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(168, 6)
        '
        'ModdingwaycomToolStripMenuItem
        '
        Me.ModdingwaycomToolStripMenuItem.Image = CType(resources.GetObject("ModdingwaycomToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ModdingwaycomToolStripMenuItem.Name = "ModdingwaycomToolStripMenuItem"
        Me.ModdingwaycomToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ModdingwaycomToolStripMenuItem.Text = "moddingway.com"
        '
        'TextBoxLongFar
        '
        Me.TextBoxLongFar.Location = New System.Drawing.Point(1100, 85)
        Me.TextBoxLongFar.Name = "TextBoxLongFar"
        Me.TextBoxLongFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxLongFar.TabIndex = 59
        '
        'TextBoxLongNear
        '
        Me.TextBoxLongNear.Location = New System.Drawing.Point(1100, 58)
        Me.TextBoxLongNear.Name = "TextBoxLongNear"
        Me.TextBoxLongNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxLongNear.TabIndex = 58
        '
        'TextBoxLongHeight
        '
        Me.TextBoxLongHeight.Location = New System.Drawing.Point(1100, 31)
        Me.TextBoxLongHeight.Name = "TextBoxLongHeight"
        Me.TextBoxLongHeight.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxLongHeight.TabIndex = 57
        '
        'TextBoxMidRangeFar
        '
        Me.TextBoxMidRangeFar.Location = New System.Drawing.Point(1075, 85)
        Me.TextBoxMidRangeFar.Name = "TextBoxMidRangeFar"
        Me.TextBoxMidRangeFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxMidRangeFar.TabIndex = 56
        '
        'TextBoxMidRangeNear
        '
        Me.TextBoxMidRangeNear.Location = New System.Drawing.Point(1075, 58)
        Me.TextBoxMidRangeNear.Name = "TextBoxMidRangeNear"
        Me.TextBoxMidRangeNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxMidRangeNear.TabIndex = 55
        '
        'TextBoxMidRangeHeight
        '
        Me.TextBoxMidRangeHeight.Location = New System.Drawing.Point(1075, 31)
        Me.TextBoxMidRangeHeight.Name = "TextBoxMidRangeHeight"
        Me.TextBoxMidRangeHeight.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxMidRangeHeight.TabIndex = 54
        '
        'TextBoxLiveBroadFar
        '
        Me.TextBoxLiveBroadFar.Location = New System.Drawing.Point(1050, 85)
        Me.TextBoxLiveBroadFar.Name = "TextBoxLiveBroadFar"
        Me.TextBoxLiveBroadFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxLiveBroadFar.TabIndex = 53
        '
        'TextBoxLiveBroadNear
        '
        Me.TextBoxLiveBroadNear.Location = New System.Drawing.Point(1050, 58)
        Me.TextBoxLiveBroadNear.Name = "TextBoxLiveBroadNear"
        Me.TextBoxLiveBroadNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxLiveBroadNear.TabIndex = 52
        '
        'TextBoxLiveBroadHeight
        '
        Me.TextBoxLiveBroadHeight.Location = New System.Drawing.Point(1050, 31)
        Me.TextBoxLiveBroadHeight.Name = "TextBoxLiveBroadHeight"
        Me.TextBoxLiveBroadHeight.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxLiveBroadHeight.TabIndex = 51
        '
        'TextBoxPlayFar
        '
        Me.TextBoxPlayFar.Location = New System.Drawing.Point(1020, 85)
        Me.TextBoxPlayFar.Name = "TextBoxPlayFar"
        Me.TextBoxPlayFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxPlayFar.TabIndex = 50
        '
        'TextBoxPlayNear
        '
        Me.TextBoxPlayNear.Location = New System.Drawing.Point(1020, 58)
        Me.TextBoxPlayNear.Name = "TextBoxPlayNear"
        Me.TextBoxPlayNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxPlayNear.TabIndex = 49
        '
        'TextBoxPlayHeight
        '
        Me.TextBoxPlayHeight.Location = New System.Drawing.Point(1020, 31)
        Me.TextBoxPlayHeight.Name = "TextBoxPlayHeight"
        Me.TextBoxPlayHeight.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxPlayHeight.TabIndex = 48
        '
        'TextBoxVertWideFar
        '
        Me.TextBoxVertWideFar.Location = New System.Drawing.Point(995, 85)
        Me.TextBoxVertWideFar.Name = "TextBoxVertWideFar"
        Me.TextBoxVertWideFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxVertWideFar.TabIndex = 47
        '
        'TextBoxVertWideNear
        '
        Me.TextBoxVertWideNear.Location = New System.Drawing.Point(995, 58)
        Me.TextBoxVertWideNear.Name = "TextBoxVertWideNear"
        Me.TextBoxVertWideNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxVertWideNear.TabIndex = 46
        '
        'TextBoxVertWideHeight
        '
        Me.TextBoxVertWideHeight.Location = New System.Drawing.Point(995, 31)
        Me.TextBoxVertWideHeight.Name = "TextBoxVertWideHeight"
        Me.TextBoxVertWideHeight.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxVertWideHeight.TabIndex = 45
        '
        'TextBoxPitchFar
        '
        Me.TextBoxPitchFar.Location = New System.Drawing.Point(970, 85)
        Me.TextBoxPitchFar.Name = "TextBoxPitchFar"
        Me.TextBoxPitchFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxPitchFar.TabIndex = 44
        '
        'TextBoxPitchNear
        '
        Me.TextBoxPitchNear.Location = New System.Drawing.Point(970, 58)
        Me.TextBoxPitchNear.Name = "TextBoxPitchNear"
        Me.TextBoxPitchNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxPitchNear.TabIndex = 43
        '
        'TextBoxPitchHeight
        '
        Me.TextBoxPitchHeight.Location = New System.Drawing.Point(970, 31)
        Me.TextBoxPitchHeight.Name = "TextBoxPitchHeight"
        Me.TextBoxPitchHeight.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxPitchHeight.TabIndex = 42
        '
        'TextBoxNormalBlimpFar
        '
        Me.TextBoxNormalBlimpFar.Location = New System.Drawing.Point(936, 85)
        Me.TextBoxNormalBlimpFar.Name = "TextBoxNormalBlimpFar"
        Me.TextBoxNormalBlimpFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxNormalBlimpFar.TabIndex = 41
        '
        'TextBoxNormalBlimpNear
        '
        Me.TextBoxNormalBlimpNear.Location = New System.Drawing.Point(936, 58)
        Me.TextBoxNormalBlimpNear.Name = "TextBoxNormalBlimpNear"
        Me.TextBoxNormalBlimpNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxNormalBlimpNear.TabIndex = 40
        '
        'TextBoxNormalBlimpHeight
        '
        Me.TextBoxNormalBlimpHeight.Location = New System.Drawing.Point(936, 31)
        Me.TextBoxNormalBlimpHeight.Name = "TextBoxNormalBlimpHeight"
        Me.TextBoxNormalBlimpHeight.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxNormalBlimpHeight.TabIndex = 39
        '
        'TextBoxNormalWideFar
        '
        Me.TextBoxNormalWideFar.Location = New System.Drawing.Point(905, 85)
        Me.TextBoxNormalWideFar.Name = "TextBoxNormalWideFar"
        Me.TextBoxNormalWideFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxNormalWideFar.TabIndex = 38
        '
        'TextBoxNormalwideNear
        '
        Me.TextBoxNormalwideNear.Location = New System.Drawing.Point(905, 58)
        Me.TextBoxNormalwideNear.Name = "TextBoxNormalwideNear"
        Me.TextBoxNormalwideNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxNormalwideNear.TabIndex = 37
        '
        'TextBoxNormalWideHeight
        '
        Me.TextBoxNormalWideHeight.Location = New System.Drawing.Point(905, 31)
        Me.TextBoxNormalWideHeight.Name = "TextBoxNormalWideHeight"
        Me.TextBoxNormalWideHeight.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxNormalWideHeight.TabIndex = 36
        '
        'TextBoxPfad
        '
        Me.TextBoxPfad.Location = New System.Drawing.Point(930, 401)
        Me.TextBoxPfad.Name = "TextBoxPfad"
        Me.TextBoxPfad.Size = New System.Drawing.Size(189, 21)
        Me.TextBoxPfad.TabIndex = 60
        '
        'CheckBoxEXE110org
        '
        Me.CheckBoxEXE110org.AutoSize = True
        Me.CheckBoxEXE110org.Location = New System.Drawing.Point(907, 139)
        Me.CheckBoxEXE110org.Name = "CheckBoxEXE110org"
        Me.CheckBoxEXE110org.Size = New System.Drawing.Size(82, 17)
        Me.CheckBoxEXE110org.TabIndex = 61
        Me.CheckBoxEXE110org.Text = "EXE 1.1 org"
        Me.CheckBoxEXE110org.UseVisualStyleBackColor = True
        '
        'CheckBoxEXE110cracked
        '
        Me.CheckBoxEXE110cracked.AutoSize = True
        Me.CheckBoxEXE110cracked.Location = New System.Drawing.Point(997, 139)
        Me.CheckBoxEXE110cracked.Name = "CheckBoxEXE110cracked"
        Me.CheckBoxEXE110cracked.Size = New System.Drawing.Size(103, 17)
        Me.CheckBoxEXE110cracked.TabIndex = 62
        Me.CheckBoxEXE110cracked.Text = "EXE 1.1 cracked"
        Me.CheckBoxEXE110cracked.UseVisualStyleBackColor = True
        '
        'GroupBoxCameraTye
        '
        Me.GroupBoxCameraTye.Controls.Add(Me.TrackBarModulator)
        Me.GroupBoxCameraTye.Controls.Add(Me.TrackBarAngle)
        Me.GroupBoxCameraTye.Controls.Add(Me.TrackBarFar)
        Me.GroupBoxCameraTye.Controls.Add(Me.TrackBarNear)
        Me.GroupBoxCameraTye.Controls.Add(Me.TrackBarHigh)
        Me.GroupBoxCameraTye.Controls.Add(Me.GroupBox5)
        Me.GroupBoxCameraTye.Controls.Add(Me.GroupBox1)
        Me.GroupBoxCameraTye.Controls.Add(Me.NumericUpDownCameraModulator)
        Me.GroupBoxCameraTye.Controls.Add(Me.CheckBoximportPES10)
        Me.GroupBoxCameraTye.Controls.Add(Me.ComboBoxCamera)
        Me.GroupBoxCameraTye.Controls.Add(Me.Label1)
        Me.GroupBoxCameraTye.Controls.Add(Me.NumericUpDownFarSide)
        Me.GroupBoxCameraTye.Controls.Add(Me.NumericUpDownHeight)
        Me.GroupBoxCameraTye.Controls.Add(Me.NumericUpDownNearSide)
        Me.GroupBoxCameraTye.Controls.Add(Me.CheckBoximportPES11)
        Me.GroupBoxCameraTye.Controls.Add(Me.LabelHight)
        Me.GroupBoxCameraTye.Controls.Add(Me.LabelNear)
        Me.GroupBoxCameraTye.Controls.Add(Me.LabelFar)
        Me.GroupBoxCameraTye.Controls.Add(Me.LabelCameraAngel)
        Me.GroupBoxCameraTye.Controls.Add(Me.NumericUpDownCameraAngel)
        Me.GroupBoxCameraTye.Location = New System.Drawing.Point(6, 9)
        Me.GroupBoxCameraTye.Name = "GroupBoxCameraTye"
        Me.GroupBoxCameraTye.Size = New System.Drawing.Size(325, 267)
        Me.GroupBoxCameraTye.TabIndex = 63
        Me.GroupBoxCameraTye.TabStop = False
        '
        'TrackBarModulator
        '
        Me.TrackBarModulator.AutoSize = False
        Me.TrackBarModulator.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBarModulator.Location = New System.Drawing.Point(195, 156)
        Me.TrackBarModulator.Maximum = 255
        Me.TrackBarModulator.Name = "TrackBarModulator"
        Me.TrackBarModulator.Size = New System.Drawing.Size(123, 23)
        Me.TrackBarModulator.TabIndex = 378
        Me.TrackBarModulator.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBarAngle
        '
        Me.TrackBarAngle.AutoSize = False
        Me.TrackBarAngle.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBarAngle.Location = New System.Drawing.Point(194, 129)
        Me.TrackBarAngle.Name = "TrackBarAngle"
        Me.TrackBarAngle.Size = New System.Drawing.Size(123, 23)
        Me.TrackBarAngle.TabIndex = 377
        Me.TrackBarAngle.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBarFar
        '
        Me.TrackBarFar.AutoSize = False
        Me.TrackBarFar.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBarFar.Location = New System.Drawing.Point(193, 101)
        Me.TrackBarFar.Name = "TrackBarFar"
        Me.TrackBarFar.Size = New System.Drawing.Size(123, 23)
        Me.TrackBarFar.TabIndex = 376
        Me.TrackBarFar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBarNear
        '
        Me.TrackBarNear.AutoSize = False
        Me.TrackBarNear.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBarNear.Location = New System.Drawing.Point(193, 74)
        Me.TrackBarNear.Maximum = 255
        Me.TrackBarNear.Name = "TrackBarNear"
        Me.TrackBarNear.Size = New System.Drawing.Size(123, 23)
        Me.TrackBarNear.TabIndex = 375
        Me.TrackBarNear.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBarHigh
        '
        Me.TrackBarHigh.AutoSize = False
        Me.TrackBarHigh.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBarHigh.Location = New System.Drawing.Point(193, 49)
        Me.TrackBarHigh.Name = "TrackBarHigh"
        Me.TrackBarHigh.Size = New System.Drawing.Size(123, 23)
        Me.TrackBarHigh.TabIndex = 374
        Me.TrackBarHigh.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(12, 247)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(307, 11)
        Me.GroupBox5.TabIndex = 65
        Me.GroupBox5.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 184)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(307, 11)
        Me.GroupBox1.TabIndex = 61
        Me.GroupBox1.TabStop = False
        '
        'NumericUpDownCameraModulator
        '
        Me.NumericUpDownCameraModulator.BackColor = System.Drawing.Color.White
        Me.NumericUpDownCameraModulator.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownCameraModulator.Location = New System.Drawing.Point(110, 158)
        Me.NumericUpDownCameraModulator.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownCameraModulator.Name = "NumericUpDownCameraModulator"
        Me.NumericUpDownCameraModulator.Size = New System.Drawing.Size(77, 21)
        Me.NumericUpDownCameraModulator.TabIndex = 60
        Me.NumericUpDownCameraModulator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBoximportPES10
        '
        Me.CheckBoximportPES10.AutoSize = True
        Me.CheckBoximportPES10.Enabled = False
        Me.CheckBoximportPES10.Location = New System.Drawing.Point(66, 205)
        Me.CheckBoximportPES10.Name = "CheckBoximportPES10"
        Me.CheckBoximportPES10.Size = New System.Drawing.Size(189, 17)
        Me.CheckBoximportPES10.TabIndex = 45
        Me.CheckBoximportPES10.Text = "import all PES 2010 Camera Types"
        Me.CheckBoximportPES10.UseVisualStyleBackColor = True
        '
        'ComboBoxCamera
        '
        Me.ComboBoxCamera.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCamera.FormattingEnabled = True
        Me.ComboBoxCamera.Items.AddRange(New Object() {"Camera Type: Mid Range", "Camera Type: Long", "Camera Type: Wide", "Camera Type: Pitch Side", "Camera Type: Live Broadcasting", "Camera Type: Vertical", "Camera Type: Player", "Camera Type: Blimp"})
        Me.ComboBoxCamera.Location = New System.Drawing.Point(10, 19)
        Me.ComboBoxCamera.Name = "ComboBoxCamera"
        Me.ComboBoxCamera.Size = New System.Drawing.Size(307, 21)
        Me.ComboBoxCamera.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "Angle Modulator:"
        '
        'NumericUpDownFarSide
        '
        Me.NumericUpDownFarSide.Location = New System.Drawing.Point(110, 103)
        Me.NumericUpDownFarSide.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownFarSide.Name = "NumericUpDownFarSide"
        Me.NumericUpDownFarSide.Size = New System.Drawing.Size(77, 21)
        Me.NumericUpDownFarSide.TabIndex = 5
        Me.NumericUpDownFarSide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownHeight
        '
        Me.NumericUpDownHeight.Location = New System.Drawing.Point(110, 49)
        Me.NumericUpDownHeight.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownHeight.Name = "NumericUpDownHeight"
        Me.NumericUpDownHeight.Size = New System.Drawing.Size(77, 21)
        Me.NumericUpDownHeight.TabIndex = 3
        Me.NumericUpDownHeight.Tag = "3"
        Me.NumericUpDownHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownNearSide
        '
        Me.NumericUpDownNearSide.Location = New System.Drawing.Point(110, 76)
        Me.NumericUpDownNearSide.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownNearSide.Name = "NumericUpDownNearSide"
        Me.NumericUpDownNearSide.Size = New System.Drawing.Size(77, 21)
        Me.NumericUpDownNearSide.TabIndex = 4
        Me.NumericUpDownNearSide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBoximportPES11
        '
        Me.CheckBoximportPES11.AutoSize = True
        Me.CheckBoximportPES11.Enabled = False
        Me.CheckBoximportPES11.Location = New System.Drawing.Point(66, 225)
        Me.CheckBoximportPES11.Name = "CheckBoximportPES11"
        Me.CheckBoximportPES11.Size = New System.Drawing.Size(189, 17)
        Me.CheckBoximportPES11.TabIndex = 46
        Me.CheckBoximportPES11.Text = "import all PES 2011 Camera Types"
        Me.CheckBoximportPES11.UseVisualStyleBackColor = True
        '
        'LabelHight
        '
        Me.LabelHight.AutoSize = True
        Me.LabelHight.Location = New System.Drawing.Point(7, 58)
        Me.LabelHight.Name = "LabelHight"
        Me.LabelHight.Size = New System.Drawing.Size(42, 13)
        Me.LabelHight.TabIndex = 6
        Me.LabelHight.Text = "Height:"
        '
        'LabelNear
        '
        Me.LabelNear.AutoSize = True
        Me.LabelNear.Location = New System.Drawing.Point(7, 85)
        Me.LabelNear.Name = "LabelNear"
        Me.LabelNear.Size = New System.Drawing.Size(76, 13)
        Me.LabelNear.TabIndex = 7
        Me.LabelNear.Text = "Zoom ( near ):"
        '
        'LabelFar
        '
        Me.LabelFar.AutoSize = True
        Me.LabelFar.Location = New System.Drawing.Point(7, 112)
        Me.LabelFar.Name = "LabelFar"
        Me.LabelFar.Size = New System.Drawing.Size(68, 13)
        Me.LabelFar.TabIndex = 8
        Me.LabelFar.Text = "Zoom ( far ):"
        '
        'LabelCameraAngel
        '
        Me.LabelCameraAngel.AutoSize = True
        Me.LabelCameraAngel.Location = New System.Drawing.Point(7, 136)
        Me.LabelCameraAngel.Name = "LabelCameraAngel"
        Me.LabelCameraAngel.Size = New System.Drawing.Size(78, 13)
        Me.LabelCameraAngel.TabIndex = 50
        Me.LabelCameraAngel.Text = "Camera Angle:"
        '
        'NumericUpDownCameraAngel
        '
        Me.NumericUpDownCameraAngel.Enabled = False
        Me.NumericUpDownCameraAngel.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownCameraAngel.Location = New System.Drawing.Point(110, 131)
        Me.NumericUpDownCameraAngel.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownCameraAngel.Name = "NumericUpDownCameraAngel"
        Me.NumericUpDownCameraAngel.Size = New System.Drawing.Size(77, 21)
        Me.NumericUpDownCameraAngel.TabIndex = 51
        Me.NumericUpDownCameraAngel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBoxHiddenCameras
        '
        Me.CheckBoxHiddenCameras.AutoSize = True
        Me.CheckBoxHiddenCameras.Location = New System.Drawing.Point(870, 462)
        Me.CheckBoxHiddenCameras.Name = "CheckBoxHiddenCameras"
        Me.CheckBoxHiddenCameras.Size = New System.Drawing.Size(211, 17)
        Me.CheckBoxHiddenCameras.TabIndex = 62
        Me.CheckBoxHiddenCameras.Text = "import hidden PES 2013 Camera Types"
        Me.CheckBoxHiddenCameras.UseVisualStyleBackColor = True
        '
        'CheckBoxSetAngel
        '
        Me.CheckBoxSetAngel.AutoSize = True
        Me.CheckBoxSetAngel.Enabled = False
        Me.CheckBoxSetAngel.Location = New System.Drawing.Point(697, 201)
        Me.CheckBoxSetAngel.Name = "CheckBoxSetAngel"
        Me.CheckBoxSetAngel.Size = New System.Drawing.Size(71, 17)
        Me.CheckBoxSetAngel.TabIndex = 52
        Me.CheckBoxSetAngel.Text = "set Angle"
        Me.CheckBoxSetAngel.UseVisualStyleBackColor = True
        '
        'ButtonAccept
        '
        Me.ButtonAccept.Image = CType(resources.GetObject("ButtonAccept.Image"), System.Drawing.Image)
        Me.ButtonAccept.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonAccept.Location = New System.Drawing.Point(242, 567)
        Me.ButtonAccept.Name = "ButtonAccept"
        Me.ButtonAccept.Size = New System.Drawing.Size(115, 25)
        Me.ButtonAccept.TabIndex = 66
        Me.ButtonAccept.Text = "accept ..."
        Me.ButtonAccept.UseVisualStyleBackColor = True
        '
        'TextBoxModulatorPitch
        '
        Me.TextBoxModulatorPitch.Location = New System.Drawing.Point(626, 309)
        Me.TextBoxModulatorPitch.Name = "TextBoxModulatorPitch"
        Me.TextBoxModulatorPitch.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxModulatorPitch.TabIndex = 268
        '
        'TextBoxModulatorBlimp
        '
        Me.TextBoxModulatorBlimp.Location = New System.Drawing.Point(626, 282)
        Me.TextBoxModulatorBlimp.Name = "TextBoxModulatorBlimp"
        Me.TextBoxModulatorBlimp.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxModulatorBlimp.TabIndex = 267
        '
        'TextBoxModulatorWide
        '
        Me.TextBoxModulatorWide.Location = New System.Drawing.Point(626, 256)
        Me.TextBoxModulatorWide.Name = "TextBoxModulatorWide"
        Me.TextBoxModulatorWide.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxModulatorWide.TabIndex = 266
        '
        'TextBoxAnglePitch
        '
        Me.TextBoxAnglePitch.Location = New System.Drawing.Point(585, 309)
        Me.TextBoxAnglePitch.Name = "TextBoxAnglePitch"
        Me.TextBoxAnglePitch.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxAnglePitch.TabIndex = 265
        '
        'TextBoxAngleBlimp
        '
        Me.TextBoxAngleBlimp.Location = New System.Drawing.Point(585, 282)
        Me.TextBoxAngleBlimp.Name = "TextBoxAngleBlimp"
        Me.TextBoxAngleBlimp.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxAngleBlimp.TabIndex = 264
        '
        'TextBoxAngleWide
        '
        Me.TextBoxAngleWide.Location = New System.Drawing.Point(585, 256)
        Me.TextBoxAngleWide.Name = "TextBoxAngleWide"
        Me.TextBoxAngleWide.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxAngleWide.TabIndex = 263
        '
        'ListBoxPES10Wide
        '
        Me.ListBoxPES10Wide.FormattingEnabled = True
        Me.ListBoxPES10Wide.Items.AddRange(New Object() {"68", "102", "102", "152", "65", "233", "38", "241", "62", "0", "0", "200", "194", "0", "128", "95", "70", "0", "128", "119", "197", "0", "128", "168", "69", "0", "0", "51", "70", "0", "0", "132", "63", "0", "0", "36"})
        Me.ListBoxPES10Wide.Location = New System.Drawing.Point(15, 87)
        Me.ListBoxPES10Wide.Name = "ListBoxPES10Wide"
        Me.ListBoxPES10Wide.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES10Wide.TabIndex = 269
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 32)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(345, 531)
        Me.TabControl1.TabIndex = 270
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.GroupBoxCameraTye)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(337, 505)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Camera Settings"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(6, 282)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(325, 213)
        Me.PictureBox1.TabIndex = 64
        Me.PictureBox1.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBoxReplay)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(337, 505)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Blur Effect / Replays"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBoxReplay
        '
        Me.GroupBoxReplay.Controls.Add(Me.LabelOffsideReplay)
        Me.GroupBoxReplay.Controls.Add(Me.LabelFoulReplay)
        Me.GroupBoxReplay.Controls.Add(Me.LabelGoalReplay)
        Me.GroupBoxReplay.Controls.Add(Me.LabelReplayShot)
        Me.GroupBoxReplay.Controls.Add(Me.LabelBlur)
        Me.GroupBoxReplay.Controls.Add(Me.CheckBoxBlurEffect)
        Me.GroupBoxReplay.Controls.Add(Me.CheckBoxReplayOffside)
        Me.GroupBoxReplay.Controls.Add(Me.CheckBoxReplayFoul)
        Me.GroupBoxReplay.Controls.Add(Me.CheckBoxReplayShot)
        Me.GroupBoxReplay.Controls.Add(Me.CheckBoxReplayGoal)
        Me.GroupBoxReplay.Location = New System.Drawing.Point(6, 15)
        Me.GroupBoxReplay.Name = "GroupBoxReplay"
        Me.GroupBoxReplay.Size = New System.Drawing.Size(325, 149)
        Me.GroupBoxReplay.TabIndex = 0
        Me.GroupBoxReplay.TabStop = False
        Me.GroupBoxReplay.Text = "Blur Effect and Replay"
        '
        'LabelOffsideReplay
        '
        Me.LabelOffsideReplay.AutoSize = True
        Me.LabelOffsideReplay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOffsideReplay.ForeColor = System.Drawing.Color.Red
        Me.LabelOffsideReplay.Location = New System.Drawing.Point(197, 124)
        Me.LabelOffsideReplay.Name = "LabelOffsideReplay"
        Me.LabelOffsideReplay.Size = New System.Drawing.Size(16, 13)
        Me.LabelOffsideReplay.TabIndex = 8
        Me.LabelOffsideReplay.Text = "..."
        '
        'LabelFoulReplay
        '
        Me.LabelFoulReplay.AutoSize = True
        Me.LabelFoulReplay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFoulReplay.ForeColor = System.Drawing.Color.Red
        Me.LabelFoulReplay.Location = New System.Drawing.Point(197, 101)
        Me.LabelFoulReplay.Name = "LabelFoulReplay"
        Me.LabelFoulReplay.Size = New System.Drawing.Size(16, 13)
        Me.LabelFoulReplay.TabIndex = 7
        Me.LabelFoulReplay.Text = "..."
        '
        'LabelGoalReplay
        '
        Me.LabelGoalReplay.AutoSize = True
        Me.LabelGoalReplay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGoalReplay.ForeColor = System.Drawing.Color.Red
        Me.LabelGoalReplay.Location = New System.Drawing.Point(197, 76)
        Me.LabelGoalReplay.Name = "LabelGoalReplay"
        Me.LabelGoalReplay.Size = New System.Drawing.Size(16, 13)
        Me.LabelGoalReplay.TabIndex = 6
        Me.LabelGoalReplay.Text = "..."
        '
        'LabelReplayShot
        '
        Me.LabelReplayShot.AutoSize = True
        Me.LabelReplayShot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelReplayShot.ForeColor = System.Drawing.Color.Red
        Me.LabelReplayShot.Location = New System.Drawing.Point(197, 53)
        Me.LabelReplayShot.Name = "LabelReplayShot"
        Me.LabelReplayShot.Size = New System.Drawing.Size(16, 13)
        Me.LabelReplayShot.TabIndex = 5
        Me.LabelReplayShot.Text = "..."
        '
        'LabelBlur
        '
        Me.LabelBlur.AutoSize = True
        Me.LabelBlur.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBlur.ForeColor = System.Drawing.Color.Red
        Me.LabelBlur.Location = New System.Drawing.Point(197, 28)
        Me.LabelBlur.Name = "LabelBlur"
        Me.LabelBlur.Size = New System.Drawing.Size(16, 13)
        Me.LabelBlur.TabIndex = 4
        Me.LabelBlur.Text = "..."
        '
        'CheckBoxBlurEffect
        '
        Me.CheckBoxBlurEffect.AutoSize = True
        Me.CheckBoxBlurEffect.Location = New System.Drawing.Point(9, 27)
        Me.CheckBoxBlurEffect.Name = "CheckBoxBlurEffect"
        Me.CheckBoxBlurEffect.Size = New System.Drawing.Size(165, 17)
        Me.CheckBoxBlurEffect.TabIndex = 0
        Me.CheckBoxBlurEffect.Text = "Blur Effect during Replays ..."
        Me.CheckBoxBlurEffect.UseVisualStyleBackColor = True
        '
        'CheckBoxReplayOffside
        '
        Me.CheckBoxReplayOffside.AutoSize = True
        Me.CheckBoxReplayOffside.Location = New System.Drawing.Point(9, 123)
        Me.CheckBoxReplayOffside.Name = "CheckBoxReplayOffside"
        Me.CheckBoxReplayOffside.Size = New System.Drawing.Size(61, 17)
        Me.CheckBoxReplayOffside.TabIndex = 3
        Me.CheckBoxReplayOffside.Text = "Offside"
        Me.CheckBoxReplayOffside.UseVisualStyleBackColor = True
        '
        'CheckBoxReplayFoul
        '
        Me.CheckBoxReplayFoul.AutoSize = True
        Me.CheckBoxReplayFoul.Location = New System.Drawing.Point(9, 100)
        Me.CheckBoxReplayFoul.Name = "CheckBoxReplayFoul"
        Me.CheckBoxReplayFoul.Size = New System.Drawing.Size(46, 17)
        Me.CheckBoxReplayFoul.TabIndex = 2
        Me.CheckBoxReplayFoul.Text = "Foul"
        Me.CheckBoxReplayFoul.UseVisualStyleBackColor = True
        '
        'CheckBoxReplayShot
        '
        Me.CheckBoxReplayShot.AutoSize = True
        Me.CheckBoxReplayShot.Location = New System.Drawing.Point(9, 52)
        Me.CheckBoxReplayShot.Name = "CheckBoxReplayShot"
        Me.CheckBoxReplayShot.Size = New System.Drawing.Size(48, 17)
        Me.CheckBoxReplayShot.TabIndex = 0
        Me.CheckBoxReplayShot.Text = "Shot"
        Me.CheckBoxReplayShot.UseVisualStyleBackColor = True
        '
        'CheckBoxReplayGoal
        '
        Me.CheckBoxReplayGoal.AutoSize = True
        Me.CheckBoxReplayGoal.Location = New System.Drawing.Point(9, 77)
        Me.CheckBoxReplayGoal.Name = "CheckBoxReplayGoal"
        Me.CheckBoxReplayGoal.Size = New System.Drawing.Size(47, 17)
        Me.CheckBoxReplayGoal.TabIndex = 1
        Me.CheckBoxReplayGoal.Text = "Goal"
        Me.CheckBoxReplayGoal.UseVisualStyleBackColor = True
        '
        'GroupBoxBlur
        '
        Me.GroupBoxBlur.Controls.Add(Me.LabelBalls)
        Me.GroupBoxBlur.Controls.Add(Me.CheckBoxBallumunlocked)
        Me.GroupBoxBlur.Controls.Add(Me.LabelStadium)
        Me.GroupBoxBlur.Controls.Add(Me.CheckBoxStadiumunlocked)
        Me.GroupBoxBlur.Controls.Add(Me.LabelGeneral)
        Me.GroupBoxBlur.Controls.Add(Me.CheckBoxGeneralunlocked)
        Me.GroupBoxBlur.Location = New System.Drawing.Point(471, 414)
        Me.GroupBoxBlur.Name = "GroupBoxBlur"
        Me.GroupBoxBlur.Size = New System.Drawing.Size(65, 64)
        Me.GroupBoxBlur.TabIndex = 1
        Me.GroupBoxBlur.TabStop = False
        Me.GroupBoxBlur.Text = "Unlock"
        '
        'LabelBalls
        '
        Me.LabelBalls.AutoSize = True
        Me.LabelBalls.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBalls.ForeColor = System.Drawing.Color.Maroon
        Me.LabelBalls.Location = New System.Drawing.Point(121, 72)
        Me.LabelBalls.Name = "LabelBalls"
        Me.LabelBalls.Size = New System.Drawing.Size(16, 13)
        Me.LabelBalls.TabIndex = 6
        Me.LabelBalls.Text = "..."
        '
        'CheckBoxBallumunlocked
        '
        Me.CheckBoxBallumunlocked.AutoSize = True
        Me.CheckBoxBallumunlocked.Location = New System.Drawing.Point(10, 71)
        Me.CheckBoxBallumunlocked.Name = "CheckBoxBallumunlocked"
        Me.CheckBoxBallumunlocked.Size = New System.Drawing.Size(89, 17)
        Me.CheckBoxBallumunlocked.TabIndex = 5
        Me.CheckBoxBallumunlocked.Text = "Balls Settings"
        Me.CheckBoxBallumunlocked.UseVisualStyleBackColor = True
        '
        'LabelStadium
        '
        Me.LabelStadium.AutoSize = True
        Me.LabelStadium.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStadium.ForeColor = System.Drawing.Color.Maroon
        Me.LabelStadium.Location = New System.Drawing.Point(121, 49)
        Me.LabelStadium.Name = "LabelStadium"
        Me.LabelStadium.Size = New System.Drawing.Size(16, 13)
        Me.LabelStadium.TabIndex = 4
        Me.LabelStadium.Text = "..."
        '
        'CheckBoxStadiumunlocked
        '
        Me.CheckBoxStadiumunlocked.AutoSize = True
        Me.CheckBoxStadiumunlocked.Location = New System.Drawing.Point(10, 48)
        Me.CheckBoxStadiumunlocked.Name = "CheckBoxStadiumunlocked"
        Me.CheckBoxStadiumunlocked.Size = New System.Drawing.Size(106, 17)
        Me.CheckBoxStadiumunlocked.TabIndex = 3
        Me.CheckBoxStadiumunlocked.Text = "Stadium Settings"
        Me.CheckBoxStadiumunlocked.UseVisualStyleBackColor = True
        '
        'LabelGeneral
        '
        Me.LabelGeneral.AutoSize = True
        Me.LabelGeneral.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGeneral.ForeColor = System.Drawing.Color.Maroon
        Me.LabelGeneral.Location = New System.Drawing.Point(121, 26)
        Me.LabelGeneral.Name = "LabelGeneral"
        Me.LabelGeneral.Size = New System.Drawing.Size(16, 13)
        Me.LabelGeneral.TabIndex = 2
        Me.LabelGeneral.Text = "..."
        '
        'CheckBoxGeneralunlocked
        '
        Me.CheckBoxGeneralunlocked.AutoSize = True
        Me.CheckBoxGeneralunlocked.Location = New System.Drawing.Point(10, 25)
        Me.CheckBoxGeneralunlocked.Name = "CheckBoxGeneralunlocked"
        Me.CheckBoxGeneralunlocked.Size = New System.Drawing.Size(105, 17)
        Me.CheckBoxGeneralunlocked.TabIndex = 0
        Me.CheckBoxGeneralunlocked.Text = "General Settings"
        Me.CheckBoxGeneralunlocked.UseVisualStyleBackColor = True
        '
        'LabelTraining
        '
        Me.LabelTraining.AutoSize = True
        Me.LabelTraining.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTraining.ForeColor = System.Drawing.Color.Maroon
        Me.LabelTraining.Location = New System.Drawing.Point(995, 255)
        Me.LabelTraining.Name = "LabelTraining"
        Me.LabelTraining.Size = New System.Drawing.Size(16, 13)
        Me.LabelTraining.TabIndex = 3
        Me.LabelTraining.Text = "..."
        '
        'CheckBoxTrainingunlocked
        '
        Me.CheckBoxTrainingunlocked.AutoSize = True
        Me.CheckBoxTrainingunlocked.Location = New System.Drawing.Point(883, 254)
        Me.CheckBoxTrainingunlocked.Name = "CheckBoxTrainingunlocked"
        Me.CheckBoxTrainingunlocked.Size = New System.Drawing.Size(106, 17)
        Me.CheckBoxTrainingunlocked.TabIndex = 1
        Me.CheckBoxTrainingunlocked.Text = "Training Settings"
        Me.CheckBoxTrainingunlocked.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(966, 326)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 271
        Me.Label4.Text = "max ..."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(867, 326)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 271
        Me.Label3.Text = "med ..."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(772, 326)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 271
        Me.Label2.Text = "low ..."
        '
        'TrackBar22
        '
        Me.TrackBar22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar22.Location = New System.Drawing.Point(827, 285)
        Me.TrackBar22.Maximum = 255
        Me.TrackBar22.Name = "TrackBar22"
        Me.TrackBar22.Size = New System.Drawing.Size(181, 45)
        Me.TrackBar22.TabIndex = 1
        '
        'TextBoxReplayShot
        '
        Me.TextBoxReplayShot.Location = New System.Drawing.Point(797, 42)
        Me.TextBoxReplayShot.Name = "TextBoxReplayShot"
        Me.TextBoxReplayShot.Size = New System.Drawing.Size(32, 21)
        Me.TextBoxReplayShot.TabIndex = 271
        '
        'TextBoxReplayGoal
        '
        Me.TextBoxReplayGoal.Location = New System.Drawing.Point(797, 69)
        Me.TextBoxReplayGoal.Name = "TextBoxReplayGoal"
        Me.TextBoxReplayGoal.Size = New System.Drawing.Size(32, 21)
        Me.TextBoxReplayGoal.TabIndex = 272
        '
        'TextBoxReplayFoul
        '
        Me.TextBoxReplayFoul.Location = New System.Drawing.Point(797, 96)
        Me.TextBoxReplayFoul.Name = "TextBoxReplayFoul"
        Me.TextBoxReplayFoul.Size = New System.Drawing.Size(32, 21)
        Me.TextBoxReplayFoul.TabIndex = 273
        '
        'TextBoxReplayOffside
        '
        Me.TextBoxReplayOffside.Location = New System.Drawing.Point(798, 124)
        Me.TextBoxReplayOffside.Name = "TextBoxReplayOffside"
        Me.TextBoxReplayOffside.Size = New System.Drawing.Size(31, 21)
        Me.TextBoxReplayOffside.TabIndex = 274
        '
        'TextBoxBlurEffect
        '
        Me.TextBoxBlurEffect.Location = New System.Drawing.Point(797, 151)
        Me.TextBoxBlurEffect.Name = "TextBoxBlurEffect"
        Me.TextBoxBlurEffect.Size = New System.Drawing.Size(32, 21)
        Me.TextBoxBlurEffect.TabIndex = 275
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1024, 268)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 22)
        Me.Button1.TabIndex = 276
        Me.Button1.Text = "Daten laden"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ListBoxCameras
        '
        Me.ListBoxCameras.FormattingEnabled = True
        Me.ListBoxCameras.Location = New System.Drawing.Point(1024, 314)
        Me.ListBoxCameras.Name = "ListBoxCameras"
        Me.ListBoxCameras.Size = New System.Drawing.Size(97, 30)
        Me.ListBoxCameras.TabIndex = 277
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1024, 290)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(97, 22)
        Me.Button2.TabIndex = 278
        Me.Button2.Text = "Datei schreiben"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ListBoxPES10Close
        '
        Me.ListBoxPES10Close.FormattingEnabled = True
        Me.ListBoxPES10Close.Items.AddRange(New Object() {"67", "102", "102", "152", "65", "53", "94", "186", "62", "0", "0", "14", "195", "0", "152", "208", "70", "0", "64", "161", "197", "0", "176", "231", "69", "0", "0", "66", "70", "0", "0", "144", "63", "0", "0", "248"})
        Me.ListBoxPES10Close.Location = New System.Drawing.Point(15, 17)
        Me.ListBoxPES10Close.Name = "ListBoxPES10Close"
        Me.ListBoxPES10Close.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES10Close.TabIndex = 279
        '
        'ListBoxPES10Medium
        '
        Me.ListBoxPES10Medium.FormattingEnabled = True
        Me.ListBoxPES10Medium.Items.AddRange(New Object() {"67", "102", "102", "152", "65", "121", "233", "230", "62", "0", "0", "0", "195", "0", "188", "4", "70", "0", "64", "161", "197", "0", "192", "217", "69", "0", "144", "59", "70", "0", "0", "144", "63", "0", "0", "36"})
        Me.ListBoxPES10Medium.Location = New System.Drawing.Point(15, 42)
        Me.ListBoxPES10Medium.Name = "ListBoxPES10Medium"
        Me.ListBoxPES10Medium.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES10Medium.TabIndex = 280
        '
        'ListBoxPES10Long
        '
        Me.ListBoxPES10Long.FormattingEnabled = True
        Me.ListBoxPES10Long.Items.AddRange(New Object() {"68", "102", "102", "152", "65", "166", "155", "4", "63", "0", "0", "200", "194", "0", "188", "46", "70", "0", "160", "140", "197", "0", "192", "201", "69", "0", "248", "47", "70", "0", "0", "132", "63", "0", "0", "36"})
        Me.ListBoxPES10Long.Location = New System.Drawing.Point(15, 65)
        Me.ListBoxPES10Long.Name = "ListBoxPES10Long"
        Me.ListBoxPES10Long.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES10Long.TabIndex = 281
        '
        'ListBoxPES10Broad1
        '
        Me.ListBoxPES10Broad1.FormattingEnabled = True
        Me.ListBoxPES10Broad1.Items.AddRange(New Object() {"68", "102", "102", "152", "65", "195", "245", "168", "62", "0", "0", "0", "195", "0", "128", "53", "70", "0", "128", "59", "197", "0", "64", "181", "69", "0", "112", "57", "70", "0", "0", "144", "63", "0", "0", "0"})
        Me.ListBoxPES10Broad1.Location = New System.Drawing.Point(15, 111)
        Me.ListBoxPES10Broad1.Name = "ListBoxPES10Broad1"
        Me.ListBoxPES10Broad1.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES10Broad1.TabIndex = 282
        '
        'ListBoxPES10Broad2
        '
        Me.ListBoxPES10Broad2.FormattingEnabled = True
        Me.ListBoxPES10Broad2.Items.AddRange(New Object() {"0", "41", "92", "95", "65", "0", "0", "0", "0", "0", "0", "68", "195", "0", "0", "0", "0", "0", "0", "250", "196", "0", "0", "225", "69", "0", "112", "45", "70", "0", "0", "128", "63", "0", "0", "0"})
        Me.ListBoxPES10Broad2.Location = New System.Drawing.Point(15, 134)
        Me.ListBoxPES10Broad2.Name = "ListBoxPES10Broad2"
        Me.ListBoxPES10Broad2.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES10Broad2.TabIndex = 283
        '
        'ListBoxPES10VerticalWide
        '
        Me.ListBoxPES10VerticalWide.FormattingEnabled = True
        Me.ListBoxPES10VerticalWide.Items.AddRange(New Object() {"68", "51", "51", "32", "66", "205", "204", "204", "62", "0", "128", "187", "68", "0", "192", "143", "69", "0", "192", "65", "198", "0", "96", "56", "70", "0", "32", "228", "69", "0", "0", "128", "63", "0", "0", "0"})
        Me.ListBoxPES10VerticalWide.Location = New System.Drawing.Point(15, 157)
        Me.ListBoxPES10VerticalWide.Name = "ListBoxPES10VerticalWide"
        Me.ListBoxPES10VerticalWide.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES10VerticalWide.TabIndex = 284
        '
        'ListBoxPES10Player
        '
        Me.ListBoxPES10Player.FormattingEnabled = True
        Me.ListBoxPES10Player.Items.AddRange(New Object() {"0", "102", "102", "46", "66", "37", "6", "193", "62", "102", "102", "222", "195", "0", "0", "21", "69", "0", "100", "8", "198", "0", "100", "8", "70", "0", "100", "82", "70", "0", "0", "128", "63", "0", "0", "0"})
        Me.ListBoxPES10Player.Location = New System.Drawing.Point(15, 180)
        Me.ListBoxPES10Player.Name = "ListBoxPES10Player"
        Me.ListBoxPES10Player.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES10Player.TabIndex = 285
        '
        'ListBoxPES11Player
        '
        Me.ListBoxPES11Player.FormattingEnabled = True
        Me.ListBoxPES11Player.Items.AddRange(New Object() {"0", "102", "102", "46", "66", "37", "6", "193", "62", "102", "102", "222", "195", "0", "0", "21", "69", "0", "100", "8", "198", "0", "100", "8", "70", "0", "100", "82", "70", "0", "0", "128", "63", "0", "0", "0"})
        Me.ListBoxPES11Player.Location = New System.Drawing.Point(13, 185)
        Me.ListBoxPES11Player.Name = "ListBoxPES11Player"
        Me.ListBoxPES11Player.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES11Player.TabIndex = 293
        '
        'ListBoxPES11VerticalWide
        '
        Me.ListBoxPES11VerticalWide.FormattingEnabled = True
        Me.ListBoxPES11VerticalWide.Items.AddRange(New Object() {"68", "51", "51", "32", "66", "154", "153", "153", "62", "0", "0", "12", "66", "0", "32", "128", "69", "0", "192", "65", "198", "0", "96", "56", "70", "0", "32", "228", "69", "0", "0", "128", "63", "0", "0", "0"})
        Me.ListBoxPES11VerticalWide.Location = New System.Drawing.Point(13, 162)
        Me.ListBoxPES11VerticalWide.Name = "ListBoxPES11VerticalWide"
        Me.ListBoxPES11VerticalWide.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES11VerticalWide.TabIndex = 292
        '
        'ListBoxPES11Broad2
        '
        Me.ListBoxPES11Broad2.FormattingEnabled = True
        Me.ListBoxPES11Broad2.Items.AddRange(New Object() {"67", "41", "92", "95", "65", "25", "4", "150", "62", "0", "0", "68", "195", "0", "96", "116", "70", "0", "0", "250", "196", "0", "0", "225", "69", "0", "112", "45", "70", "236", "81", "56", "62", "0", "0", "128"})
        Me.ListBoxPES11Broad2.Location = New System.Drawing.Point(13, 139)
        Me.ListBoxPES11Broad2.Name = "ListBoxPES11Broad2"
        Me.ListBoxPES11Broad2.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES11Broad2.TabIndex = 291
        '
        'ListBoxPES11Broad1
        '
        Me.ListBoxPES11Broad1.FormattingEnabled = True
        Me.ListBoxPES11Broad1.Items.AddRange(New Object() {"67", "41", "92", "99", "65", "72", "225", "122", "62", "0", "0", "0", "195", "0", "96", "116", "70", "0", "64", "28", "197", "0", "0", "200", "69", "0", "112", "57", "70", "10", "215", "35", "62", "0", "0", "128"})
        Me.ListBoxPES11Broad1.Location = New System.Drawing.Point(13, 116)
        Me.ListBoxPES11Broad1.Name = "ListBoxPES11Broad1"
        Me.ListBoxPES11Broad1.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES11Broad1.TabIndex = 290
        '
        'ListBoxPES11Long
        '
        Me.ListBoxPES11Long.FormattingEnabled = True
        Me.ListBoxPES11Long.Items.AddRange(New Object() {"68", "102", "102", "152", "65", "166", "155", "4", "63", "0", "0", "200", "194", "0", "188", "46", "70", "0", "160", "140", "197", "0", "128", "187", "69", "0", "248", "47", "70", "51", "51", "179", "63", "0", "0", "97"})
        Me.ListBoxPES11Long.Location = New System.Drawing.Point(13, 70)
        Me.ListBoxPES11Long.Name = "ListBoxPES11Long"
        Me.ListBoxPES11Long.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES11Long.TabIndex = 289
        '
        'ListBoxPES11Medium
        '
        Me.ListBoxPES11Medium.FormattingEnabled = True
        Me.ListBoxPES11Medium.Items.AddRange(New Object() {"68", "102", "102", "152", "65", "121", "233", "230", "62", "0", "0", "0", "195", "0", "188", "4", "70", "0", "64", "161", "197", "0", "192", "217", "69", "0", "144", "59", "70", "102", "102", "166", "63", "0", "0", "72"})
        Me.ListBoxPES11Medium.Location = New System.Drawing.Point(13, 47)
        Me.ListBoxPES11Medium.Name = "ListBoxPES11Medium"
        Me.ListBoxPES11Medium.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES11Medium.TabIndex = 288
        '
        'ListBoxPES11Close
        '
        Me.ListBoxPES11Close.FormattingEnabled = True
        Me.ListBoxPES11Close.Items.AddRange(New Object() {"68", "102", "102", "152", "65", "53", "94", "186", "62", "0", "0", "14", "195", "0", "152", "208", "69", "0", "64", "161", "197", "0", "176", "231", "69", "0", "0", "66", "70", "154", "153", "153", "63", "0", "0", "47"})
        Me.ListBoxPES11Close.Location = New System.Drawing.Point(13, 24)
        Me.ListBoxPES11Close.Name = "ListBoxPES11Close"
        Me.ListBoxPES11Close.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES11Close.TabIndex = 287
        '
        'ListBoxPES11Wide
        '
        Me.ListBoxPES11Wide.FormattingEnabled = True
        Me.ListBoxPES11Wide.Items.AddRange(New Object() {"68", "102", "102", "152", "65", "233", "38", "241", "62", "0", "0", "200", "194", "0", "128", "95", "70", "0", "192", "138", "197", "0", "64", "156", "69", "0", "0", "51", "70", "0", "0", "192", "63", "0", "0", "36"})
        Me.ListBoxPES11Wide.Location = New System.Drawing.Point(13, 93)
        Me.ListBoxPES11Wide.Name = "ListBoxPES11Wide"
        Me.ListBoxPES11Wide.Size = New System.Drawing.Size(86, 17)
        Me.ListBoxPES11Wide.TabIndex = 286
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ListBoxPES10Player)
        Me.GroupBox2.Controls.Add(Me.ListBoxPES10VerticalWide)
        Me.GroupBox2.Controls.Add(Me.ListBoxPES10Broad2)
        Me.GroupBox2.Controls.Add(Me.ListBoxPES10Broad1)
        Me.GroupBox2.Controls.Add(Me.ListBoxPES10Long)
        Me.GroupBox2.Controls.Add(Me.ListBoxPES10Medium)
        Me.GroupBox2.Controls.Add(Me.ListBoxPES10Wide)
        Me.GroupBox2.Controls.Add(Me.ListBoxPES10Close)
        Me.GroupBox2.Location = New System.Drawing.Point(456, 37)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(115, 216)
        Me.GroupBox2.TabIndex = 294
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PES 2010 Cameras"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ListBoxPES11Player)
        Me.GroupBox3.Controls.Add(Me.ListBoxPES11VerticalWide)
        Me.GroupBox3.Controls.Add(Me.ListBoxPES11Broad2)
        Me.GroupBox3.Controls.Add(Me.ListBoxPES11Broad1)
        Me.GroupBox3.Controls.Add(Me.ListBoxPES11Long)
        Me.GroupBox3.Controls.Add(Me.ListBoxPES11Medium)
        Me.GroupBox3.Controls.Add(Me.ListBoxPES11Close)
        Me.GroupBox3.Controls.Add(Me.ListBoxPES11Wide)
        Me.GroupBox3.Location = New System.Drawing.Point(577, 39)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(115, 212)
        Me.GroupBox3.TabIndex = 295
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PES 2011 Cameras"
        '
        'ListBoxPES12OriginalCameras
        '
        Me.ListBoxPES12OriginalCameras.FormattingEnabled = True
        Me.ListBoxPES12OriginalCameras.Items.AddRange(New Object() {"22", "68", "102", "102", "152", "65", "53", "94", "186", "62", "0", "0", "14", "195", "0", "152", "208", "69", "0", "64", "161", "197", "0", "176", "231", "69", "0", "0", "66", "70", "0", "0", "128", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "0", "47", "68", "102", "102", "152", "65", "121", "233", "230", "62", "0", "0", "0", "195", "0", "188", "4", "70", "0", "64", "161", "197", "0", "192", "217", "69", "0", "144", "59", "70", "154", "153", "153", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "0", "122", "68", "102", "102", "152", "65", "166", "155", "4", "63", "0", "0", "200", "194", "0", "188", "46", "70", "0", "160", "140", "197", "0", "128", "187", "69", "0", "248", "47", "70", "102", "102", "166", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "128", "137", "68", "102", "102", "128", "65", "31", "133", "235", "62", "0", "0", "128", "194", "0", "192", "140", "70", "0", "192", "138", "197", "0", "64", "156", "69", "0", "0", "51", "70", "51", "51", "179", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "128", "137", "68", "41", "92", "99", "65", "154", "153", "153", "62", "0", "0", "128", "194", "0", "112", "148", "70", "0", "0", "47", "197", "0", "64", "131", "69", "0", "0", "51", "70", "0", "0", "128", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "0", "122", "68", "102", "102", "110", "65", "35", "219", "249", "62", "0", "0", "200", "194", "0", "144", "226", "70", "0", "128", "237", "68", "0", "128", "237", "68", "0", "0", "250", "69", "0", "0", "128", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "128", "9", "68", "41", "92", "99", "65", "20", "174", "135", "62", "0", "0", "0", "0", "0", "64", "156", "70", "0", "0", "122", "196", "0", "0", "150", "69", "0", "112", "57", "70", "10", "215", "35", "62", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "0", "128", "67", "41", "92", "95", "65", "25", "4", "150", "62", "0", "0", "68", "195", "0", "96", "116", "70", "0", "0", "250", "196", "0", "0", "225", "69", "0", "112", "45", "70", "236", "81", "56", "62", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "0", "129", "67", "92", "143", "102", "65", "31", "133", "107", "62", "0", "0", "0", "195", "0", "96", "116", "70", "0", "128", "162", "196", "0", "208", "207", "69", "0", "224", "70", "70", "133", "235", "209", "62", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "0", "208", "67", "102", "102", "152", "65", "47", "221", "164", "62", "0", "0", "100", "195", "0", "152", "208", "69", "0", "192", "161", "197", "0", "128", "218", "69", "0", "0", "56", "70", "0", "0", "144", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "0", "0", "0", "102", "102", "152", "65", "0", "192", "236", "196", "0", "0", "0", "0", "0", "192", "228", "197", "0", "0", "0", "198", "0", "144", "1", "70", "0", "60", "41", "70", "0", "0", "128", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "0", "0", "0", "102", "102", "152", "65", "0", "32", "37", "197", "0", "0", "200", "194", "0", "132", "28", "198", "0", "0", "248", "197", "0", "0", "248", "69", "0", "136", "27", "70", "0", "0", "128", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "0", "0", "0", "102", "102", "152", "65", "0", "80", "126", "197", "0", "0", "200", "194", "0", "180", "82", "198", "0", "128", "231", "197", "0", "128", "231", "69", "0", "64", "13", "70", "0", "0", "128", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "0", "72", "68", "51", "51", "32", "66", "154", "153", "153", "62", "0", "0", "12", "66", "0", "32", "128", "69", "0", "192", "65", "198", "0", "96", "56", "70", "0", "32", "228", "69", "0", "0", "128", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "0", "0", "0", "102", "102", "46", "66", "37", "6", "193", "62", "102", "102", "222", "195", "0", "0", "21", "69", "0", "100", "8", "198", "0", "100", "8", "70", "0", "100", "82", "70", "0", "0", "128", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "0", "0", "0", "205", "204", "133", "66", "37", "6", "193", "62", "205", "204", "100", "195", "0", "0", "44", "66", "0", "100", "8", "198", "0", "100", "8", "70", "0", "100", "82", "70", "0", "0", "128", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61", "0", "0", "0", "0", "205", "204", "54", "66", "102", "102", "230", "190", "205", "204", "100", "195", "0", "192", "90", "196", "0", "100", "8", "198", "0", "100", "8", "70", "0", "100", "82", "70", "0", "0", "128", "63", "205", "204", "204", "62", "0", "0", "128", "63", "88", "57", "52", "61", "205", "204", "76", "61", "82", "73", "157", "57", "82", "73", "29", "58", "205", "204", "76", "61", "231", "29", "167", "60", "10", "215", "35", "61", "205", "204", "204", "61"})
        Me.ListBoxPES12OriginalCameras.Location = New System.Drawing.Point(697, 42)
        Me.ListBoxPES12OriginalCameras.Name = "ListBoxPES12OriginalCameras"
        Me.ListBoxPES12OriginalCameras.Size = New System.Drawing.Size(60, 147)
        Me.ListBoxPES12OriginalCameras.TabIndex = 296
        '
        'lblLoadGame
        '
        Me.lblLoadGame.AutoSize = True
        Me.lblLoadGame.Location = New System.Drawing.Point(10, 573)
        Me.lblLoadGame.Name = "lblLoadGame"
        Me.lblLoadGame.Size = New System.Drawing.Size(19, 13)
        Me.lblLoadGame.TabIndex = 297
        Me.lblLoadGame.Text = "..."
        '
        'TextBoxAngleLiveBroad
        '
        Me.TextBoxAngleLiveBroad.Location = New System.Drawing.Point(667, 281)
        Me.TextBoxAngleLiveBroad.Name = "TextBoxAngleLiveBroad"
        Me.TextBoxAngleLiveBroad.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxAngleLiveBroad.TabIndex = 300
        '
        'TextBoxAnglePlayer
        '
        Me.TextBoxAnglePlayer.Location = New System.Drawing.Point(667, 254)
        Me.TextBoxAnglePlayer.Name = "TextBoxAnglePlayer"
        Me.TextBoxAnglePlayer.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxAnglePlayer.TabIndex = 299
        '
        'TextBoxAngleVertiWide
        '
        Me.TextBoxAngleVertiWide.Location = New System.Drawing.Point(585, 335)
        Me.TextBoxAngleVertiWide.Name = "TextBoxAngleVertiWide"
        Me.TextBoxAngleVertiWide.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxAngleVertiWide.TabIndex = 298
        '
        'TextBoxAngleMidRange
        '
        Me.TextBoxAngleMidRange.Location = New System.Drawing.Point(667, 308)
        Me.TextBoxAngleMidRange.Name = "TextBoxAngleMidRange"
        Me.TextBoxAngleMidRange.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxAngleMidRange.TabIndex = 301
        '
        'TextBoxAnglelLong
        '
        Me.TextBoxAnglelLong.Location = New System.Drawing.Point(667, 335)
        Me.TextBoxAnglelLong.Name = "TextBoxAnglelLong"
        Me.TextBoxAnglelLong.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxAnglelLong.TabIndex = 302
        '
        'TextBoxModulatorLong
        '
        Me.TextBoxModulatorLong.Location = New System.Drawing.Point(708, 335)
        Me.TextBoxModulatorLong.Name = "TextBoxModulatorLong"
        Me.TextBoxModulatorLong.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxModulatorLong.TabIndex = 307
        '
        'TextBoxModulatorMidRange
        '
        Me.TextBoxModulatorMidRange.Location = New System.Drawing.Point(708, 308)
        Me.TextBoxModulatorMidRange.Name = "TextBoxModulatorMidRange"
        Me.TextBoxModulatorMidRange.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxModulatorMidRange.TabIndex = 306
        '
        'TextBoxModulatorLiveBroad
        '
        Me.TextBoxModulatorLiveBroad.Location = New System.Drawing.Point(708, 281)
        Me.TextBoxModulatorLiveBroad.Name = "TextBoxModulatorLiveBroad"
        Me.TextBoxModulatorLiveBroad.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxModulatorLiveBroad.TabIndex = 305
        '
        'TextBoxModulatorPlayer
        '
        Me.TextBoxModulatorPlayer.Location = New System.Drawing.Point(708, 254)
        Me.TextBoxModulatorPlayer.Name = "TextBoxModulatorPlayer"
        Me.TextBoxModulatorPlayer.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxModulatorPlayer.TabIndex = 304
        '
        'TextBoxModulatorVertiWide
        '
        Me.TextBoxModulatorVertiWide.Location = New System.Drawing.Point(626, 335)
        Me.TextBoxModulatorVertiWide.Name = "TextBoxModulatorVertiWide"
        Me.TextBoxModulatorVertiWide.Size = New System.Drawing.Size(35, 21)
        Me.TextBoxModulatorVertiWide.TabIndex = 303
        '
        'CheckBoxEXE100cracked
        '
        Me.CheckBoxEXE100cracked.AutoSize = True
        Me.CheckBoxEXE100cracked.Location = New System.Drawing.Point(997, 162)
        Me.CheckBoxEXE100cracked.Name = "CheckBoxEXE100cracked"
        Me.CheckBoxEXE100cracked.Size = New System.Drawing.Size(151, 17)
        Me.CheckBoxEXE100cracked.TabIndex = 309
        Me.CheckBoxEXE100cracked.Text = "EXE 1.0 cracked Reloaded"
        Me.CheckBoxEXE100cracked.UseVisualStyleBackColor = True
        '
        'CheckBoxEXE100org
        '
        Me.CheckBoxEXE100org.AutoSize = True
        Me.CheckBoxEXE100org.Location = New System.Drawing.Point(907, 162)
        Me.CheckBoxEXE100org.Name = "CheckBoxEXE100org"
        Me.CheckBoxEXE100org.Size = New System.Drawing.Size(82, 17)
        Me.CheckBoxEXE100org.TabIndex = 308
        Me.CheckBoxEXE100org.Text = "EXE 1.0 org"
        Me.CheckBoxEXE100org.UseVisualStyleBackColor = True
        '
        'CheckBoxEXE120cracked
        '
        Me.CheckBoxEXE120cracked.AutoSize = True
        Me.CheckBoxEXE120cracked.Location = New System.Drawing.Point(997, 185)
        Me.CheckBoxEXE120cracked.Name = "CheckBoxEXE120cracked"
        Me.CheckBoxEXE120cracked.Size = New System.Drawing.Size(103, 17)
        Me.CheckBoxEXE120cracked.TabIndex = 311
        Me.CheckBoxEXE120cracked.Text = "EXE 1.2 cracked"
        Me.CheckBoxEXE120cracked.UseVisualStyleBackColor = True
        '
        'CheckBoxEXE120org
        '
        Me.CheckBoxEXE120org.AutoSize = True
        Me.CheckBoxEXE120org.Location = New System.Drawing.Point(907, 185)
        Me.CheckBoxEXE120org.Name = "CheckBoxEXE120org"
        Me.CheckBoxEXE120org.Size = New System.Drawing.Size(82, 17)
        Me.CheckBoxEXE120org.TabIndex = 310
        Me.CheckBoxEXE120org.Text = "EXE 1.2 org"
        Me.CheckBoxEXE120org.UseVisualStyleBackColor = True
        '
        'CheckBoxEXE130cracked
        '
        Me.CheckBoxEXE130cracked.AutoSize = True
        Me.CheckBoxEXE130cracked.Location = New System.Drawing.Point(997, 208)
        Me.CheckBoxEXE130cracked.Name = "CheckBoxEXE130cracked"
        Me.CheckBoxEXE130cracked.Size = New System.Drawing.Size(103, 17)
        Me.CheckBoxEXE130cracked.TabIndex = 313
        Me.CheckBoxEXE130cracked.Text = "EXE 1.3 cracked"
        Me.CheckBoxEXE130cracked.UseVisualStyleBackColor = True
        '
        'CheckBoxEXE130org
        '
        Me.CheckBoxEXE130org.AutoSize = True
        Me.CheckBoxEXE130org.Location = New System.Drawing.Point(907, 208)
        Me.CheckBoxEXE130org.Name = "CheckBoxEXE130org"
        Me.CheckBoxEXE130org.Size = New System.Drawing.Size(82, 17)
        Me.CheckBoxEXE130org.TabIndex = 312
        Me.CheckBoxEXE130org.Text = "EXE 1.3 org"
        Me.CheckBoxEXE130org.UseVisualStyleBackColor = True
        '
        'CheckBoxEXE160cracked
        '
        Me.CheckBoxEXE160cracked.AutoSize = True
        Me.CheckBoxEXE160cracked.Location = New System.Drawing.Point(997, 231)
        Me.CheckBoxEXE160cracked.Name = "CheckBoxEXE160cracked"
        Me.CheckBoxEXE160cracked.Size = New System.Drawing.Size(103, 17)
        Me.CheckBoxEXE160cracked.TabIndex = 315
        Me.CheckBoxEXE160cracked.Text = "EXE 1.6 cracked"
        Me.CheckBoxEXE160cracked.UseVisualStyleBackColor = True
        '
        'CheckBoxEXE160org
        '
        Me.CheckBoxEXE160org.AutoSize = True
        Me.CheckBoxEXE160org.Location = New System.Drawing.Point(907, 231)
        Me.CheckBoxEXE160org.Name = "CheckBoxEXE160org"
        Me.CheckBoxEXE160org.Size = New System.Drawing.Size(82, 17)
        Me.CheckBoxEXE160org.TabIndex = 314
        Me.CheckBoxEXE160org.Text = "EXE 1.6 org"
        Me.CheckBoxEXE160org.UseVisualStyleBackColor = True
        '
        'TextBoxReplayOffside1
        '
        Me.TextBoxReplayOffside1.Location = New System.Drawing.Point(835, 124)
        Me.TextBoxReplayOffside1.Name = "TextBoxReplayOffside1"
        Me.TextBoxReplayOffside1.Size = New System.Drawing.Size(31, 21)
        Me.TextBoxReplayOffside1.TabIndex = 316
        '
        'TextBoxReplayOffside2
        '
        Me.TextBoxReplayOffside2.Location = New System.Drawing.Point(870, 124)
        Me.TextBoxReplayOffside2.Name = "TextBoxReplayOffside2"
        Me.TextBoxReplayOffside2.Size = New System.Drawing.Size(31, 21)
        Me.TextBoxReplayOffside2.TabIndex = 317
        '
        'ListBoxBlurAUS
        '
        Me.ListBoxBlurAUS.FormattingEnabled = True
        Me.ListBoxBlurAUS.Items.AddRange(New Object() {"233", "73", "3", "0", "0", "144"})
        Me.ListBoxBlurAUS.Location = New System.Drawing.Point(471, 259)
        Me.ListBoxBlurAUS.Name = "ListBoxBlurAUS"
        Me.ListBoxBlurAUS.Size = New System.Drawing.Size(39, 82)
        Me.ListBoxBlurAUS.TabIndex = 318
        '
        'ListBoxBlurAN
        '
        Me.ListBoxBlurAN.FormattingEnabled = True
        Me.ListBoxBlurAN.Items.AddRange(New Object() {"15", "132", "72", "3", "0", "0"})
        Me.ListBoxBlurAN.Location = New System.Drawing.Point(516, 259)
        Me.ListBoxBlurAN.Name = "ListBoxBlurAN"
        Me.ListBoxBlurAN.Size = New System.Drawing.Size(39, 82)
        Me.ListBoxBlurAN.TabIndex = 319
        '
        'TextBoxGeneralSettings
        '
        Me.TextBoxGeneralSettings.Location = New System.Drawing.Point(798, 178)
        Me.TextBoxGeneralSettings.Name = "TextBoxGeneralSettings"
        Me.TextBoxGeneralSettings.Size = New System.Drawing.Size(31, 21)
        Me.TextBoxGeneralSettings.TabIndex = 321
        '
        'TextBoxTrainingsSettings
        '
        Me.TextBoxTrainingsSettings.Location = New System.Drawing.Point(797, 205)
        Me.TextBoxTrainingsSettings.Name = "TextBoxTrainingsSettings"
        Me.TextBoxTrainingsSettings.Size = New System.Drawing.Size(32, 21)
        Me.TextBoxTrainingsSettings.TabIndex = 320
        '
        'TextBoxGeneralSettings1
        '
        Me.TextBoxGeneralSettings1.Location = New System.Drawing.Point(835, 178)
        Me.TextBoxGeneralSettings1.Name = "TextBoxGeneralSettings1"
        Me.TextBoxGeneralSettings1.Size = New System.Drawing.Size(31, 21)
        Me.TextBoxGeneralSettings1.TabIndex = 322
        '
        'TextBoxStadiumSettings
        '
        Me.TextBoxStadiumSettings.Location = New System.Drawing.Point(798, 232)
        Me.TextBoxStadiumSettings.Name = "TextBoxStadiumSettings"
        Me.TextBoxStadiumSettings.Size = New System.Drawing.Size(32, 21)
        Me.TextBoxStadiumSettings.TabIndex = 323
        '
        'TextBoxStadiumSettings1
        '
        Me.TextBoxStadiumSettings1.Location = New System.Drawing.Point(798, 259)
        Me.TextBoxStadiumSettings1.Name = "TextBoxStadiumSettings1"
        Me.TextBoxStadiumSettings1.Size = New System.Drawing.Size(32, 21)
        Me.TextBoxStadiumSettings1.TabIndex = 324
        '
        'TextBoxBallSettings
        '
        Me.TextBoxBallSettings.Location = New System.Drawing.Point(835, 205)
        Me.TextBoxBallSettings.Name = "TextBoxBallSettings"
        Me.TextBoxBallSettings.Size = New System.Drawing.Size(32, 21)
        Me.TextBoxBallSettings.TabIndex = 325
        '
        'CheckBoxImportPES2013Hidden
        '
        Me.CheckBoxImportPES2013Hidden.AutoSize = True
        Me.CheckBoxImportPES2013Hidden.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxImportPES2013Hidden.Location = New System.Drawing.Point(690, 575)
        Me.CheckBoxImportPES2013Hidden.Name = "CheckBoxImportPES2013Hidden"
        Me.CheckBoxImportPES2013Hidden.Size = New System.Drawing.Size(244, 17)
        Me.CheckBoxImportPES2013Hidden.TabIndex = 64
        Me.CheckBoxImportPES2013Hidden.Text = "import Hidden PES 2013 Camera Types"
        Me.CheckBoxImportPES2013Hidden.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(885, 428)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(19, 21)
        Me.TextBox1.TabIndex = 349
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(885, 401)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(19, 21)
        Me.TextBox2.TabIndex = 348
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(885, 374)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(19, 21)
        Me.TextBox3.TabIndex = 347
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(860, 428)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(19, 21)
        Me.TextBox4.TabIndex = 346
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(860, 401)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(19, 21)
        Me.TextBox5.TabIndex = 345
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(860, 374)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(19, 21)
        Me.TextBox6.TabIndex = 344
        '
        'TextBoxHiddenVerticalFarFar
        '
        Me.TextBoxHiddenVerticalFarFar.Location = New System.Drawing.Point(835, 428)
        Me.TextBoxHiddenVerticalFarFar.Name = "TextBoxHiddenVerticalFarFar"
        Me.TextBoxHiddenVerticalFarFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenVerticalFarFar.TabIndex = 343
        '
        'TextBoxHiddenVerticalFarNear
        '
        Me.TextBoxHiddenVerticalFarNear.Location = New System.Drawing.Point(835, 401)
        Me.TextBoxHiddenVerticalFarNear.Name = "TextBoxHiddenVerticalFarNear"
        Me.TextBoxHiddenVerticalFarNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenVerticalFarNear.TabIndex = 342
        '
        'TextBoxHiddenVerticalFarHigh
        '
        Me.TextBoxHiddenVerticalFarHigh.Location = New System.Drawing.Point(835, 374)
        Me.TextBoxHiddenVerticalFarHigh.Name = "TextBoxHiddenVerticalFarHigh"
        Me.TextBoxHiddenVerticalFarHigh.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenVerticalFarHigh.TabIndex = 341
        '
        'TextBoxHiddenFrontFar
        '
        Me.TextBoxHiddenFrontFar.Location = New System.Drawing.Point(805, 428)
        Me.TextBoxHiddenFrontFar.Name = "TextBoxHiddenFrontFar"
        Me.TextBoxHiddenFrontFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenFrontFar.TabIndex = 340
        '
        'TextBoxHiddenFrontNear
        '
        Me.TextBoxHiddenFrontNear.Location = New System.Drawing.Point(805, 401)
        Me.TextBoxHiddenFrontNear.Name = "TextBoxHiddenFrontNear"
        Me.TextBoxHiddenFrontNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenFrontNear.TabIndex = 339
        '
        'TextBoxHiddenFrontHigh
        '
        Me.TextBoxHiddenFrontHigh.Location = New System.Drawing.Point(805, 374)
        Me.TextBoxHiddenFrontHigh.Name = "TextBoxHiddenFrontHigh"
        Me.TextBoxHiddenFrontHigh.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenFrontHigh.TabIndex = 338
        '
        'TextBoxHiddenBroadcastingCloseFar
        '
        Me.TextBoxHiddenBroadcastingCloseFar.Location = New System.Drawing.Point(780, 428)
        Me.TextBoxHiddenBroadcastingCloseFar.Name = "TextBoxHiddenBroadcastingCloseFar"
        Me.TextBoxHiddenBroadcastingCloseFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingCloseFar.TabIndex = 337
        '
        'TextBoxHiddenBroadcastingCloseNear
        '
        Me.TextBoxHiddenBroadcastingCloseNear.Location = New System.Drawing.Point(780, 401)
        Me.TextBoxHiddenBroadcastingCloseNear.Name = "TextBoxHiddenBroadcastingCloseNear"
        Me.TextBoxHiddenBroadcastingCloseNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingCloseNear.TabIndex = 336
        '
        'TextBoxHiddenBroadcastingCloseHigh
        '
        Me.TextBoxHiddenBroadcastingCloseHigh.Location = New System.Drawing.Point(780, 374)
        Me.TextBoxHiddenBroadcastingCloseHigh.Name = "TextBoxHiddenBroadcastingCloseHigh"
        Me.TextBoxHiddenBroadcastingCloseHigh.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingCloseHigh.TabIndex = 335
        '
        'TextBoxHiddenBroadcastingLongFar
        '
        Me.TextBoxHiddenBroadcastingLongFar.Location = New System.Drawing.Point(755, 428)
        Me.TextBoxHiddenBroadcastingLongFar.Name = "TextBoxHiddenBroadcastingLongFar"
        Me.TextBoxHiddenBroadcastingLongFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingLongFar.TabIndex = 334
        '
        'TextBoxHiddenBroadcastingLongNear
        '
        Me.TextBoxHiddenBroadcastingLongNear.Location = New System.Drawing.Point(755, 401)
        Me.TextBoxHiddenBroadcastingLongNear.Name = "TextBoxHiddenBroadcastingLongNear"
        Me.TextBoxHiddenBroadcastingLongNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingLongNear.TabIndex = 333
        '
        'TextBoxHiddenBroadcastingLongHigh
        '
        Me.TextBoxHiddenBroadcastingLongHigh.Location = New System.Drawing.Point(755, 374)
        Me.TextBoxHiddenBroadcastingLongHigh.Name = "TextBoxHiddenBroadcastingLongHigh"
        Me.TextBoxHiddenBroadcastingLongHigh.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingLongHigh.TabIndex = 332
        '
        'TextBoxHiddenBroadcastingWideFar
        '
        Me.TextBoxHiddenBroadcastingWideFar.Location = New System.Drawing.Point(721, 428)
        Me.TextBoxHiddenBroadcastingWideFar.Name = "TextBoxHiddenBroadcastingWideFar"
        Me.TextBoxHiddenBroadcastingWideFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingWideFar.TabIndex = 331
        '
        'TextBoxHiddenBroadcastingWideNear
        '
        Me.TextBoxHiddenBroadcastingWideNear.Location = New System.Drawing.Point(721, 401)
        Me.TextBoxHiddenBroadcastingWideNear.Name = "TextBoxHiddenBroadcastingWideNear"
        Me.TextBoxHiddenBroadcastingWideNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingWideNear.TabIndex = 330
        '
        'TextBoxHiddenBroadcastingWideHigh
        '
        Me.TextBoxHiddenBroadcastingWideHigh.Location = New System.Drawing.Point(721, 374)
        Me.TextBoxHiddenBroadcastingWideHigh.Name = "TextBoxHiddenBroadcastingWideHigh"
        Me.TextBoxHiddenBroadcastingWideHigh.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingWideHigh.TabIndex = 329
        '
        'TextBoxHiddenCloseFar
        '
        Me.TextBoxHiddenCloseFar.Location = New System.Drawing.Point(690, 428)
        Me.TextBoxHiddenCloseFar.Name = "TextBoxHiddenCloseFar"
        Me.TextBoxHiddenCloseFar.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenCloseFar.TabIndex = 328
        '
        'TextBoxHiddenCloseNear
        '
        Me.TextBoxHiddenCloseNear.Location = New System.Drawing.Point(690, 401)
        Me.TextBoxHiddenCloseNear.Name = "TextBoxHiddenCloseNear"
        Me.TextBoxHiddenCloseNear.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenCloseNear.TabIndex = 327
        '
        'TextBoxHiddenCloseHigh
        '
        Me.TextBoxHiddenCloseHigh.Location = New System.Drawing.Point(690, 374)
        Me.TextBoxHiddenCloseHigh.Name = "TextBoxHiddenCloseHigh"
        Me.TextBoxHiddenCloseHigh.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenCloseHigh.TabIndex = 326
        '
        'TextBoxHiddenCloseModulator
        '
        Me.TextBoxHiddenCloseModulator.Location = New System.Drawing.Point(690, 484)
        Me.TextBoxHiddenCloseModulator.Name = "TextBoxHiddenCloseModulator"
        Me.TextBoxHiddenCloseModulator.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenCloseModulator.TabIndex = 351
        '
        'TextBoxHiddenCloseAngle
        '
        Me.TextBoxHiddenCloseAngle.Location = New System.Drawing.Point(690, 457)
        Me.TextBoxHiddenCloseAngle.Name = "TextBoxHiddenCloseAngle"
        Me.TextBoxHiddenCloseAngle.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenCloseAngle.TabIndex = 350
        '
        'ListBoxPES2013HiddenClose
        '
        Me.ListBoxPES2013HiddenClose.FormattingEnabled = True
        Me.ListBoxPES2013HiddenClose.Items.AddRange(New Object() {"102", "102", "152", "65", "53", "94", "186", "62", "0", "0", "14", "195", "0", "152", "208", "69", "0", "64", "161", "197", "0", "176", "231", "69", "0", "0", "66", "70", "0", "0", "128", "63", "205", "204", "204", "62", "0", "0"})
        Me.ListBoxPES2013HiddenClose.Location = New System.Drawing.Point(568, 378)
        Me.ListBoxPES2013HiddenClose.Name = "ListBoxPES2013HiddenClose"
        Me.ListBoxPES2013HiddenClose.Size = New System.Drawing.Size(108, 17)
        Me.ListBoxPES2013HiddenClose.TabIndex = 352
        '
        'CheckBoxPES2013HiddenClose
        '
        Me.CheckBoxPES2013HiddenClose.AutoSize = True
        Me.CheckBoxPES2013HiddenClose.Location = New System.Drawing.Point(695, 511)
        Me.CheckBoxPES2013HiddenClose.Name = "CheckBoxPES2013HiddenClose"
        Me.CheckBoxPES2013HiddenClose.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxPES2013HiddenClose.TabIndex = 353
        Me.CheckBoxPES2013HiddenClose.UseVisualStyleBackColor = True
        '
        'ListBoxPES2013HiddenBroadcastingWide
        '
        Me.ListBoxPES2013HiddenBroadcastingWide.FormattingEnabled = True
        Me.ListBoxPES2013HiddenBroadcastingWide.Items.AddRange(New Object() {"41", "92", "99", "65", "20", "174", "135", "62", "0", "0", "0", "0", "0", "64", "156", "70", "0", "0", "122", "196", "0", "0", "150", "69", "0", "112", "57", "70", "10", "215", "35", "62", "205", "204", "204", "62", "0", "0"})
        Me.ListBoxPES2013HiddenBroadcastingWide.Location = New System.Drawing.Point(568, 401)
        Me.ListBoxPES2013HiddenBroadcastingWide.Name = "ListBoxPES2013HiddenBroadcastingWide"
        Me.ListBoxPES2013HiddenBroadcastingWide.Size = New System.Drawing.Size(108, 17)
        Me.ListBoxPES2013HiddenBroadcastingWide.TabIndex = 354
        '
        'CheckBoxPES2013HiddenBroadcastingWide
        '
        Me.CheckBoxPES2013HiddenBroadcastingWide.AutoSize = True
        Me.CheckBoxPES2013HiddenBroadcastingWide.Location = New System.Drawing.Point(726, 511)
        Me.CheckBoxPES2013HiddenBroadcastingWide.Name = "CheckBoxPES2013HiddenBroadcastingWide"
        Me.CheckBoxPES2013HiddenBroadcastingWide.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxPES2013HiddenBroadcastingWide.TabIndex = 357
        Me.CheckBoxPES2013HiddenBroadcastingWide.UseVisualStyleBackColor = True
        '
        'TextBoxHiddenBroadcastingWideModulator
        '
        Me.TextBoxHiddenBroadcastingWideModulator.Location = New System.Drawing.Point(721, 484)
        Me.TextBoxHiddenBroadcastingWideModulator.Name = "TextBoxHiddenBroadcastingWideModulator"
        Me.TextBoxHiddenBroadcastingWideModulator.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingWideModulator.TabIndex = 356
        '
        'TextBoxHiddenBroadcastingWideAngle
        '
        Me.TextBoxHiddenBroadcastingWideAngle.Location = New System.Drawing.Point(721, 457)
        Me.TextBoxHiddenBroadcastingWideAngle.Name = "TextBoxHiddenBroadcastingWideAngle"
        Me.TextBoxHiddenBroadcastingWideAngle.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingWideAngle.TabIndex = 355
        '
        'CheckBoxPES2013HiddenBroadcastingClose
        '
        Me.CheckBoxPES2013HiddenBroadcastingClose.AutoSize = True
        Me.CheckBoxPES2013HiddenBroadcastingClose.Location = New System.Drawing.Point(792, 511)
        Me.CheckBoxPES2013HiddenBroadcastingClose.Name = "CheckBoxPES2013HiddenBroadcastingClose"
        Me.CheckBoxPES2013HiddenBroadcastingClose.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxPES2013HiddenBroadcastingClose.TabIndex = 363
        Me.CheckBoxPES2013HiddenBroadcastingClose.UseVisualStyleBackColor = True
        '
        'TextBoxHiddenBroadcastingCloseModulator
        '
        Me.TextBoxHiddenBroadcastingCloseModulator.Location = New System.Drawing.Point(787, 484)
        Me.TextBoxHiddenBroadcastingCloseModulator.Name = "TextBoxHiddenBroadcastingCloseModulator"
        Me.TextBoxHiddenBroadcastingCloseModulator.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingCloseModulator.TabIndex = 362
        '
        'TextBoxHiddenBroadcastingCloseAngle
        '
        Me.TextBoxHiddenBroadcastingCloseAngle.Location = New System.Drawing.Point(787, 457)
        Me.TextBoxHiddenBroadcastingCloseAngle.Name = "TextBoxHiddenBroadcastingCloseAngle"
        Me.TextBoxHiddenBroadcastingCloseAngle.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingCloseAngle.TabIndex = 361
        '
        'CheckBoxPES2013HiddenBroadcastingLong
        '
        Me.CheckBoxPES2013HiddenBroadcastingLong.AutoSize = True
        Me.CheckBoxPES2013HiddenBroadcastingLong.Location = New System.Drawing.Point(761, 511)
        Me.CheckBoxPES2013HiddenBroadcastingLong.Name = "CheckBoxPES2013HiddenBroadcastingLong"
        Me.CheckBoxPES2013HiddenBroadcastingLong.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxPES2013HiddenBroadcastingLong.TabIndex = 360
        Me.CheckBoxPES2013HiddenBroadcastingLong.UseVisualStyleBackColor = True
        '
        'TextBoxHiddenBroadcastingLongModulator
        '
        Me.TextBoxHiddenBroadcastingLongModulator.Location = New System.Drawing.Point(756, 484)
        Me.TextBoxHiddenBroadcastingLongModulator.Name = "TextBoxHiddenBroadcastingLongModulator"
        Me.TextBoxHiddenBroadcastingLongModulator.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingLongModulator.TabIndex = 359
        '
        'TextBoxHiddenBroadcastingLongAngle
        '
        Me.TextBoxHiddenBroadcastingLongAngle.Location = New System.Drawing.Point(756, 457)
        Me.TextBoxHiddenBroadcastingLongAngle.Name = "TextBoxHiddenBroadcastingLongAngle"
        Me.TextBoxHiddenBroadcastingLongAngle.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenBroadcastingLongAngle.TabIndex = 358
        '
        'ListBoxPES2013HiddenBroadcastingLong
        '
        Me.ListBoxPES2013HiddenBroadcastingLong.FormattingEnabled = True
        Me.ListBoxPES2013HiddenBroadcastingLong.Items.AddRange(New Object() {"41", "92", "99", "65", "20", "174", "135", "62", "0", "0", "0", "0", "0", "64", "156", "70", "0", "0", "122", "196", "0", "0", "150", "69", "0", "112", "57", "70", "10", "215", "35", "62", "205", "204", "204", "62", "0", "0"})
        Me.ListBoxPES2013HiddenBroadcastingLong.Location = New System.Drawing.Point(568, 424)
        Me.ListBoxPES2013HiddenBroadcastingLong.Name = "ListBoxPES2013HiddenBroadcastingLong"
        Me.ListBoxPES2013HiddenBroadcastingLong.Size = New System.Drawing.Size(108, 17)
        Me.ListBoxPES2013HiddenBroadcastingLong.TabIndex = 364
        '
        'ListBoxPES2013HiddenBroadcastingClose
        '
        Me.ListBoxPES2013HiddenBroadcastingClose.FormattingEnabled = True
        Me.ListBoxPES2013HiddenBroadcastingClose.Items.AddRange(New Object() {"102", "102", "152", "65", "47", "221", "164", "62", "0", "0", "100", "195", "0", "152", "208", "69", "0", "192", "161", "197", "0", "128", "218", "69", "0", "0", "56", "70", "0", "0", "144", "63", "205", "204", "204", "62", "0", "0"})
        Me.ListBoxPES2013HiddenBroadcastingClose.Location = New System.Drawing.Point(568, 447)
        Me.ListBoxPES2013HiddenBroadcastingClose.Name = "ListBoxPES2013HiddenBroadcastingClose"
        Me.ListBoxPES2013HiddenBroadcastingClose.Size = New System.Drawing.Size(108, 17)
        Me.ListBoxPES2013HiddenBroadcastingClose.TabIndex = 365
        '
        'CheckBoxPES2013HiddenFront
        '
        Me.CheckBoxPES2013HiddenFront.AutoSize = True
        Me.CheckBoxPES2013HiddenFront.Location = New System.Drawing.Point(815, 511)
        Me.CheckBoxPES2013HiddenFront.Name = "CheckBoxPES2013HiddenFront"
        Me.CheckBoxPES2013HiddenFront.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxPES2013HiddenFront.TabIndex = 368
        Me.CheckBoxPES2013HiddenFront.UseVisualStyleBackColor = True
        '
        'TextBoxHiddenFrontModulator
        '
        Me.TextBoxHiddenFrontModulator.Location = New System.Drawing.Point(810, 484)
        Me.TextBoxHiddenFrontModulator.Name = "TextBoxHiddenFrontModulator"
        Me.TextBoxHiddenFrontModulator.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenFrontModulator.TabIndex = 367
        '
        'TextBoxHiddenFrontAngle
        '
        Me.TextBoxHiddenFrontAngle.Location = New System.Drawing.Point(810, 457)
        Me.TextBoxHiddenFrontAngle.Name = "TextBoxHiddenFrontAngle"
        Me.TextBoxHiddenFrontAngle.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenFrontAngle.TabIndex = 366
        '
        'ListBoxPES2013HiddenFront
        '
        Me.ListBoxPES2013HiddenFront.FormattingEnabled = True
        Me.ListBoxPES2013HiddenFront.Items.AddRange(New Object() {"205", "204", "54", "66", "102", "102", "230", "190", "205", "204", "100", "195", "0", "192", "90", "196", "0", "100", "8", "198", "0", "100", "8", "70", "0", "100", "82", "70", "0", "0", "128", "63", "205", "204", "204", "62", "0", "0"})
        Me.ListBoxPES2013HiddenFront.Location = New System.Drawing.Point(568, 470)
        Me.ListBoxPES2013HiddenFront.Name = "ListBoxPES2013HiddenFront"
        Me.ListBoxPES2013HiddenFront.Size = New System.Drawing.Size(108, 17)
        Me.ListBoxPES2013HiddenFront.TabIndex = 369
        '
        'CheckBoxPES2013HiddenVerticalFar
        '
        Me.CheckBoxPES2013HiddenVerticalFar.AutoSize = True
        Me.CheckBoxPES2013HiddenVerticalFar.Location = New System.Drawing.Point(840, 511)
        Me.CheckBoxPES2013HiddenVerticalFar.Name = "CheckBoxPES2013HiddenVerticalFar"
        Me.CheckBoxPES2013HiddenVerticalFar.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxPES2013HiddenVerticalFar.TabIndex = 372
        Me.CheckBoxPES2013HiddenVerticalFar.UseVisualStyleBackColor = True
        '
        'TextBoxHiddenVerticalFarModulator
        '
        Me.TextBoxHiddenVerticalFarModulator.Location = New System.Drawing.Point(835, 484)
        Me.TextBoxHiddenVerticalFarModulator.Name = "TextBoxHiddenVerticalFarModulator"
        Me.TextBoxHiddenVerticalFarModulator.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenVerticalFarModulator.TabIndex = 371
        '
        'TextBoxHiddenVerticalFarAngle
        '
        Me.TextBoxHiddenVerticalFarAngle.Location = New System.Drawing.Point(835, 457)
        Me.TextBoxHiddenVerticalFarAngle.Name = "TextBoxHiddenVerticalFarAngle"
        Me.TextBoxHiddenVerticalFarAngle.Size = New System.Drawing.Size(19, 21)
        Me.TextBoxHiddenVerticalFarAngle.TabIndex = 370
        '
        'ListBoxPES2013HiddenVerticalFar
        '
        Me.ListBoxPES2013HiddenVerticalFar.FormattingEnabled = True
        Me.ListBoxPES2013HiddenVerticalFar.Items.AddRange(New Object() {"51", "51", "32", "66", "154", "153", "153", "62", "0", "0", "12", "66", "0", "32", "128", "69", "0", "192", "65", "198", "0", "96", "56", "70", "0", "32", "228", "69", "0", "0", "128", "63", "205", "204", "204", "62", "0", "0"})
        Me.ListBoxPES2013HiddenVerticalFar.Location = New System.Drawing.Point(568, 493)
        Me.ListBoxPES2013HiddenVerticalFar.Name = "ListBoxPES2013HiddenVerticalFar"
        Me.ListBoxPES2013HiddenVerticalFar.Size = New System.Drawing.Size(108, 17)
        Me.ListBoxPES2013HiddenVerticalFar.TabIndex = 373
        '
        'CheckBoxEXE100cracked1
        '
        Me.CheckBoxEXE100cracked1.AutoSize = True
        Me.CheckBoxEXE100cracked1.Location = New System.Drawing.Point(997, 116)
        Me.CheckBoxEXE100cracked1.Name = "CheckBoxEXE100cracked1"
        Me.CheckBoxEXE100cracked1.Size = New System.Drawing.Size(143, 17)
        Me.CheckBoxEXE100cracked1.TabIndex = 374
        Me.CheckBoxEXE100cracked1.Text = "EXE 1.0 cracked Skidrow"
        Me.CheckBoxEXE100cracked1.UseVisualStyleBackColor = True
        '
        'CheckBoxEXE140cracked
        '
        Me.CheckBoxEXE140cracked.AutoSize = True
        Me.CheckBoxEXE140cracked.Location = New System.Drawing.Point(1020, 374)
        Me.CheckBoxEXE140cracked.Name = "CheckBoxEXE140cracked"
        Me.CheckBoxEXE140cracked.Size = New System.Drawing.Size(103, 17)
        Me.CheckBoxEXE140cracked.TabIndex = 376
        Me.CheckBoxEXE140cracked.Text = "EXE 1.4 cracked"
        Me.CheckBoxEXE140cracked.UseVisualStyleBackColor = True
        '
        'CheckBoxEXE140org
        '
        Me.CheckBoxEXE140org.AutoSize = True
        Me.CheckBoxEXE140org.Location = New System.Drawing.Point(930, 374)
        Me.CheckBoxEXE140org.Name = "CheckBoxEXE140org"
        Me.CheckBoxEXE140org.Size = New System.Drawing.Size(82, 17)
        Me.CheckBoxEXE140org.TabIndex = 375
        Me.CheckBoxEXE140org.Text = "EXE 1.4 org"
        Me.CheckBoxEXE140org.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(256, 5)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(100, 13)
        Me.LinkLabel1.TabIndex = 377
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.pes-online.de"
        '
        'TextBoxPfadSystem
        '
        Me.TextBoxPfadSystem.Location = New System.Drawing.Point(930, 424)
        Me.TextBoxPfadSystem.Name = "TextBoxPfadSystem"
        Me.TextBoxPfadSystem.Size = New System.Drawing.Size(189, 21)
        Me.TextBoxPfadSystem.TabIndex = 379
        '
        'TextBoxSYSMidRange
        '
        Me.TextBoxSYSMidRange.Location = New System.Drawing.Point(404, 50)
        Me.TextBoxSYSMidRange.Name = "TextBoxSYSMidRange"
        Me.TextBoxSYSMidRange.Size = New System.Drawing.Size(34, 21)
        Me.TextBoxSYSMidRange.TabIndex = 380
        Me.TextBoxSYSMidRange.Text = "9"
        '
        'TextBoxSYSLong
        '
        Me.TextBoxSYSLong.Location = New System.Drawing.Point(404, 75)
        Me.TextBoxSYSLong.Name = "TextBoxSYSLong"
        Me.TextBoxSYSLong.Size = New System.Drawing.Size(34, 21)
        Me.TextBoxSYSLong.TabIndex = 381
        Me.TextBoxSYSLong.Text = "9"
        '
        'TextBoxSYSWide
        '
        Me.TextBoxSYSWide.Location = New System.Drawing.Point(404, 102)
        Me.TextBoxSYSWide.Name = "TextBoxSYSWide"
        Me.TextBoxSYSWide.Size = New System.Drawing.Size(34, 21)
        Me.TextBoxSYSWide.TabIndex = 382
        Me.TextBoxSYSWide.Text = "9"
        '
        'TextBoxSYSPitchSide
        '
        Me.TextBoxSYSPitchSide.Location = New System.Drawing.Point(404, 129)
        Me.TextBoxSYSPitchSide.Name = "TextBoxSYSPitchSide"
        Me.TextBoxSYSPitchSide.Size = New System.Drawing.Size(34, 21)
        Me.TextBoxSYSPitchSide.TabIndex = 383
        Me.TextBoxSYSPitchSide.Text = "9"
        '
        'TextBoxSYSLiveBroad
        '
        Me.TextBoxSYSLiveBroad.Location = New System.Drawing.Point(404, 158)
        Me.TextBoxSYSLiveBroad.Name = "TextBoxSYSLiveBroad"
        Me.TextBoxSYSLiveBroad.Size = New System.Drawing.Size(34, 21)
        Me.TextBoxSYSLiveBroad.TabIndex = 384
        Me.TextBoxSYSLiveBroad.Text = "4"
        '
        'TextBoxSYSVertical
        '
        Me.TextBoxSYSVertical.Location = New System.Drawing.Point(404, 185)
        Me.TextBoxSYSVertical.Name = "TextBoxSYSVertical"
        Me.TextBoxSYSVertical.Size = New System.Drawing.Size(34, 21)
        Me.TextBoxSYSVertical.TabIndex = 385
        Me.TextBoxSYSVertical.Text = "5"
        '
        'TextBoxSYSPlayer
        '
        Me.TextBoxSYSPlayer.Location = New System.Drawing.Point(404, 212)
        Me.TextBoxSYSPlayer.Name = "TextBoxSYSPlayer"
        Me.TextBoxSYSPlayer.Size = New System.Drawing.Size(34, 21)
        Me.TextBoxSYSPlayer.TabIndex = 386
        Me.TextBoxSYSPlayer.Text = "6"
        '
        'TextBoxSYSBlimp
        '
        Me.TextBoxSYSBlimp.Location = New System.Drawing.Point(404, 239)
        Me.TextBoxSYSBlimp.Name = "TextBoxSYSBlimp"
        Me.TextBoxSYSBlimp.Size = New System.Drawing.Size(34, 21)
        Me.TextBoxSYSBlimp.TabIndex = 387
        Me.TextBoxSYSBlimp.Text = "7"
        '
        'ButtonSaveFullEdit
        '
        Me.ButtonSaveFullEdit.Enabled = False
        Me.ButtonSaveFullEdit.Location = New System.Drawing.Point(404, 266)
        Me.ButtonSaveFullEdit.Name = "ButtonSaveFullEdit"
        Me.ButtonSaveFullEdit.Size = New System.Drawing.Size(34, 21)
        Me.ButtonSaveFullEdit.TabIndex = 388
        '
        'CameraSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(366, 618)
        Me.Controls.Add(Me.ButtonSaveFullEdit)
        Me.Controls.Add(Me.TextBoxSYSBlimp)
        Me.Controls.Add(Me.TextBoxSYSPlayer)
        Me.Controls.Add(Me.TextBoxSYSVertical)
        Me.Controls.Add(Me.TextBoxSYSLiveBroad)
        Me.Controls.Add(Me.TextBoxSYSPitchSide)
        Me.Controls.Add(Me.TextBoxSYSWide)
        Me.Controls.Add(Me.TextBoxSYSLong)
        Me.Controls.Add(Me.TextBoxSYSMidRange)
        Me.Controls.Add(Me.TextBoxPfadSystem)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.CheckBoxEXE140cracked)
        Me.Controls.Add(Me.CheckBoxEXE140org)
        Me.Controls.Add(Me.CheckBoxEXE100cracked1)
        Me.Controls.Add(Me.GroupBoxBlur)
        Me.Controls.Add(Me.ListBoxPES2013HiddenVerticalFar)
        Me.Controls.Add(Me.CheckBoxPES2013HiddenVerticalFar)
        Me.Controls.Add(Me.TextBoxHiddenVerticalFarModulator)
        Me.Controls.Add(Me.TextBoxHiddenVerticalFarAngle)
        Me.Controls.Add(Me.ListBoxPES2013HiddenFront)
        Me.Controls.Add(Me.CheckBoxPES2013HiddenFront)
        Me.Controls.Add(Me.TextBoxHiddenFrontModulator)
        Me.Controls.Add(Me.TextBoxHiddenFrontAngle)
        Me.Controls.Add(Me.ListBoxPES2013HiddenBroadcastingClose)
        Me.Controls.Add(Me.ListBoxPES2013HiddenBroadcastingLong)
        Me.Controls.Add(Me.CheckBoxPES2013HiddenBroadcastingClose)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingCloseModulator)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingCloseAngle)
        Me.Controls.Add(Me.CheckBoxPES2013HiddenBroadcastingLong)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingLongModulator)
        Me.Controls.Add(Me.TrackBar22)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingLongAngle)
        Me.Controls.Add(Me.CheckBoxPES2013HiddenBroadcastingWide)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingWideModulator)
        Me.Controls.Add(Me.CheckBoxHiddenCameras)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingWideAngle)
        Me.Controls.Add(Me.ListBoxPES2013HiddenBroadcastingWide)
        Me.Controls.Add(Me.CheckBoxPES2013HiddenClose)
        Me.Controls.Add(Me.ListBoxPES2013HiddenClose)
        Me.Controls.Add(Me.TextBoxHiddenCloseModulator)
        Me.Controls.Add(Me.TextBoxHiddenCloseAngle)
        Me.Controls.Add(Me.CheckBoxImportPES2013Hidden)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBoxHiddenVerticalFarFar)
        Me.Controls.Add(Me.TextBoxHiddenVerticalFarNear)
        Me.Controls.Add(Me.TextBoxHiddenVerticalFarHigh)
        Me.Controls.Add(Me.TextBoxHiddenFrontFar)
        Me.Controls.Add(Me.TextBoxHiddenFrontNear)
        Me.Controls.Add(Me.TextBoxHiddenFrontHigh)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingCloseFar)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingCloseNear)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingCloseHigh)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingLongFar)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingLongNear)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingLongHigh)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingWideFar)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingWideNear)
        Me.Controls.Add(Me.TextBoxHiddenBroadcastingWideHigh)
        Me.Controls.Add(Me.TextBoxHiddenCloseFar)
        Me.Controls.Add(Me.TextBoxHiddenCloseNear)
        Me.Controls.Add(Me.TextBoxHiddenCloseHigh)
        Me.Controls.Add(Me.TextBoxBallSettings)
        Me.Controls.Add(Me.TextBoxStadiumSettings1)
        Me.Controls.Add(Me.TextBoxStadiumSettings)
        Me.Controls.Add(Me.LabelTraining)
        Me.Controls.Add(Me.TextBoxGeneralSettings1)
        Me.Controls.Add(Me.CheckBoxTrainingunlocked)
        Me.Controls.Add(Me.TextBoxGeneralSettings)
        Me.Controls.Add(Me.TextBoxTrainingsSettings)
        Me.Controls.Add(Me.ListBoxBlurAN)
        Me.Controls.Add(Me.ListBoxBlurAUS)
        Me.Controls.Add(Me.TextBoxReplayOffside2)
        Me.Controls.Add(Me.TextBoxReplayOffside1)
        Me.Controls.Add(Me.CheckBoxEXE160cracked)
        Me.Controls.Add(Me.CheckBoxEXE160org)
        Me.Controls.Add(Me.CheckBoxEXE130cracked)
        Me.Controls.Add(Me.CheckBoxEXE130org)
        Me.Controls.Add(Me.CheckBoxEXE120cracked)
        Me.Controls.Add(Me.CheckBoxEXE120org)
        Me.Controls.Add(Me.CheckBoxEXE100cracked)
        Me.Controls.Add(Me.CheckBoxEXE100org)
        Me.Controls.Add(Me.TextBoxModulatorLong)
        Me.Controls.Add(Me.TextBoxModulatorMidRange)
        Me.Controls.Add(Me.TextBoxModulatorLiveBroad)
        Me.Controls.Add(Me.TextBoxModulatorPlayer)
        Me.Controls.Add(Me.TextBoxModulatorVertiWide)
        Me.Controls.Add(Me.TextBoxAnglelLong)
        Me.Controls.Add(Me.TextBoxAngleMidRange)
        Me.Controls.Add(Me.TextBoxAngleLiveBroad)
        Me.Controls.Add(Me.TextBoxAnglePlayer)
        Me.Controls.Add(Me.TextBoxAngleVertiWide)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblLoadGame)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ListBoxPES12OriginalCameras)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ListBoxCameras)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBoxBlurEffect)
        Me.Controls.Add(Me.TextBoxReplayOffside)
        Me.Controls.Add(Me.TextBoxReplayFoul)
        Me.Controls.Add(Me.TextBoxReplayGoal)
        Me.Controls.Add(Me.TextBoxReplayShot)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TextBoxModulatorPitch)
        Me.Controls.Add(Me.TextBoxModulatorBlimp)
        Me.Controls.Add(Me.TextBoxModulatorWide)
        Me.Controls.Add(Me.TextBoxAnglePitch)
        Me.Controls.Add(Me.TextBoxAngleBlimp)
        Me.Controls.Add(Me.TextBoxAngleWide)
        Me.Controls.Add(Me.ButtonAccept)
        Me.Controls.Add(Me.CheckBoxEXE110cracked)
        Me.Controls.Add(Me.CheckBoxSetAngel)
        Me.Controls.Add(Me.CheckBoxEXE110org)
        Me.Controls.Add(Me.TextBoxPfad)
        Me.Controls.Add(Me.TextBoxLongFar)
        Me.Controls.Add(Me.TextBoxLongNear)
        Me.Controls.Add(Me.TextBoxLongHeight)
        Me.Controls.Add(Me.TextBoxMidRangeFar)
        Me.Controls.Add(Me.TextBoxMidRangeNear)
        Me.Controls.Add(Me.TextBoxMidRangeHeight)
        Me.Controls.Add(Me.TextBoxLiveBroadFar)
        Me.Controls.Add(Me.TextBoxLiveBroadNear)
        Me.Controls.Add(Me.TextBoxLiveBroadHeight)
        Me.Controls.Add(Me.TextBoxPlayFar)
        Me.Controls.Add(Me.TextBoxPlayNear)
        Me.Controls.Add(Me.TextBoxPlayHeight)
        Me.Controls.Add(Me.TextBoxVertWideFar)
        Me.Controls.Add(Me.TextBoxVertWideNear)
        Me.Controls.Add(Me.TextBoxVertWideHeight)
        Me.Controls.Add(Me.TextBoxPitchFar)
        Me.Controls.Add(Me.TextBoxPitchNear)
        Me.Controls.Add(Me.TextBoxPitchHeight)
        Me.Controls.Add(Me.TextBoxNormalBlimpFar)
        Me.Controls.Add(Me.TextBoxNormalBlimpNear)
        Me.Controls.Add(Me.TextBoxNormalBlimpHeight)
        Me.Controls.Add(Me.TextBoxNormalWideFar)
        Me.Controls.Add(Me.TextBoxNormalwideNear)
        Me.Controls.Add(Me.TextBoxNormalWideHeight)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CameraSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PES 2014 - Camera Settings"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBoxCameraTye.ResumeLayout(False)
        Me.GroupBoxCameraTye.PerformLayout()
        CType(Me.TrackBarModulator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarFar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarNear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarHigh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCameraModulator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFarSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNearSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCameraAngel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBoxReplay.ResumeLayout(False)
        Me.GroupBoxReplay.PerformLayout()
        Me.GroupBoxBlur.ResumeLayout(False)
        Me.GroupBoxBlur.PerformLayout()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenEXEOriginalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenEXECrackedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveEXEOriginalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveEXECrackedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReadmeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PesonlinedeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PescornernetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ModdingwaycomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBoxLongFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLongNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLongHeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMidRangeFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMidRangeNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMidRangeHeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLiveBroadFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLiveBroadNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLiveBroadHeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPlayFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPlayNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPlayHeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVertWideFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVertWideNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVertWideHeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPitchFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPitchNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPitchHeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalBlimpFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalBlimpNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalBlimpHeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalWideFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalwideNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNormalWideHeight As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPfad As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxEXE110org As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEXE110cracked As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxCameraTye As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxCamera As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownFarSide As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownNearSide As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelHight As System.Windows.Forms.Label
    Friend WithEvents LabelNear As System.Windows.Forms.Label
    Friend WithEvents LabelFar As System.Windows.Forms.Label
    Friend WithEvents LabelCameraAngel As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownCameraAngel As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxSetAngel As System.Windows.Forms.CheckBox
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBoximportPES11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoximportPES10 As System.Windows.Forms.CheckBox
    Friend WithEvents RestorePES2012CameraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonAccept As System.Windows.Forms.Button
    Friend WithEvents TextBoxModulatorPitch As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModulatorBlimp As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModulatorWide As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAnglePitch As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAngleBlimp As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAngleWide As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDownCameraModulator As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBoxPES10Wide As System.Windows.Forms.ListBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents BackupPES2012exeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBoxBlur As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar22 As System.Windows.Forms.TrackBar
    Friend WithEvents CheckBoxBlurEffect As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxReplay As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxReplayOffside As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxReplayFoul As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxReplayShot As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxReplayGoal As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxReplayShot As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxReplayGoal As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxReplayFoul As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxReplayOffside As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBlurEffect As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListBoxCameras As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ListBoxPES10Close As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES10Medium As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES10Long As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES10Broad1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES10Broad2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES10VerticalWide As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES10Player As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES11Player As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES11VerticalWide As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES11Broad2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES11Broad1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES11Long As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES11Medium As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES11Close As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES11Wide As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBoxPES12OriginalCameras As System.Windows.Forms.ListBox
    Friend WithEvents lblLoadGame As System.Windows.Forms.Label
    Friend WithEvents TextBoxAngleLiveBroad As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAnglePlayer As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAngleVertiWide As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAngleMidRange As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAnglelLong As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModulatorLong As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModulatorMidRange As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModulatorLiveBroad As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModulatorPlayer As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModulatorVertiWide As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripOpen100Original As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSave100Org As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripOpenSkidrow1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSaveRealoaded1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBoxEXE100cracked As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEXE100org As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEXE120cracked As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEXE120org As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEXE130cracked As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEXE130org As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEXE160cracked As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEXE160org As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTrainingunlocked As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGeneralunlocked As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxReplayOffside1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxReplayOffside2 As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxBlurAUS As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxBlurAN As System.Windows.Forms.ListBox
    Friend WithEvents TextBoxGeneralSettings As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTrainingsSettings As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGeneralSettings1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelTraining As System.Windows.Forms.Label
    Friend WithEvents LabelGeneral As System.Windows.Forms.Label
    Friend WithEvents CheckBoxHiddenCameras As System.Windows.Forms.CheckBox
    Friend WithEvents LabelStadium As System.Windows.Forms.Label
    Friend WithEvents CheckBoxStadiumunlocked As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxStadiumSettings As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStadiumSettings1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBalls As System.Windows.Forms.Label
    Friend WithEvents CheckBoxBallumunlocked As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxBallSettings As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxImportPES2013Hidden As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenVerticalFarFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenVerticalFarNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenVerticalFarHigh As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenFrontFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenFrontNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenFrontHigh As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenBroadcastingCloseFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenBroadcastingCloseNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenBroadcastingCloseHigh As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenBroadcastingLongFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenBroadcastingLongNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenBroadcastingLongHigh As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenBroadcastingWideFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenBroadcastingWideNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenBroadcastingWideHigh As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenCloseFar As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenCloseNear As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenCloseHigh As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenCloseModulator As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenCloseAngle As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxPES2013HiddenClose As System.Windows.Forms.ListBox
    Friend WithEvents CheckBoxPES2013HiddenClose As System.Windows.Forms.CheckBox
    Friend WithEvents ListBoxPES2013HiddenBroadcastingWide As System.Windows.Forms.ListBox
    Friend WithEvents CheckBoxPES2013HiddenBroadcastingWide As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxHiddenBroadcastingWideModulator As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenBroadcastingWideAngle As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPES2013HiddenBroadcastingClose As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxHiddenBroadcastingCloseModulator As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenBroadcastingCloseAngle As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPES2013HiddenBroadcastingLong As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxHiddenBroadcastingLongModulator As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenBroadcastingLongAngle As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxPES2013HiddenBroadcastingLong As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxPES2013HiddenBroadcastingClose As System.Windows.Forms.ListBox
    Friend WithEvents CheckBoxPES2013HiddenFront As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxHiddenFrontModulator As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenFrontAngle As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxPES2013HiddenFront As System.Windows.Forms.ListBox
    Friend WithEvents CheckBoxPES2013HiddenVerticalFar As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxHiddenVerticalFarModulator As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHiddenVerticalFarAngle As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxPES2013HiddenVerticalFar As System.Windows.Forms.ListBox
    Friend WithEvents TrackBarHigh As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarModulator As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarAngle As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarFar As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarNear As System.Windows.Forms.TrackBar
    Friend WithEvents LabelOffsideReplay As System.Windows.Forms.Label
    Friend WithEvents LabelFoulReplay As System.Windows.Forms.Label
    Friend WithEvents LabelGoalReplay As System.Windows.Forms.Label
    Friend WithEvents LabelReplayShot As System.Windows.Forms.Label
    Friend WithEvents LabelBlur As System.Windows.Forms.Label
    Friend WithEvents ToolStripOpenReloaded1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSaveSkidrow1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBoxEXE100cracked1 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripMenuItemOpen110 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSave110 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RELOADEDToolStripMenuItemRELOADED11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RELOADEDToolStripMenuItemSAVE11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpen120 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSave120 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RELOADEDToolStripMenuItemRELOADED12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RELOADEDToolStripMenuItemSave12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpen130 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSave130 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RELOADEDToolStripMenuItemRELOADED13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RELOADEDToolStripMenuItemSave13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonSaveFullEdit As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItemOpen140 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSave140 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RELOADEDToolStripMenuItemRELOADED14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RELOADEDToolStripMenuItemSave14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBoxEXE140cracked As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEXE140org As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBoxPfadSystem As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSYSMidRange As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSYSLong As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSYSWide As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSYSPitchSide As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSYSLiveBroad As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSYSVertical As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSYSPlayer As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSYSBlimp As System.Windows.Forms.TextBox
End Class
