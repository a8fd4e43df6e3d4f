' Declares the main form's native drawing entry points, the connection and calibration state its
' methods share, and its designer-managed controls. Each pattern routine is imported from an
' external native library and draws into a device context whose handle is passed along with the
' target width and height, while timeGetTime comes from the Windows multimedia library. A TCP
' client, its network stream and a manual-reset event are kept as fields, so several methods of
' the form can use one connection and coordinate on it. Boolean flags, model and function numbers
' and a two-dimensional string table carry the selected model and calibration progress between
' calls, and the WithEvents control fields let handler methods attach through Handles clauses.
Imports System.Threading
Imports System.Net.Sockets
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Declare here is bound through platform invoke, and the library is loaded at the first
    ''' call, not at form load. A missing library raises DllNotFoundException and a missing export
    ''' raises EntryPointNotFoundException at that first call. All arguments go by value: hdc
    ''' carries the device context handle as a 32-bit integer, followed by the pixel width and the
    ''' height in the parameter spelled hight.
    ''' </summary>
    Public Declare Sub ColBar Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer)
    ''' <summary>
    ''' The r, g and b components are passed unchanged as 32-bit integers, and the signature sets no
    ''' range on them, so any range check has to happen before the call.
    ''' </summary>
    Public Declare Sub Crosshatch Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer)
    ''' <summary>
    ''' Raster has the same parameter list as Crosshatch, so a call aimed at one compiles against
    ''' the other without warning; check the routine name when editing these calls.
    ''' </summary>
    Public Declare Sub Raster Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer)
    ''' <summary>
    ''' Ramp and GrayScale share one signature, with startIRE before endIRE; both are Integer, so
    ''' swapping them compiles silently, and named arguments such as startIRE:=0 guard against that.
    ''' </summary>
    Public Declare Sub Ramp Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer, ByVal startIRE As Integer, ByVal endIRE As Integer)
    Public Declare Sub GrayScale Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer, ByVal startIRE As Integer, ByVal endIRE As Integer)
    ''' <summary>
    ''' Macbeth takes only the device context and size, with no colour or level arguments.
    ''' </summary>
    Public Declare Sub Macbeth Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer)
    ''' <summary>
    ''' Returns milliseconds since Windows started as a UInteger, which wraps to zero after 2^32 ms,
    ''' about 49.7 days. A reading of 4294967000 followed 500 ms later by 204 shows the wrap. Under
    ''' Visual Basic's default overflow checking, subtracting the larger reading from the smaller as
    ''' UInteger throws OverflowException, so elapsed-time code must allow for that case.
    ''' </summary>
    Public Declare Function timeGetTime Lib "winmm.dll" () As UInteger
    ''' <summary>
    ''' lv1 and lv2 are plain Integers passed in order after the size; type checking cannot catch a
    ''' swap between them.
    ''' </summary>
    Public Declare Sub DrangeChecker Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer, ByVal lv1 As Integer, ByVal lv2 As Integer)
    ''' <summary>
    ''' CntBrt, BrtCk, CntCk and BrtCk2 all take only the device context, width and height, so the
    ''' routine name alone chooses what is drawn.
    ''' </summary>
    Public Declare Sub CntBrt Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer)
    Public Declare Sub BrtCk Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer)
    Public Declare Sub CntCk Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer)
    Public Declare Sub BrtCk2 Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer)
    ''' <summary>
    ''' The last four arguments (gamlv, sq, lv1, lv2) are all Integer. A misordered call still
    ''' compiles, so calling with named arguments like gamlv:= keeps the mapping explicit.
    ''' </summary>
    Public Declare Sub GammaCk Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer, ByVal gamlv As Integer, ByVal sq As Integer, ByVal lv1 As Integer, ByVal lv2 As Integer)
    ''' <summary>
    ''' GammaCk2 takes the single gamlv level in place of the four extra arguments GammaCk needs.
    ''' </summary>
    Public Declare Sub GammaCk2 Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer, ByVal gamlv As Integer)
    ''' <summary>
    ''' The eleven Integer arguments fall into groups: the IRE range, then three ratios and three
    ''' offsets, each group in red, green, blue order. A value placed one slot off shifts every
    ''' later channel, so named arguments are the safer form here.
    ''' </summary>
    Public Declare Sub WbCk Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer, ByVal startIRE As Integer, ByVal endIRE As Integer, ByVal r_ratio As Integer, ByVal g_ratio As Integer, ByVal b_ratio As Integer, ByVal r_ofst As Integer, ByVal g_ofst As Integer, ByVal b_ofst As Integer)
    ''' <summary>
    ''' Arguments are grouped by kind rather than by band: dotclk and the four frequencies are
    ''' 8-byte Doubles, then four offsets and four gains as Integers. Band one therefore uses
    ''' positions 5, 9 and 13 (freq1, ofset1, gain1), counting hdc as position 1.
    ''' </summary>
    Public Declare Sub MultiBurst Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer, ByVal dotclk As Double, ByVal freq1 As Double, ByVal freq2 As Double, ByVal freq3 As Double, ByVal freq4 As Double, ByVal ofset1 As Integer, ByVal ofset2 As Integer, ByVal ofset3 As Integer, ByVal ofset4 As Integer, ByVal gain1 As Integer, ByVal gain2 As Integer, ByVal gain3 As Integer, ByVal gain4 As Integer)
    ''' <summary>
    ''' Czp takes only the device context and size.
    ''' </summary>
    Public Declare Sub Czp Lib "\cms.dll" (ByVal hdc As Integer, ByVal width As Integer, ByVal hight As Integer)
    ''' <summary>
    ''' Public so code outside the form can read and write through the same stream. The field is
    ''' Nothing until assigned, and a Read on a NetworkStream blocks until data arrives or the
    ''' connection closes.
    ''' </summary>
    Public objNetStream As System.Net.Sockets.NetworkStream
    ''' <summary>
    ''' Holds the client whose connection the stream field uses; replacing this field does not by
    ''' itself replace objNetStream, so the two must be assigned together.
    ''' </summary>
    Public objTcpClient As System.Net.Sockets.TcpClient
    ''' <summary>
    ''' File path string, Nothing until assigned; file operations given Nothing raise an exception
    ''' rather than picking a default.
    ''' </summary>
    Public CmsFile As String
    ''' <summary>
    ''' Form1Load and StatusBtn start False, like every Boolean field here, until code sets them.
    ''' </summary>
    Public Form1Load As Boolean
    Public StatusBtn As Boolean
    ''' <summary>
    ''' Declared Integer, while timeGetTime returns UInteger. If a reading above 2147483647 (about
    ''' 24.8 days of uptime) is ever stored here, the conversion throws OverflowException.
    ''' </summary>
    Public WellcomeTime As Integer
    ''' <summary>
    ''' TpFlag and TpTyp are separate fields, so nothing ties the flag's state to the string's
    ''' content.
    ''' </summary>
    Public TpFlag As Boolean
    Public TpTyp As String
    ''' <summary>
    ''' stCurrentDir starts as Nothing and is not refreshed on its own if the process working
    ''' directory changes.
    ''' </summary>
    Public stCurrentDir As String
    ''' <summary>
    ''' currentModelNum and modelNum are independent Integers, both starting at 0; nothing in this
    ''' class keeps them equal, so code that updates one must decide whether the other follows.
    ''' </summary>
    Public currentModelNum As Integer
    ''' <summary>
    ''' This first run of model flags is Private, reachable only from Form1's own partial
    ''' declarations. Making one Public, or the reverse, changes which classes can set it.
    ''' </summary>
    Private tmx_flag As Boolean
    Private fs1_flag As Boolean
    Private vw1100_flag As Boolean
    Private vw600_flag As Boolean
    Private vw500_flag As Boolean
    Private vw350_flag As Boolean
    Private vw300_flag As Boolean
    Private gt100_flag As Boolean
    Private gtz1_flag As Boolean
    ''' <summary>
    ''' These model flags are Public, so other classes can set or read them directly and may do so
    ''' in any order. No code here makes the flags mutually exclusive, so more than one can be True
    ''' at once.
    ''' </summary>
    Public vw665_flag As Boolean
    Public vw520_flag As Boolean
    Public vw528_flag As Boolean
    Public vw515_flag As Boolean
    Public vw365_flag As Boolean
    Public vw320_flag As Boolean
    Public vw328_flag As Boolean
    Public vw315_flag As Boolean
    ''' <summary>
    ''' hw65, hw68 and hw60 return to Private access, unlike hw45 and hw48 further on, which are
    ''' Public.
    ''' </summary>
    Private hw65_flag As Boolean
    Private hw68_flag As Boolean
    Private hw60_flag As Boolean
    ''' <summary>
    ''' gtz280, gtz270 and vw5000 are Public, like the vw6xx, vw5xx and vw3xx flags, and can be
    ''' changed from outside the form.
    ''' </summary>
    Public gtz280_flag As Boolean
    Public gtz270_flag As Boolean
    Public vw5000_flag As Boolean
    Public hw45_flag As Boolean
    Public hw48_flag As Boolean
    ''' <summary>
    ''' A Boolean separate from the model flags; like them it starts False.
    ''' </summary>
    Public csc_wb_flag As Boolean
    Public modelNum As Integer
    Public functionNum As Integer
    ''' <summary>
    ''' Two-dimensional array declared without bounds, so it stays Nothing until assigned or
    ''' ReDim'd, and indexing it first throws NullReferenceException. ReDim Preserve can resize only
    ''' the last dimension.
    ''' </summary>
    Public modelFuncList(,) As String
    ''' <summary>
    ''' sdcpGetData is a String, and sdcpWriteOnly below is a separate Boolean; nothing in this
    ''' class links the two.
    ''' </summary>
    Public sdcpGetData As String
    ''' <summary>
    ''' Single holds about seven significant digits. Converting these values with CInt uses banker's
    ''' rounding, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Public CscRC As Single
    Public CscGM As Single
    ''' <summary>
    ''' Hue, saturation and brightness values are three independent Singles, each starting at 0.
    ''' </summary>
    Public ColCorHue As Single
    Public ColCorSat As Single
    Public ColCorBrt As Single
    ''' <summary>
    ''' A ManualResetEvent stays signalled after Set and releases every waiting thread until Reset
    ''' is called. Each new wait therefore needs a Reset first, or it returns at once.
    ''' </summary>
    Public mreSock As Threading.ManualResetEvent
    Public sdcpWriteOnly As Boolean
    ''' <summary>
    ''' Each step's completion flag is an independent Boolean starting False. Nothing in this class
    ''' enforces an order among them, so any sequencing lives in the code that sets them.
    ''' </summary>
    Public SetInitialFinished As Boolean
    Public DynamicRangeCheckFinished As Boolean
    Public ContrastBrightnessAdjustFinished As Boolean
    Public GammaAdjustFinished As Boolean
    Public AdvGammaAdjustFinished As Boolean
    Public WhiteBalanceAdjustFinished As Boolean
    Public SuperResolutionSharpnessAdjustFinished As Boolean
    Public AdvWhiteBalanceAdjustFinished As Boolean
    Public CscAdjustFinished As Boolean
    ''' <summary>
    ''' demoMode is Public and starts False.
    ''' </summary>
    Public demoMode As Boolean
    ''' <summary>
    ''' MeasurePointScope and ScopEn are separate Booleans; setting one does not change the other.
    ''' </summary>
    Public MeasurePointScope As Boolean
    Public ScopEn As Boolean
    ''' <summary>
    ''' mps_xpos, mps_ypos and mps_r are Integers, so any fractional value assigned to them is
    ''' rounded by banker's rounding.
    ''' </summary>
    Public mps_xpos As Integer
    Public mps_ypos As Integer
    Public mps_r As Integer
    ''' <summary>
    ''' lineCol is a String starting as Nothing until assigned.
    ''' </summary>
    Public lineCol As String
    Public gamDebug As Boolean
    ''' <summary>
    ''' DrangeCaution is an Integer rather than a Boolean, so it can hold more than two states.
    ''' </summary>
    Public DrangeCaution As Integer
    Public CameraPositionMove As Boolean
    ''' <summary>
    ''' GamControlEn and ob_flag start False.
    ''' </summary>
    Public GamControlEn As Boolean
    Public ob_flag As Boolean

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach with Handles clauses naming these fields; assigning a new
    ''' object to a field moves those handlers to it, and Nothing detaches them.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenCMSFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveCMSFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedGammaCorrecitonToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EdgeBlendingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestPatternToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPAdrressToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Menu items are declared Friend, so other classes in the same assembly can reach them, though
    ''' not from outside the assembly.
    ''' </summary>
    Friend WithEvents P1366X768ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents P1920X1080ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' W95ToolStripMenuItem begins a series running down to W0, but W30, W20, W10, W5 and W0 are
    ''' declared later, so edits to the series must cover every entry.
    ''' </summary>
    Friend WithEvents W95ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents W90lToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents W80ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents W70ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents W60ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents W50ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents W40ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Three On/Off pairs differ only by name suffix (none, 2, 3), so a handler's Handles clause
    ''' must name the exact field or it reacts to the wrong item.
    ''' </summary>
    Friend WithEvents MultiControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' IpAdrLabel is a plain Label; changing its Text does not affect objTcpClient.
    ''' </summary>
    Friend WithEvents IpAdrLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' W30 belongs to the W-series begun above, though declared here.
    ''' </summary>
    Friend WithEvents W30ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents FunctionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The trailing 1 is part of the field names, and Handles clauses must use these names exactly.
    ''' </summary>
    Friend WithEvents StartStandardCalibrationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartAdvancedCalibrationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetDeviceStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedColorSpaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedColorCorrectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents W20ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents W10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents W5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents W0ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Colour bar, ramp and grey-scale menu items are separate from the matching native routines;
    ''' each handler decides which routine to call.
    ''' </summary>
    Friend WithEvents ColorBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RampToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayScaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HDMIDynamicRangeCheckerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SharpnessCheckerパターン不明ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestPatternResolutionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents P1920X1080ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents P1366X768ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SamplePhoto1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MacbethToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecretToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CrossToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Button1 to Button4 are WithEvents, so their Click handlers attach through Handles clauses.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' ModelLabelBox is a ComboBox whose SelectedIndex is -1 when nothing is chosen, so code that
    ''' indexes by it must handle that value.
    ''' </summary>
    Friend WithEvents ModelLabelBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Tab pages are numbered out of order (8, 6, 1, 5, 7), so the numbers say nothing about their
    ''' position in TabControl1.
    ''' </summary>
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ComboBox37 As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents ComboBox36 As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ComboBox35 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar's Value must stay within Minimum to Maximum, and setting it outside throws
    ''' ArgumentOutOfRangeException, so values loaded from elsewhere need clamping first.
    ''' </summary>
    Friend WithEvents TrackBar21 As System.Windows.Forms.TrackBar
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar11 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar10 As System.Windows.Forms.TrackBar
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar9 As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar8 As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' TabPage1 takes part in the same WithEvents wiring as the other pages.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar6 As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar7 As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar5 As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' TabControl1 holds the numbered tab pages; SelectedIndex follows their order in the control,
    ''' not their field names.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Send, Read and Both are separate items and are not grouped for exclusive checking, so code
    ''' must keep their Checked states consistent.
    ''' </summary>
    Friend WithEvents CommandDisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BothToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommandTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' MultiActivate uses the On/Off pair with suffix 2.
    ''' </summary>
    Friend WithEvents MultiActivateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' PrivateIPAddressLock uses the On/Off pair with suffix 3.
    ''' </summary>
    Friend WithEvents PrivateIPAddressLockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox39 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox38 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox40 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox42 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox43 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox44 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox45 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox48 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox46 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TrackBar22 follows the same Minimum-to-Maximum rule as the other track bars, and updating
    ''' TextBox23 has no effect on its Value.
    ''' </summary>
    Friend WithEvents TrackBar22 As System.Windows.Forms.TrackBar

End Class
