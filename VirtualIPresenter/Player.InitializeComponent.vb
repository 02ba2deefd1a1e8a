Imports System.Data.OleDb
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Threading
Imports Intel.GSTag.WinControls
Imports Microsoft
Imports User.DirectX
Imports User.DirectX.DirectSound
Imports WMEncoderLib
Imports WMPLib

Partial Public Class Player
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Player))
        Me.PlayerMenu = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_OpenVIP = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_OpenEval = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitBtn = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItem_Tools = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_CreateVIP = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_CreateEval = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_VIPMobile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuItem_EncoderProfiles = New System.Windows.Forms.ToolStripMenuItem
        Me.ComboBox_EncoderProfiles = New System.Windows.Forms.ToolStripComboBox
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_VIPHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Criteria = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_VIPOnline = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Login = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_PurchaseViP = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_About = New System.Windows.Forms.ToolStripMenuItem
        Me.View_DurationTimer = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFile = New System.Windows.Forms.OpenFileDialog
        Me.TabBar = New System.Windows.Forms.TabControl
        Me.ViewVIP = New System.Windows.Forms.TabPage
        Me.View_PPTBox = New System.Windows.Forms.GroupBox
        Me.View_AxWindowsMediaPlayer = New AxWMPLib.AxWindowsMediaPlayer
        Me.View_PlayBar = New System.Windows.Forms.HScrollBar
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.View_Duration = New System.Windows.Forms.Label
        Me.Lable_vip_title = New System.Windows.Forms.Label
        Me.ID_lable1 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.View_OpenVIPPresBtn = New System.Windows.Forms.Button
        Me.View_PlayBtn = New System.Windows.Forms.Button
        Me.View_PauseBtn = New System.Windows.Forms.Button
        Me.View_StopBtn = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.View_VolumeBar = New System.Windows.Forms.TrackBar
        Me.View_EvalPanel = New System.Windows.Forms.Panel
        Me.View_SaveBtn = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.EvaluatorBox = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.View_TotalMarksLabel = New System.Windows.Forms.Label
        Me.View_UploadBtn = New System.Windows.Forms.Button
        Me.View_EvalGroup3 = New System.Windows.Forms.Panel
        Me.View_EvalGroup3_Mark4 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.View_EvalGroup3_Mark3 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.View_EvalGroup3_Mark2 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.View_EvalGroup3_Mark1 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.View_EvalGroup3_Comments4 = New System.Windows.Forms.RichTextBox
        Me.View_EvalGroup3_Label4 = New System.Windows.Forms.Label
        Me.View_EvalGroup3_Label3 = New System.Windows.Forms.Label
        Me.View_EvalGroup3_Comments3 = New System.Windows.Forms.RichTextBox
        Me.View_EvalGroup3_Comments2 = New System.Windows.Forms.RichTextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.View_EvalGroup3_Label2 = New System.Windows.Forms.Label
        Me.View_EvalGroup3_Label1 = New System.Windows.Forms.Label
        Me.View_EvalGroup3_Comments1 = New System.Windows.Forms.RichTextBox
        Me.View_EvalGroup4 = New System.Windows.Forms.Panel
        Me.View_EvalGroup4_Mark4 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.View_EvalGroup4_Mark3 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.View_EvalGroup4_Mark2 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.View_EvalGroup4_Mark1 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.View_EvalGroup4_Comments4 = New System.Windows.Forms.RichTextBox
        Me.View_EvalGroup4_Label4 = New System.Windows.Forms.Label
        Me.View_EvalGroup4_Label3 = New System.Windows.Forms.Label
        Me.View_EvalGroup4_Comments3 = New System.Windows.Forms.RichTextBox
        Me.View_EvalGroup4_Comments2 = New System.Windows.Forms.RichTextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.View_EvalGroup4_Label2 = New System.Windows.Forms.Label
        Me.View_EvalGroup4_Label1 = New System.Windows.Forms.Label
        Me.View_EvalGroup4_Comments1 = New System.Windows.Forms.RichTextBox
        Me.View_EvalGroup0 = New System.Windows.Forms.Panel
        Me.View_EvalGroup0_Mark1 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.Label22 = New System.Windows.Forms.Label
        Me.View_EvalGroup0_Label1 = New System.Windows.Forms.Label
        Me.View_EvalGroup0_Comments1 = New System.Windows.Forms.RichTextBox
        Me.View_EvalGroup1 = New System.Windows.Forms.Panel
        Me.View_EvalGroup1_Mark2 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.View_EvalGroup1_Mark1 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.View_EvalGroup1_Comments2 = New System.Windows.Forms.RichTextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.View_EvalGroup1_Label2 = New System.Windows.Forms.Label
        Me.View_EvalGroup1_Label1 = New System.Windows.Forms.Label
        Me.View_EvalGroup1_Comments1 = New System.Windows.Forms.RichTextBox
        Me.View_EvalGroup2 = New System.Windows.Forms.Panel
        Me.View_EvalGroup2_Mark3 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.View_EvalGroup2_Mark2 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.View_EvalGroup2_Mark1 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.View_EvalGroup2_Comments3 = New System.Windows.Forms.RichTextBox
        Me.View_EvalGroup2_Comments2 = New System.Windows.Forms.RichTextBox
        Me.View_EvalGroup2_Label3 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.View_EvalGroup2_Label2 = New System.Windows.Forms.Label
        Me.View_EvalGroup2_Comments1 = New System.Windows.Forms.RichTextBox
        Me.View_EvalGroup2_Label1 = New System.Windows.Forms.Label
        Me.CreateVIP = New System.Windows.Forms.TabPage
        Me.AudioInputLineLabel = New System.Windows.Forms.Label
        Me.cboAudioInputLine = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Create_timeLabel = New System.Windows.Forms.Label
        Me.Create_StopPreviewVidBtn = New System.Windows.Forms.Button
        Me.Create_VolumeMeter = New User.DirectX.DirectSound.VolumeMeter
        Me.AudioSourceLabel = New System.Windows.Forms.Label
        Me.VideoSourceLabel = New System.Windows.Forms.Label
        Me.cboVideoSource = New System.Windows.Forms.ComboBox
        Me.cboAudioSource = New System.Windows.Forms.ComboBox
        Me.Create_PreviewVidBtn = New System.Windows.Forms.Button
        Me.ID_txt = New System.Windows.Forms.TextBox
        Me.ID1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Title_TextBox2 = New System.Windows.Forms.TextBox
        Me.Create_NextSlideBtn = New System.Windows.Forms.Button
        Me.PPTBox2 = New System.Windows.Forms.GroupBox
        Me.Create_RecordBtn = New System.Windows.Forms.Button
        Me.Create_StopSavePresBtn = New System.Windows.Forms.Button
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Create_FullScreen = New System.Windows.Forms.RadioButton
        Me.Create_ShowPreview = New System.Windows.Forms.RadioButton
        Me.Create_HidePreview = New System.Windows.Forms.RadioButton
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Create_OpenPPTBtn = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Create_AxWindowsMediaPlayer = New AxWMPLib.AxWindowsMediaPlayer
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.CreateFromVideo_TimeLabel = New System.Windows.Forms.Label
        Me.CreateFromVideo_IDBox = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.CreateFromVideo_TitleBox = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.CreateFromVideo_StopRecBtn = New System.Windows.Forms.Button
        Me.CreateFromVideo_OpenVideoBtn = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.CreateFromVideo_OpenPPTBtn = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.CreateFromVideo_NextSlideBtn = New System.Windows.Forms.Button
        Me.CreateFromVideo_PPTBox = New System.Windows.Forms.GroupBox
        Me.CreateFromVideo_Player = New AxWMPLib.AxWindowsMediaPlayer
        Me.CreateEval = New System.Windows.Forms.TabPage
        Me.Label80 = New System.Windows.Forms.Label
        Me.CreateEval_PresID = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.CreateEval_PresTitle = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Eval_DoneBtn = New System.Windows.Forms.Button
        Me.EvalVipDirTB = New System.Windows.Forms.TextBox
        Me.Eval_SelectVIPBtn = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.UploadToWeb = New System.Windows.Forms.RadioButton
        Me.SaveToFile = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CreateEval_CriteriaHelp = New System.Windows.Forms.Button
        Me.EvalGroup1RB = New System.Windows.Forms.RadioButton
        Me.EvalGroup2RB = New System.Windows.Forms.RadioButton
        Me.EvalGroup3RB = New System.Windows.Forms.RadioButton
        Me.EvalGroup4RB = New System.Windows.Forms.RadioButton
        Me.EvalGroup0RB = New System.Windows.Forms.RadioButton
        Me.EvalGroup0Panel = New System.Windows.Forms.Panel
        Me.StarRatingControl15 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.Label76 = New System.Windows.Forms.Label
        Me.RichTextBox20 = New System.Windows.Forms.RichTextBox
        Me.EvalGroup4Panel = New System.Windows.Forms.Panel
        Me.CreateEval_TypeX_Combo4 = New System.Windows.Forms.ComboBox
        Me.StarRatingControl10 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.StarRatingControl11 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.StarRatingControl12 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.CreateEval_TypeX_Combo3 = New System.Windows.Forms.ComboBox
        Me.StarRatingControl13 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.CreateEval_TypeX_Combo2 = New System.Windows.Forms.ComboBox
        Me.CreateEval_TypeX_Combo1 = New System.Windows.Forms.ComboBox
        Me.RichTextBox24 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox25 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox26 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox27 = New System.Windows.Forms.RichTextBox
        Me.EvalGroup3Panel = New System.Windows.Forms.Panel
        Me.StarRatingControl9 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.StarRatingControl6 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.RichTextBox22 = New System.Windows.Forms.RichTextBox
        Me.StarRatingControl7 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.Label20 = New System.Windows.Forms.Label
        Me.StarRatingControl8 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.Label21 = New System.Windows.Forms.Label
        Me.RichTextBox23 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox
        Me.EvalGroup1Panel = New System.Windows.Forms.Panel
        Me.StarRatingControl2 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.StarRatingControl1 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox
        Me.EvalGroup2Panel = New System.Windows.Forms.Panel
        Me.StarRatingControl5 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.StarRatingControl3 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.StarRatingControl4 = New Intel.GSTag.WinControls.StarRating.StarRatingControl
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.ViewEval = New System.Windows.Forms.TabPage
        Me.Label84 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ViewEval_EvalSummary = New System.Windows.Forms.DataGridView
        Me.ViewEval_AllRB = New System.Windows.Forms.RadioButton
        Me.ViewEval_IDRB = New System.Windows.Forms.RadioButton
        Me.ViewEval_TitleRB = New System.Windows.Forms.RadioButton
        Me.ViewEval_EvaluatorRB = New System.Windows.Forms.RadioButton
        Me.ViewEval_SelectTypesCombo = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ViewEval_EvalView = New System.Windows.Forms.DataGridView
        Me.ViewEval_ExportBtn = New System.Windows.Forms.Button
        Me.ViewEval_SaveBtn = New System.Windows.Forms.Button
        Me.ViewEval_AppendBtn = New System.Windows.Forms.Button
        Me.ViewEval_OpenBtn = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.ViP_Convert = New System.Windows.Forms.TabPage
        Me.Label83 = New System.Windows.Forms.Label
        Me.Mobil_PPTBox = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Mobil_PreviewBox = New System.Windows.Forms.GroupBox
        Me.Mobil_PreviewPlayer = New AxWMPLib.AxWindowsMediaPlayer
        Me.Mobil_PPTPreviewer = New System.Windows.Forms.GroupBox
        Me.Mobil_MenuBox = New System.Windows.Forms.GroupBox
        Me.AudioDeviceInputLineLabel = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Mobil_Duration = New System.Windows.Forms.Label
        Me.AudioDeviceLabel = New System.Windows.Forms.Label
        Me.UserInputPinCombo = New System.Windows.Forms.ComboBox
        Me.Mobil_VolumeBar = New System.Windows.Forms.TrackBar
        Me.AudioDeviceCombo = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Mobil_Mixer = New System.Windows.Forms.GroupBox
        Me.Mobil_MixerVideo = New System.Windows.Forms.RadioButton
        Me.Mobil_MixerPPT = New System.Windows.Forms.RadioButton
        Me.Mobil_OpenVIPPresBtn = New System.Windows.Forms.Button
        Me.Mobil_StopBtn = New System.Windows.Forms.Button
        Me.Mobil_AxWindowsMediaPlayer = New AxWMPLib.AxWindowsMediaPlayer
        Me.Create_DurationTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.Label41 = New System.Windows.Forms.Label
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.Label42 = New System.Windows.Forms.Label
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label48 = New System.Windows.Forms.Label
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label54 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.Label57 = New System.Windows.Forms.Label
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.Label58 = New System.Windows.Forms.Label
        Me.RichTextBox12 = New System.Windows.Forms.RichTextBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.RichTextBox13 = New System.Windows.Forms.RichTextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.Label61 = New System.Windows.Forms.Label
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.Label62 = New System.Windows.Forms.Label
        Me.RichTextBox14 = New System.Windows.Forms.RichTextBox
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.RichTextBox15 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox16 = New System.Windows.Forms.RichTextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown
        Me.Label66 = New System.Windows.Forms.Label
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown
        Me.Label67 = New System.Windows.Forms.Label
        Me.RichTextBox17 = New System.Windows.Forms.RichTextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label69 = New System.Windows.Forms.Label
        Me.Button20 = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Button21 = New System.Windows.Forms.Button
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Label70 = New System.Windows.Forms.Label
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar
        Me.TrackBar3 = New System.Windows.Forms.TrackBar
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser
        Me.Label72 = New System.Windows.Forms.Label
        Me.Mobil_DurationTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CreateFromVideo_DurationTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PlayerMenu.SuspendLayout()
        Me.TabBar.SuspendLayout()
        Me.ViewVIP.SuspendLayout()
        CType(Me.View_AxWindowsMediaPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.View_VolumeBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.View_EvalPanel.SuspendLayout()
        Me.View_EvalGroup3.SuspendLayout()
        Me.View_EvalGroup4.SuspendLayout()
        Me.View_EvalGroup0.SuspendLayout()
        Me.View_EvalGroup1.SuspendLayout()
        Me.View_EvalGroup2.SuspendLayout()
        Me.CreateVIP.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.Create_AxWindowsMediaPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.CreateFromVideo_Player, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CreateEval.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.EvalGroup0Panel.SuspendLayout()
        Me.EvalGroup4Panel.SuspendLayout()
        Me.EvalGroup3Panel.SuspendLayout()
        Me.EvalGroup1Panel.SuspendLayout()
        Me.EvalGroup2Panel.SuspendLayout()
        Me.ViewEval.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ViewEval_EvalSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ViewEval_EvalView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ViP_Convert.SuspendLayout()
        Me.Mobil_PreviewBox.SuspendLayout()
        CType(Me.Mobil_PreviewPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Mobil_MenuBox.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.Mobil_VolumeBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Mobil_Mixer.SuspendLayout()
        CType(Me.Mobil_AxWindowsMediaPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'PlayerMenu
        '
        Me.PlayerMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PlayerMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.MenuItem_Tools, Me.HelpToolStripMenuItem})
        Me.PlayerMenu.Location = New System.Drawing.Point(0, 0)
        Me.PlayerMenu.Name = "PlayerMenu"
        Me.PlayerMenu.Size = New System.Drawing.Size(1050, 24)
        Me.PlayerMenu.TabIndex = 8
        Me.PlayerMenu.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_OpenVIP, Me.Menu_OpenEval, Me.ToolStripSeparator1, Me.ExitBtn})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'Menu_OpenVIP
        '
        Me.Menu_OpenVIP.Name = "Menu_OpenVIP"
        Me.Menu_OpenVIP.Size = New System.Drawing.Size(192, 22)
        Me.Menu_OpenVIP.Text = "Open Vip Presentation"
        '
        'Menu_OpenEval
        '
        Me.Menu_OpenEval.Name = "Menu_OpenEval"
        Me.Menu_OpenEval.Size = New System.Drawing.Size(192, 22)
        Me.Menu_OpenEval.Text = "Open ViP evaluation"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(189, 6)
        '
        'ExitBtn
        '
        Me.ExitBtn.Name = "ExitBtn"
        Me.ExitBtn.Size = New System.Drawing.Size(192, 22)
        Me.ExitBtn.Text = "Exit"
        '
        'MenuItem_Tools
        '
        Me.MenuItem_Tools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_CreateVIP, Me.Menu_CreateEval, Me.Menu_VIPMobile, Me.ToolStripSeparator2, Me.MenuItem_EncoderProfiles})
        Me.MenuItem_Tools.Name = "MenuItem_Tools"
        Me.MenuItem_Tools.Size = New System.Drawing.Size(48, 20)
        Me.MenuItem_Tools.Text = "Tools"
        '
        'Menu_CreateVIP
        '
        Me.Menu_CreateVIP.Name = "Menu_CreateVIP"
        Me.Menu_CreateVIP.Size = New System.Drawing.Size(202, 22)
        Me.Menu_CreateVIP.Text = "Create ViP presentation"
        '
        'Menu_CreateEval
        '
        Me.Menu_CreateEval.Name = "Menu_CreateEval"
        Me.Menu_CreateEval.Size = New System.Drawing.Size(202, 22)
        Me.Menu_CreateEval.Text = "Create ViP evaluations"
        '
        'Menu_VIPMobile
        '
        Me.Menu_VIPMobile.Name = "Menu_VIPMobile"
        Me.Menu_VIPMobile.Size = New System.Drawing.Size(202, 22)
        Me.Menu_VIPMobile.Text = "Convert ViP"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(199, 6)
        '
        'MenuItem_EncoderProfiles
        '
        Me.MenuItem_EncoderProfiles.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComboBox_EncoderProfiles})
        Me.MenuItem_EncoderProfiles.Name = "MenuItem_EncoderProfiles"
        Me.MenuItem_EncoderProfiles.Size = New System.Drawing.Size(202, 22)
        Me.MenuItem_EncoderProfiles.Text = "Video Recording Quality"
        '
        'ComboBox_EncoderProfiles
        '
        Me.ComboBox_EncoderProfiles.AutoToolTip = True
        Me.ComboBox_EncoderProfiles.DropDownHeight = 150
        Me.ComboBox_EncoderProfiles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_EncoderProfiles.DropDownWidth = 100
        Me.ComboBox_EncoderProfiles.IntegralHeight = False
        Me.ComboBox_EncoderProfiles.Name = "ComboBox_EncoderProfiles"
        Me.ComboBox_EncoderProfiles.Size = New System.Drawing.Size(100, 23)
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_VIPHelp, Me.Menu_Criteria, Me.Menu_VIPOnline, Me.Menu_Login, Me.Menu_PurchaseViP, Me.ToolStripSeparator3, Me.Menu_About})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'Menu_VIPHelp
        '
        Me.Menu_VIPHelp.Name = "Menu_VIPHelp"
        Me.Menu_VIPHelp.Size = New System.Drawing.Size(204, 22)
        Me.Menu_VIPHelp.Text = "VIP Help Content"
        '
        'Menu_Criteria
        '
        Me.Menu_Criteria.Name = "Menu_Criteria"
        Me.Menu_Criteria.Size = New System.Drawing.Size(204, 22)
        Me.Menu_Criteria.Text = "Evaluation Criteria"
        '
        'Menu_VIPOnline
        '
        Me.Menu_VIPOnline.Name = "Menu_VIPOnline"
        Me.Menu_VIPOnline.Size = New System.Drawing.Size(204, 22)
        Me.Menu_VIPOnline.Text = "ViP Online"
        '
        'Menu_Login
        '
        Me.Menu_Login.Name = "Menu_Login"
        Me.Menu_Login.Size = New System.Drawing.Size(204, 22)
        Me.Menu_Login.Text = "Register ViP"
        '
        'Menu_PurchaseViP
        '
        Me.Menu_PurchaseViP.Name = "Menu_PurchaseViP"
        Me.Menu_PurchaseViP.Size = New System.Drawing.Size(204, 22)
        Me.Menu_PurchaseViP.Text = "Purchase ViP"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(201, 6)
        '
        'Menu_About
        '
        Me.Menu_About.Name = "Menu_About"
        Me.Menu_About.Size = New System.Drawing.Size(204, 22)
        Me.Menu_About.Text = "About Virtual-i Presenter"
        '
        'OpenFile
        '
        Me.OpenFile.Title = "Choose A File"
        '
        'TabBar
        '
        Me.TabBar.Controls.Add(Me.ViewVIP)
        Me.TabBar.Controls.Add(Me.CreateVIP)
        Me.TabBar.Controls.Add(Me.TabPage6)
        Me.TabBar.Controls.Add(Me.CreateEval)
        Me.TabBar.Controls.Add(Me.ViewEval)
        Me.TabBar.Controls.Add(Me.ViP_Convert)
        Me.TabBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabBar.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabBar.Location = New System.Drawing.Point(0, 24)
        Me.TabBar.Name = "TabBar"
        Me.TabBar.SelectedIndex = 0
        Me.TabBar.Size = New System.Drawing.Size(1050, 788)
        Me.TabBar.TabIndex = 22
        '
        'ViewVIP
        '
        Me.ViewVIP.AutoScroll = True
        Me.ViewVIP.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ViewVIP.Controls.Add(Me.View_PPTBox)
        Me.ViewVIP.Controls.Add(Me.View_AxWindowsMediaPlayer)
        Me.ViewVIP.Controls.Add(Me.View_PlayBar)
        Me.ViewVIP.Controls.Add(Me.Panel4)
        Me.ViewVIP.Controls.Add(Me.View_EvalPanel)
        Me.ViewVIP.Location = New System.Drawing.Point(4, 26)
        Me.ViewVIP.Name = "ViewVIP"
        Me.ViewVIP.Padding = New System.Windows.Forms.Padding(3)
        Me.ViewVIP.Size = New System.Drawing.Size(1042, 758)
        Me.ViewVIP.TabIndex = 1
        Me.ViewVIP.Text = "View VIP"
        '
        'View_PPTBox
        '
        Me.View_PPTBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_PPTBox.AutoSize = True
        Me.View_PPTBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_PPTBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.View_PPTBox.Location = New System.Drawing.Point(46, 19)
        Me.View_PPTBox.Name = "View_PPTBox"
        Me.View_PPTBox.Size = New System.Drawing.Size(477, 350)
        Me.View_PPTBox.TabIndex = 33
        Me.View_PPTBox.TabStop = False
        Me.View_PPTBox.Text = "PowerPoint Presentation"
        '
        'View_AxWindowsMediaPlayer
        '
        Me.View_AxWindowsMediaPlayer.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_AxWindowsMediaPlayer.Enabled = True
        Me.View_AxWindowsMediaPlayer.Location = New System.Drawing.Point(598, 19)
        Me.View_AxWindowsMediaPlayer.Name = "View_AxWindowsMediaPlayer"
        Me.View_AxWindowsMediaPlayer.OcxState = CType(resources.GetObject("View_AxWindowsMediaPlayer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.View_AxWindowsMediaPlayer.Size = New System.Drawing.Size(415, 330)
        Me.View_AxWindowsMediaPlayer.TabIndex = 38
        '
        'View_PlayBar
        '
        Me.View_PlayBar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_PlayBar.Location = New System.Drawing.Point(598, 352)
        Me.View_PlayBar.Name = "View_PlayBar"
        Me.View_PlayBar.Size = New System.Drawing.Size(416, 17)
        Me.View_PlayBar.TabIndex = 17
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.Lable_vip_title)
        Me.Panel4.Controls.Add(Me.ID_lable1)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.View_OpenVIPPresBtn)
        Me.Panel4.Controls.Add(Me.View_PlayBtn)
        Me.Panel4.Controls.Add(Me.View_PauseBtn)
        Me.Panel4.Controls.Add(Me.View_StopBtn)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.View_VolumeBar)
        Me.Panel4.Location = New System.Drawing.Point(50, 387)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(968, 115)
        Me.Panel4.TabIndex = 43
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.View_Duration)
        Me.Panel1.Location = New System.Drawing.Point(852, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(90, 60)
        Me.Panel1.TabIndex = 42
        '
        'View_Duration
        '
        Me.View_Duration.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_Duration.BackColor = System.Drawing.Color.Transparent
        Me.View_Duration.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_Duration.Location = New System.Drawing.Point(18, 20)
        Me.View_Duration.Name = "View_Duration"
        Me.View_Duration.Size = New System.Drawing.Size(55, 20)
        Me.View_Duration.TabIndex = 0
        Me.View_Duration.Text = "00:00"
        Me.View_Duration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lable_vip_title
        '
        Me.Lable_vip_title.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Lable_vip_title.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Lable_vip_title.ForeColor = System.Drawing.Color.Navy
        Me.Lable_vip_title.Location = New System.Drawing.Point(55, 19)
        Me.Lable_vip_title.Name = "Lable_vip_title"
        Me.Lable_vip_title.Size = New System.Drawing.Size(248, 38)
        Me.Lable_vip_title.TabIndex = 33
        Me.Lable_vip_title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ID_lable1
        '
        Me.ID_lable1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ID_lable1.ForeColor = System.Drawing.Color.Navy
        Me.ID_lable1.Location = New System.Drawing.Point(55, 64)
        Me.ID_lable1.Name = "ID_lable1"
        Me.ID_lable1.Size = New System.Drawing.Size(248, 24)
        Me.ID_lable1.TabIndex = 41
        Me.ID_lable1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(19, 68)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(27, 18)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "ID:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(16, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 18)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Title:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'View_OpenVIPPresBtn
        '
        Me.View_OpenVIPPresBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_OpenVIPPresBtn.BackColor = System.Drawing.Color.Transparent
        Me.View_OpenVIPPresBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.View_OpenVIPPresBtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_OpenVIPPresBtn.Image = CType(resources.GetObject("View_OpenVIPPresBtn.Image"), System.Drawing.Image)
        Me.View_OpenVIPPresBtn.Location = New System.Drawing.Point(310, 30)
        Me.View_OpenVIPPresBtn.Name = "View_OpenVIPPresBtn"
        Me.View_OpenVIPPresBtn.Size = New System.Drawing.Size(125, 60)
        Me.View_OpenVIPPresBtn.TabIndex = 34
        Me.View_OpenVIPPresBtn.UseVisualStyleBackColor = False
        '
        'View_PlayBtn
        '
        Me.View_PlayBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_PlayBtn.BackColor = System.Drawing.Color.Transparent
        Me.View_PlayBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.View_PlayBtn.Enabled = False
        Me.View_PlayBtn.Image = CType(resources.GetObject("View_PlayBtn.Image"), System.Drawing.Image)
        Me.View_PlayBtn.Location = New System.Drawing.Point(440, 30)
        Me.View_PlayBtn.Name = "View_PlayBtn"
        Me.View_PlayBtn.Size = New System.Drawing.Size(90, 60)
        Me.View_PlayBtn.TabIndex = 12
        Me.View_PlayBtn.UseVisualStyleBackColor = False
        '
        'View_PauseBtn
        '
        Me.View_PauseBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_PauseBtn.BackColor = System.Drawing.Color.Transparent
        Me.View_PauseBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.View_PauseBtn.Enabled = False
        Me.View_PauseBtn.Image = CType(resources.GetObject("View_PauseBtn.Image"), System.Drawing.Image)
        Me.View_PauseBtn.Location = New System.Drawing.Point(535, 29)
        Me.View_PauseBtn.Name = "View_PauseBtn"
        Me.View_PauseBtn.Size = New System.Drawing.Size(90, 60)
        Me.View_PauseBtn.TabIndex = 19
        Me.View_PauseBtn.UseVisualStyleBackColor = False
        '
        'View_StopBtn
        '
        Me.View_StopBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_StopBtn.BackColor = System.Drawing.Color.Transparent
        Me.View_StopBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.View_StopBtn.Enabled = False
        Me.View_StopBtn.Image = CType(resources.GetObject("View_StopBtn.Image"), System.Drawing.Image)
        Me.View_StopBtn.Location = New System.Drawing.Point(630, 29)
        Me.View_StopBtn.Name = "View_StopBtn"
        Me.View_StopBtn.Size = New System.Drawing.Size(90, 60)
        Me.View_StopBtn.TabIndex = 13
        Me.View_StopBtn.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(758, 57)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 16)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Volume"
        '
        'View_VolumeBar
        '
        Me.View_VolumeBar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_VolumeBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.View_VolumeBar.Location = New System.Drawing.Point(731, 37)
        Me.View_VolumeBar.Maximum = 100
        Me.View_VolumeBar.Name = "View_VolumeBar"
        Me.View_VolumeBar.Size = New System.Drawing.Size(104, 45)
        Me.View_VolumeBar.TabIndex = 15
        Me.View_VolumeBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.View_VolumeBar.Value = 100
        '
        'View_EvalPanel
        '
        Me.View_EvalPanel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.View_EvalPanel.Controls.Add(Me.View_SaveBtn)
        Me.View_EvalPanel.Controls.Add(Me.Label5)
        Me.View_EvalPanel.Controls.Add(Me.EvaluatorBox)
        Me.View_EvalPanel.Controls.Add(Me.Label18)
        Me.View_EvalPanel.Controls.Add(Me.Label1)
        Me.View_EvalPanel.Controls.Add(Me.View_TotalMarksLabel)
        Me.View_EvalPanel.Controls.Add(Me.View_UploadBtn)
        Me.View_EvalPanel.Controls.Add(Me.View_EvalGroup3)
        Me.View_EvalPanel.Controls.Add(Me.View_EvalGroup4)
        Me.View_EvalPanel.Controls.Add(Me.View_EvalGroup0)
        Me.View_EvalPanel.Controls.Add(Me.View_EvalGroup1)
        Me.View_EvalPanel.Controls.Add(Me.View_EvalGroup2)
        Me.View_EvalPanel.Location = New System.Drawing.Point(46, 517)
        Me.View_EvalPanel.Name = "View_EvalPanel"
        Me.View_EvalPanel.Size = New System.Drawing.Size(970, 217)
        Me.View_EvalPanel.TabIndex = 37
        '
        'View_SaveBtn
        '
        Me.View_SaveBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_SaveBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.View_SaveBtn.Enabled = False
        Me.View_SaveBtn.Image = CType(resources.GetObject("View_SaveBtn.Image"), System.Drawing.Image)
        Me.View_SaveBtn.Location = New System.Drawing.Point(852, 142)
        Me.View_SaveBtn.Name = "View_SaveBtn"
        Me.View_SaveBtn.Size = New System.Drawing.Size(90, 28)
        Me.View_SaveBtn.TabIndex = 29
        Me.View_SaveBtn.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(877, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 21)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Total Marks: "
        Me.Label5.Visible = False
        '
        'EvaluatorBox
        '
        Me.EvaluatorBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.EvaluatorBox.Location = New System.Drawing.Point(338, 10)
        Me.EvaluatorBox.MaxLength = 100
        Me.EvaluatorBox.Name = "EvaluatorBox"
        Me.EvaluatorBox.Size = New System.Drawing.Size(162, 25)
        Me.EvaluatorBox.TabIndex = 46
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(253, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 18)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "Evaluator:"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 22)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Evaluation"
        '
        'View_TotalMarksLabel
        '
        Me.View_TotalMarksLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_TotalMarksLabel.BackColor = System.Drawing.Color.LightBlue
        Me.View_TotalMarksLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.View_TotalMarksLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_TotalMarksLabel.Location = New System.Drawing.Point(914, 108)
        Me.View_TotalMarksLabel.Name = "View_TotalMarksLabel"
        Me.View_TotalMarksLabel.Size = New System.Drawing.Size(28, 22)
        Me.View_TotalMarksLabel.TabIndex = 30
        Me.View_TotalMarksLabel.Text = "0"
        Me.View_TotalMarksLabel.Visible = False
        '
        'View_UploadBtn
        '
        Me.View_UploadBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_UploadBtn.Location = New System.Drawing.Point(895, 129)
        Me.View_UploadBtn.Name = "View_UploadBtn"
        Me.View_UploadBtn.Size = New System.Drawing.Size(75, 28)
        Me.View_UploadBtn.TabIndex = 50
        Me.View_UploadBtn.Text = "Upload..."
        Me.View_UploadBtn.UseVisualStyleBackColor = True
        Me.View_UploadBtn.Visible = False
        '
        'View_EvalGroup3
        '
        Me.View_EvalGroup3.Controls.Add(Me.View_EvalGroup3_Mark4)
        Me.View_EvalGroup3.Controls.Add(Me.View_EvalGroup3_Mark3)
        Me.View_EvalGroup3.Controls.Add(Me.View_EvalGroup3_Mark2)
        Me.View_EvalGroup3.Controls.Add(Me.View_EvalGroup3_Mark1)
        Me.View_EvalGroup3.Controls.Add(Me.View_EvalGroup3_Comments4)
        Me.View_EvalGroup3.Controls.Add(Me.View_EvalGroup3_Label4)
        Me.View_EvalGroup3.Controls.Add(Me.View_EvalGroup3_Label3)
        Me.View_EvalGroup3.Controls.Add(Me.View_EvalGroup3_Comments3)
        Me.View_EvalGroup3.Controls.Add(Me.View_EvalGroup3_Comments2)
        Me.View_EvalGroup3.Controls.Add(Me.Label73)
        Me.View_EvalGroup3.Controls.Add(Me.View_EvalGroup3_Label2)
        Me.View_EvalGroup3.Controls.Add(Me.View_EvalGroup3_Label1)
        Me.View_EvalGroup3.Controls.Add(Me.View_EvalGroup3_Comments1)
        Me.View_EvalGroup3.Location = New System.Drawing.Point(2, 47)
        Me.View_EvalGroup3.Name = "View_EvalGroup3"
        Me.View_EvalGroup3.Size = New System.Drawing.Size(897, 153)
        Me.View_EvalGroup3.TabIndex = 51
        '
        'View_EvalGroup3_Mark4
        '
        Me.View_EvalGroup3_Mark4.CurrentStarValue = 0
        Me.View_EvalGroup3_Mark4.Location = New System.Drawing.Point(167, 120)
        Me.View_EvalGroup3_Mark4.Name = "View_EvalGroup3_Mark4"
        Me.View_EvalGroup3_Mark4.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup3_Mark4.StarCount = 5
        Me.View_EvalGroup3_Mark4.TabIndex = 58
        '
        'View_EvalGroup3_Mark3
        '
        Me.View_EvalGroup3_Mark3.CurrentStarValue = 0
        Me.View_EvalGroup3_Mark3.Location = New System.Drawing.Point(167, 91)
        Me.View_EvalGroup3_Mark3.Name = "View_EvalGroup3_Mark3"
        Me.View_EvalGroup3_Mark3.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup3_Mark3.StarCount = 5
        Me.View_EvalGroup3_Mark3.TabIndex = 57
        '
        'View_EvalGroup3_Mark2
        '
        Me.View_EvalGroup3_Mark2.CurrentStarValue = 0
        Me.View_EvalGroup3_Mark2.Location = New System.Drawing.Point(167, 62)
        Me.View_EvalGroup3_Mark2.Name = "View_EvalGroup3_Mark2"
        Me.View_EvalGroup3_Mark2.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup3_Mark2.StarCount = 5
        Me.View_EvalGroup3_Mark2.TabIndex = 56
        '
        'View_EvalGroup3_Mark1
        '
        Me.View_EvalGroup3_Mark1.CurrentStarValue = 0
        Me.View_EvalGroup3_Mark1.Location = New System.Drawing.Point(167, 32)
        Me.View_EvalGroup3_Mark1.Name = "View_EvalGroup3_Mark1"
        Me.View_EvalGroup3_Mark1.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup3_Mark1.StarCount = 5
        Me.View_EvalGroup3_Mark1.TabIndex = 55
        '
        'View_EvalGroup3_Comments4
        '
        Me.View_EvalGroup3_Comments4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup3_Comments4.Location = New System.Drawing.Point(280, 118)
        Me.View_EvalGroup3_Comments4.MaxLength = 250
        Me.View_EvalGroup3_Comments4.Multiline = False
        Me.View_EvalGroup3_Comments4.Name = "View_EvalGroup3_Comments4"
        Me.View_EvalGroup3_Comments4.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup3_Comments4.TabIndex = 53
        Me.View_EvalGroup3_Comments4.Text = ""
        '
        'View_EvalGroup3_Label4
        '
        Me.View_EvalGroup3_Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup3_Label4.AutoSize = True
        Me.View_EvalGroup3_Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_EvalGroup3_Label4.Location = New System.Drawing.Point(6, 122)
        Me.View_EvalGroup3_Label4.Name = "View_EvalGroup3_Label4"
        Me.View_EvalGroup3_Label4.Size = New System.Drawing.Size(86, 18)
        Me.View_EvalGroup3_Label4.TabIndex = 51
        Me.View_EvalGroup3_Label4.Text = "Knowledge"
        '
        'View_EvalGroup3_Label3
        '
        Me.View_EvalGroup3_Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup3_Label3.AutoSize = True
        Me.View_EvalGroup3_Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

#End Region

End Class
