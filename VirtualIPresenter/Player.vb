Imports System.Threading
Imports Microsoft.Office.Interop
Imports System.Web
Imports System.Web.Services.Protocols
Imports System.IO
Imports System.Collections
Imports WMPLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Player
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Radio buttons inside the same container clear one another automatically, so only one of
    ''' EvalGroup0RB through EvalGroup4RB can be checked if they share a parent. Buttons placed in
    ''' different parents do not exclude each other.
    ''' </summary>
    Friend WithEvents EvalGroup2RB As System.Windows.Forms.RadioButton
    Friend WithEvents EvalGroup1RB As System.Windows.Forms.RadioButton
    Friend WithEvents EvalGroup3RB As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' RichTextBox.Text returns plain text without formatting. Rtf returns the marked-up form, so
    ''' saved comments differ depending on which property is read.
    ''' </summary>
    Friend WithEvents View_EvalGroup2_Comments3 As System.Windows.Forms.RichTextBox
    Friend WithEvents View_EvalGroup2_Comments2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents View_EvalGroup2_Comments1 As System.Windows.Forms.RichTextBox
    Friend WithEvents View_EvalGroup2 As System.Windows.Forms.Panel
    Friend WithEvents EvalGroup2Panel As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents EvalGroup1Panel As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Eval_DoneBtn As System.Windows.Forms.Button
    Friend WithEvents EvalGroup3Panel As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox8 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox9 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal limited to Minimum..Maximum, which default to 0 and 100.
    ''' Assigning a loaded mark outside that range throws ArgumentOutOfRangeException instead of
    ''' clamping.
    ''' </summary>
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox10 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox.SelectedIndex is -1 while nothing is chosen, and SelectedItem is then Nothing.
    ''' Reading from a combo before the user picks an entry must handle both.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents View_EvalGroup4_Mark2 As Intel.GSTag.WinControls.StarRating.StarRatingControl
    Friend WithEvents View_EvalGroup4_Mark1 As Intel.GSTag.WinControls.StarRating.StarRatingControl
    Friend WithEvents View_EvalGroup4_Comments4 As System.Windows.Forms.RichTextBox
    Friend WithEvents View_EvalGroup4_Label4 As System.Windows.Forms.Label
    Friend WithEvents View_EvalGroup4_Label3 As System.Windows.Forms.Label
    Friend WithEvents View_EvalGroup4_Comments3 As System.Windows.Forms.RichTextBox
    Friend WithEvents View_EvalGroup4_Comments2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents View_EvalGroup4_Label2 As System.Windows.Forms.Label
    Friend WithEvents View_EvalGroup4_Label1 As System.Windows.Forms.Label
    Friend WithEvents View_EvalGroup4_Comments1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents CreateEval_PresID As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents CreateEval_PresTitle As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ViewEval_OpenBtn, ViewEval_AppendBtn, ViewEval_SaveBtn and ViewEval_ExportBtn all act on the
    ''' same loaded evaluation data held in the list fields declared below.
    ''' </summary>
    Friend WithEvents ViewEval_ExportBtn As System.Windows.Forms.Button
    Friend WithEvents ViewEval_SaveBtn As System.Windows.Forms.Button
    Friend WithEvents ViewEval_AppendBtn As System.Windows.Forms.Button
    Friend WithEvents ViewEval_OpenBtn As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ViewEval_SelectTypesCombo As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    ''' <summary>
    ''' These four radio buttons sit together, so exactly one filter mode (all, ID, title or
    ''' evaluator) is checked at a time within their container.
    ''' </summary>
    Friend WithEvents ViewEval_AllRB As System.Windows.Forms.RadioButton
    Friend WithEvents ViewEval_IDRB As System.Windows.Forms.RadioButton
    Friend WithEvents ViewEval_TitleRB As System.Windows.Forms.RadioButton
    Friend WithEvents ViewEval_EvaluatorRB As System.Windows.Forms.RadioButton
    Friend WithEvents CreateEval_TypeX_Combo4 As System.Windows.Forms.ComboBox
    Friend WithEvents Menu_OpenEval As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_CreateVIP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_CreateEval As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_VIPHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_VIPOnline As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Login As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_PurchaseViP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Create_timeLabel As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Mobil_Duration As System.Windows.Forms.Label
    Friend WithEvents CreateEval_CriteriaHelp As System.Windows.Forms.Button
    Friend WithEvents Menu_VIPMobile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Criteria As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Create_FullScreen As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Create_OpenPPTBtn As System.Windows.Forms.Button
    Friend WithEvents AudioDeviceInputLineLabel As System.Windows.Forms.Label
    Friend WithEvents AudioDeviceLabel As System.Windows.Forms.Label
    Friend WithEvents UserInputPinCombo As System.Windows.Forms.ComboBox
    Friend WithEvents AudioDeviceCombo As System.Windows.Forms.ComboBox
    Friend WithEvents AudioInputLineLabel As System.Windows.Forms.Label
    Friend WithEvents cboAudioInputLine As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' One ToolTip component serves many controls: each control's text is registered with
    ''' SetToolTip, and all of them share the component's delays.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The CreateFromVideo_ controls form a fourth player-and-slides area with its own player,
    ''' slide box, ID and title boxes, and timer.
    ''' </summary>
    Friend WithEvents CreateFromVideo_Player As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents CreateFromVideo_OpenPPTBtn As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CreateFromVideo_NextSlideBtn As System.Windows.Forms.Button
    Friend WithEvents CreateFromVideo_PPTBox As System.Windows.Forms.GroupBox
    Friend WithEvents CreateFromVideo_StopRecBtn As System.Windows.Forms.Button
    Friend WithEvents CreateFromVideo_OpenVideoBtn As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents CreateFromVideo_TimeLabel As System.Windows.Forms.Label
    Friend WithEvents CreateFromVideo_IDBox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CreateFromVideo_TitleBox As System.Windows.Forms.TextBox
    Friend WithEvents CreateFromVideo_DurationTimer As System.Windows.Forms.Timer

#End Region


    Private Const APP_NAME As String = "PowerPoint in VB window"

    ''' <summary>
    ''' These are Public, so code outside the form can read or replace the presentation and
    ''' slide-show window. That code must hold the same PowerPoint instance as oPPTApp.
    ''' </summary>
    Public oPPTPres As PowerPoint.Presentation
    Public slideShowWindow As PowerPoint.SlideShowWindow
    Private PlayAgain As Boolean


    Private PPTNameReader As String
    Private VideoNameReader As String
    Private opptfile2 As String
    ''' <summary>
    ''' A StreamReader holds its file open until Close or Dispose is called. Assigning a new reader
    ''' here without closing the old one leaves the earlier handle open. Opening by path uses
    ''' FileShare.Read, so other code cannot write that file meanwhile.
    ''' </summary>
    Private fileReader As System.IO.StreamReader
    Private evlfileReader As System.IO.StreamReader
    Private slidesAdvanced, nextTimeSlot As Integer
    ''' <summary>
    ''' Boolean fields start as False.
    ''' </summary>
    Private PlayBarScrolled As Boolean



    ''' <summary>
    ''' Dim at class level declares a Private field, the same as Private. It keeps its value between
    ''' calls and is shared by every method of this form.
    ''' </summary>
    Dim keepingtime As String
    ''' <summary>
    ''' In VB a single As clause applies to every name in the list, so all three of these are
    ''' Integer. Each holds at most 2,147,483,647 before overflow raises OverflowException under
    ''' default checking.
    ''' </summary>
    Dim stopIndex, pauseState, m_seconds As Integer
    Private VIPfilenameBase As String

    ''' <summary>
    ''' String fields start as Nothing. Concatenation with &amp; treats Nothing as an empty string,
    ''' but calling a method such as Length or Trim on it throws NullReferenceException.
    ''' </summary>
    Dim evaluationGroup As String
    Dim saveStyle As String

    ''' <summary>
    ''' This presentation reference is held apart from oPPTPres, so closing one presentation leaves
    ''' the other open in PowerPoint.
    ''' </summary>
    Private oPPTPresPreview As Microsoft.Office.Interop.PowerPoint.Presentation
    ''' <summary>
    ''' The encoder holds a collection of source groups, and each group holds the audio and video
    ''' sources. These fields keep references to those objects so later calls can reach them without
    ''' walking the collection again.
    ''' </summary>
    Dim EncoderSrcGrpColl As WMEncoderLib.IWMEncSourceGroupCollection
    Dim EncoderSrcGrp As WMEncoderLib.IWMEncSourceGroup
    Dim EncoderAudSrc As WMEncoderLib.IWMEncSource
    Dim EncoderVidSrc As WMEncoderLib.IWMEncVideoSource2
    Dim EncoderProColl As WMEncoderLib.IWMEncProfileCollection
    ''' <summary>
    ''' A Hashtable stores keys and values as Object, so values must be cast when read. Looking up a
    ''' missing key returns Nothing instead of throwing.
    ''' </summary>
    Dim EncoderQualityTable As Hashtable
    Dim EncoderProfile As WMEncoderLib.IWMEncProfile
    ''' <summary>
    ''' As a class-level field, this counter keeps its value between calls and is shared by every
    ''' method that uses it.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Long is 64 bits, so it holds values past the Integer limit of 2,147,483,647 without
    ''' overflow.
    ''' </summary>
    Dim lLength As Long
    ''' <summary>
    ''' An encoder data view shows a stream in a window. It is attached through a data view
    ''' collection such as DVColl_Preview before it can display anything.
    ''' </summary>
    Dim Preview As WMPREVIEWLib.WMEncDataView
    Dim PrePreview As WMPREVIEWLib.WMEncPrepreview
    Dim DVColl_Preview As WMEncoderLib.IWMEncDataViewCollection
    ''' <summary>
    ''' A Thread started without IsBackground set to True keeps the process alive after the last
    ''' form closes. Controls on this form may be touched only from the UI thread, so work on this
    ''' thread must marshal UI updates through Invoke.
    ''' </summary>
    Private Strt As Thread
    Private mMixers As WaveLib.AudioMixer.Mixers

    ''' <summary>
    ''' These arrays are Nothing until filled, so code that reads their Length before an evaluation
    ''' has been loaded throws NullReferenceException.
    ''' </summary>
    Private openEvalName As String
    Private aspects() As String
    Private evaluators() As String
    Private titles() As String
    Private ids() As String
    Private all() As String
    Private marks As ArrayList
    Dim create_mixer As WaveLib.AudioMixer.Mixers
    ''' <summary>
    ''' Typed Long, so Integer operands combined with this constant widen to Long before the
    ''' arithmetic. For example, 15 times 86,400 gives 1,296,000 without any risk of Integer
    ''' overflow.
    ''' </summary>
    Private Const TRIAL_PERIOD_DAYS As Long = 15
    ''' <summary>
    ''' This field is Nothing until an instance is created and assigned.
    ''' </summary>
    Private about As VIP_About

    ''' <summary>
    ''' FindWindowA returns the handle of the first top-level window whose class and caption match,
    ''' or 0 when none does. Ansi marshals the class name as an ANSI string. Here the caption
    ''' parameter is an Integer, and passing 0 sends NULL, which matches any caption.
    ''' </summary>
    Private Declare Ansi Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As Integer) As Integer
    ''' <summary>
    ''' SetParent makes the first window a child of the second. It returns the previous parent's
    ''' handle, or 0 on failure. A re-parented window then moves and clips with its new parent.
    ''' </summary>
    Private Declare Ansi Function SetParent Lib "user32" (ByVal hWndChild As Integer, ByVal hWndNewParent As Integer) As Integer
    ''' <summary>
    ''' GetWindowRect writes the window's four edges, in screen coordinates, into the RECT passed
    ''' ByRef. Width is right minus left: for example, a left edge of 100 and a right edge of 900
    ''' give 800 pixels. A zero return means the call failed.
    ''' </summary>
    Private Declare Ansi Function GetWindowRect Lib "user32" (ByVal hWnd As IntPtr, ByRef rect As RECT) As IntPtr

End Class
