Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenCMSFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveCMSFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FunctionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GetDeviceStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RemoteControlToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.StartStandardCalibrationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.StartAdvancedCalibrationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetInitialSettingOfCalibrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PCDynamicRangeCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContrastAndBrightnessAdjustmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdvancedGammaCorrecitonToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.WhiteBalanceAdjustmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdvancedWhiteBalanceAdjustmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SuperResolutionAdjustmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdvancedColorSpaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdvancedColorCorrectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdvancedPanelAlignmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EdgeBlendingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MeasurementPointScorpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XSecretGammaAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XSecretSuperResAndSharpnessAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DealerInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TestPatternToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.P1366X768ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.W95ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.W90lToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.W80ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.W70ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.W60ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.W50ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.W40ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.W30ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.W20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.W10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.W5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.W0ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.P1920X1080ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BlueToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ColorBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RampToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.GrayScaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.CZPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MacbethToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CrossToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WhiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BlueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HDMIDynamicRangeCheckerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Checker1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Checker2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContrastBrightnessCheckerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContrastCheckerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BrghtnessCheckerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GammaCheckerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Checker1ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Checker2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ColorTempCheckerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BiasCheckerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GainCheckerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FullCheckerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SharpnessCheckerパターン不明ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SamplePhoto1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SamplePhoto2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SamplePhoto3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SamplePhoto4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IPAdrressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MultiControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TestPatternResolutionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.P1920X1080ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.P1366X768ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AutoTestPatternToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OffToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ReconnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MultiActivateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.OffToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrivateIPAddressLockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.OffToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VersionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SecretToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CommandDisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SendToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BothToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CommandTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IpAdrLabel = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.ModelLabelBox = New System.Windows.Forms.ComboBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TrackBar22 = New System.Windows.Forms.TrackBar
        Me.GroupBox44 = New System.Windows.Forms.GroupBox
        Me.ComboBox48 = New System.Windows.Forms.ComboBox
        Me.GroupBox43 = New System.Windows.Forms.GroupBox
        Me.GroupBox42 = New System.Windows.Forms.GroupBox
        Me.ComboBox46 = New System.Windows.Forms.ComboBox
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.ComboBox29 = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.ComboBox37 = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.ComboBox36 = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.ComboBox35 = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.ComboBox34 = New System.Windows.Forms.ComboBox
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.ComboBox33 = New System.Windows.Forms.ComboBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TrackBar21 = New System.Windows.Forms.TrackBar
        Me.Label31 = New System.Windows.Forms.Label
        Me.ComboBox32 = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.ComboBox31 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.ComboBox30 = New System.Windows.Forms.ComboBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TrackBar18 = New System.Windows.Forms.TrackBar
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TrackBar19 = New System.Windows.Forms.TrackBar
        Me.TrackBar20 = New System.Windows.Forms.TrackBar
        Me.Label28 = New System.Windows.Forms.Label
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TrackBar17 = New System.Windows.Forms.TrackBar
        Me.TrackBar16 = New System.Windows.Forms.TrackBar
        Me.TrackBar15 = New System.Windows.Forms.TrackBar
        Me.Label21 = New System.Windows.Forms.Label
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.ComboBox39 = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TrackBar14 = New System.Windows.Forms.TrackBar
        Me.TrackBar13 = New System.Windows.Forms.TrackBar
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TrackBar12 = New System.Windows.Forms.TrackBar
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TrackBar11 = New System.Windows.Forms.TrackBar
        Me.TrackBar10 = New System.Windows.Forms.TrackBar
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TrackBar9 = New System.Windows.Forms.TrackBar
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TrackBar8 = New System.Windows.Forms.TrackBar
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TrackBar6 = New System.Windows.Forms.TrackBar
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TrackBar3 = New System.Windows.Forms.TrackBar
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TrackBar7 = New System.Windows.Forms.TrackBar
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TrackBar5 = New System.Windows.Forms.TrackBar
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TrackBar4 = New System.Windows.Forms.TrackBar
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.ComboBox41 = New System.Windows.Forms.ComboBox
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.ComboBox27 = New System.Windows.Forms.ComboBox
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.ComboBox26 = New System.Windows.Forms.ComboBox
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.ComboBox43 = New System.Windows.Forms.ComboBox
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.ComboBox42 = New System.Windows.Forms.ComboBox
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.ComboBox44 = New System.Windows.Forms.ComboBox
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.ComboBox45 = New System.Windows.Forms.ComboBox
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.ComboBox40 = New System.Windows.Forms.ComboBox
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.ComboBox38 = New System.Windows.Forms.ComboBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        CType(Me.TrackBar21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        CType(Me.TrackBar18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.TrackBar19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.TrackBar17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.DarkGray
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FunctionsToolStripMenuItem, Me.SettingToolStripMenuItem, Me.TestPatternToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.VersionToolStripMenuItem, Me.SecretToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenCMSFileToolStripMenuItem, Me.SaveCMSFileToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(36, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenCMSFileToolStripMenuItem
        '
        Me.OpenCMSFileToolStripMenuItem.Name = "OpenCMSFileToolStripMenuItem"
        Me.OpenCMSFileToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.OpenCMSFileToolStripMenuItem.Text = "Import CMS file"
        '
        'SaveCMSFileToolStripMenuItem
        '
        Me.SaveCMSFileToolStripMenuItem.Name = "SaveCMSFileToolStripMenuItem"
        Me.SaveCMSFileToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SaveCMSFileToolStripMenuItem.Text = "Export CMS file"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'FunctionsToolStripMenuItem
        '
        Me.FunctionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetDeviceStatusToolStripMenuItem, Me.RemoteControlToolStripMenuItem1, Me.StartStandardCalibrationToolStripMenuItem1, Me.StartAdvancedCalibrationToolStripMenuItem1})
        Me.FunctionsToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FunctionsToolStripMenuItem.Name = "FunctionsToolStripMenuItem"
        Me.FunctionsToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.FunctionsToolStripMenuItem.Text = "Functions"
        '
        'GetDeviceStatusToolStripMenuItem
        '
        Me.GetDeviceStatusToolStripMenuItem.Name = "GetDeviceStatusToolStripMenuItem"
        Me.GetDeviceStatusToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.GetDeviceStatusToolStripMenuItem.Text = "Get Device Status"
        '
        'RemoteControlToolStripMenuItem1
        '
        Me.RemoteControlToolStripMenuItem1.Name = "RemoteControlToolStripMenuItem1"
        Me.RemoteControlToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.RemoteControlToolStripMenuItem1.Text = "Keyboard Control"
        '
        'StartStandardCalibrationToolStripMenuItem1
        '
        Me.StartStandardCalibrationToolStripMenuItem1.Name = "StartStandardCalibrationToolStripMenuItem1"
        Me.StartStandardCalibrationToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.StartStandardCalibrationToolStripMenuItem1.Text = "Start Standard Calibration"
        '
        'StartAdvancedCalibrationToolStripMenuItem1
        '
        Me.StartAdvancedCalibrationToolStripMenuItem1.Name = "StartAdvancedCalibrationToolStripMenuItem1"
        Me.StartAdvancedCalibrationToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.StartAdvancedCalibrationToolStripMenuItem1.Text = "Start Advanced Calibration"
        '
        'SettingToolStripMenuItem
        '
        Me.SettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetInitialSettingOfCalibrationToolStripMenuItem, Me.PCDynamicRangeCheckToolStripMenuItem, Me.ContrastAndBrightnessAdjustmentToolStripMenuItem, Me.AdvancedGammaCorrecitonToolStripMenuItem1, Me.WhiteBalanceAdjustmentToolStripMenuItem, Me.AdvancedWhiteBalanceAdjustmentToolStripMenuItem, Me.SuperResolutionAdjustmentToolStripMenuItem, Me.AdvancedColorSpaceToolStripMenuItem, Me.AdvancedColorCorrectionToolStripMenuItem, Me.AdvancedPanelAlignmentToolStripMenuItem, Me.EdgeBlendingToolStripMenuItem, Me.MeasurementPointScorpToolStripMenuItem, Me.XSecretGammaAdjustToolStripMenuItem, Me.XSecretSuperResAndSharpnessAdjustToolStripMenuItem, Me.DealerInformationToolStripMenuItem})
        Me.SettingToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SettingToolStripMenuItem.Name = "SettingToolStripMenuItem"
        Me.SettingToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.SettingToolStripMenuItem.Text = "Tools"
        '
        'SetInitialSettingOfCalibrationToolStripMenuItem
        '
        Me.SetInitialSettingOfCalibrationToolStripMenuItem.Name = "SetInitialSettingOfCalibrationToolStripMenuItem"
        Me.SetInitialSettingOfCalibrationToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.SetInitialSettingOfCalibrationToolStripMenuItem.Text = "Set Initial Setting of Calibration"
        '
        'PCDynamicRangeCheckToolStripMenuItem
        '
        Me.PCDynamicRangeCheckToolStripMenuItem.Name = "PCDynamicRangeCheckToolStripMenuItem"
        Me.PCDynamicRangeCheckToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.PCDynamicRangeCheckToolStripMenuItem.Text = "PC Dynamic Range Check"
        '
        'ContrastAndBrightnessAdjustmentToolStripMenuItem
        '
        Me.ContrastAndBrightnessAdjustmentToolStripMenuItem.Name = "ContrastAndBrightnessAdjustmentToolStripMenuItem"
        Me.ContrastAndBrightnessAdjustmentToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.ContrastAndBrightnessAdjustmentToolStripMenuItem.Text = "Contrast and Brightness"
        '
        'AdvancedGammaCorrecitonToolStripMenuItem1
        '
        Me.AdvancedGammaCorrecitonToolStripMenuItem1.Name = "AdvancedGammaCorrecitonToolStripMenuItem1"
        Me.AdvancedGammaCorrecitonToolStripMenuItem1.Size = New System.Drawing.Size(276, 22)
        Me.AdvancedGammaCorrecitonToolStripMenuItem1.Text = "Advanced Gamma"
        '
        'WhiteBalanceAdjustmentToolStripMenuItem
        '
        Me.WhiteBalanceAdjustmentToolStripMenuItem.Name = "WhiteBalanceAdjustmentToolStripMenuItem"
        Me.WhiteBalanceAdjustmentToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.WhiteBalanceAdjustmentToolStripMenuItem.Text = "White Balance"
        '
        'AdvancedWhiteBalanceAdjustmentToolStripMenuItem
        '
        Me.AdvancedWhiteBalanceAdjustmentToolStripMenuItem.Name = "AdvancedWhiteBalanceAdjustmentToolStripMenuItem"
        Me.AdvancedWhiteBalanceAdjustmentToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.AdvancedWhiteBalanceAdjustmentToolStripMenuItem.Text = "Advanced White Balance"
        '
        'SuperResolutionAdjustmentToolStripMenuItem
        '
        Me.SuperResolutionAdjustmentToolStripMenuItem.Name = "SuperResolutionAdjustmentToolStripMenuItem"
        Me.SuperResolutionAdjustmentToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.SuperResolutionAdjustmentToolStripMenuItem.Text = "Reality Creation"
        '
        'AdvancedColorSpaceToolStripMenuItem
        '
        Me.AdvancedColorSpaceToolStripMenuItem.Name = "AdvancedColorSpaceToolStripMenuItem"
        Me.AdvancedColorSpaceToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.AdvancedColorSpaceToolStripMenuItem.Text = "Advanced Color Space"
        '
        'AdvancedColorCorrectionToolStripMenuItem
        '
        Me.AdvancedColorCorrectionToolStripMenuItem.Name = "AdvancedColorCorrectionToolStripMenuItem"
        Me.AdvancedColorCorrectionToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.AdvancedColorCorrectionToolStripMenuItem.Text = "Advanced Color Correction"
        '
        'AdvancedPanelAlignmentToolStripMenuItem
        '
        Me.AdvancedPanelAlignmentToolStripMenuItem.Name = "AdvancedPanelAlignmentToolStripMenuItem"
        Me.AdvancedPanelAlignmentToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.AdvancedPanelAlignmentToolStripMenuItem.Text = "Advanced Panel Alignment"
        '
        'EdgeBlendingToolStripMenuItem
        '
        Me.EdgeBlendingToolStripMenuItem.Name = "EdgeBlendingToolStripMenuItem"
        Me.EdgeBlendingToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.EdgeBlendingToolStripMenuItem.Text = "Edge Blending"
        Me.EdgeBlendingToolStripMenuItem.Visible = False
        '
        'MeasurementPointScorpToolStripMenuItem
        '
        Me.MeasurementPointScorpToolStripMenuItem.Name = "MeasurementPointScorpToolStripMenuItem"
        Me.MeasurementPointScorpToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.MeasurementPointScorpToolStripMenuItem.Text = "Set Camera Position"
        '
        'XSecretGammaAdjustToolStripMenuItem
        '
        Me.XSecretGammaAdjustToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.XSecretGammaAdjustToolStripMenuItem.Name = "XSecretGammaAdjustToolStripMenuItem"
        Me.XSecretGammaAdjustToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.XSecretGammaAdjustToolStripMenuItem.Text = "Secret Gamma Adjust"
        Me.XSecretGammaAdjustToolStripMenuItem.Visible = False
        '
        'XSecretSuperResAndSharpnessAdjustToolStripMenuItem
        '
        Me.XSecretSuperResAndSharpnessAdjustToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.XSecretSuperResAndSharpnessAdjustToolStripMenuItem.Name = "XSecretSuperResAndSharpnessAdjustToolStripMenuItem"
        Me.XSecretSuperResAndSharpnessAdjustToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.XSecretSuperResAndSharpnessAdjustToolStripMenuItem.Text = "Secret Super Res and Sharpness Adjust"
        Me.XSecretSuperResAndSharpnessAdjustToolStripMenuItem.Visible = False
        '
        'DealerInformationToolStripMenuItem
        '
        Me.DealerInformationToolStripMenuItem.Name = "DealerInformationToolStripMenuItem"
        Me.DealerInformationToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.DealerInformationToolStripMenuItem.Text = "Calibrator Name Input"
        '
        'TestPatternToolStripMenuItem
        '
        Me.TestPatternToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.P1366X768ToolStripMenuItem, Me.P1920X1080ToolStripMenuItem, Me.RedToolStripMenuItem1, Me.GreenToolStripMenuItem1, Me.BlueToolStripMenuItem1, Me.ColorBarToolStripMenuItem, Me.RampToolStripMenuItem, Me.GrayScaleToolStripMenuItem, Me.CZPToolStripMenuItem, Me.MacbethToolStripMenuItem, Me.CrossToolStripMenuItem, Me.HDMIDynamicRangeCheckerToolStripMenuItem, Me.ContrastBrightnessCheckerToolStripMenuItem, Me.GammaCheckerToolStripMenuItem, Me.ColorTempCheckerToolStripMenuItem, Me.SharpnessCheckerパターン不明ToolStripMenuItem, Me.SamplePhoto1ToolStripMenuItem, Me.SamplePhoto2ToolStripMenuItem, Me.SamplePhoto3ToolStripMenuItem, Me.SamplePhoto4ToolStripMenuItem})
        Me.TestPatternToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.TestPatternToolStripMenuItem.Name = "TestPatternToolStripMenuItem"
        Me.TestPatternToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.TestPatternToolStripMenuItem.Text = "Test Pattern"
        '
        'P1366X768ToolStripMenuItem
        '
        Me.P1366X768ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClToolStripMenuItem, Me.W95ToolStripMenuItem, Me.W90lToolStripMenuItem, Me.W80ToolStripMenuItem, Me.W70ToolStripMenuItem, Me.W60ToolStripMenuItem, Me.W50ToolStripMenuItem, Me.W40ToolStripMenuItem, Me.W30ToolStripMenuItem, Me.W20ToolStripMenuItem, Me.W10ToolStripMenuItem, Me.W5ToolStripMenuItem, Me.W0ToolStripMenuItem})
        Me.P1366X768ToolStripMenuItem.Name = "P1366X768ToolStripMenuItem"
        Me.P1366X768ToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.P1366X768ToolStripMenuItem.Text = "White"
        '
        'ClToolStripMenuItem
        '
        Me.ClToolStripMenuItem.Name = "ClToolStripMenuItem"
        Me.ClToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.ClToolStripMenuItem.Text = "100"
        '
        'W95ToolStripMenuItem
        '
        Me.W95ToolStripMenuItem.Name = "W95ToolStripMenuItem"
        Me.W95ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.W95ToolStripMenuItem.Text = "95"
        '
        'W90lToolStripMenuItem
        '
        Me.W90lToolStripMenuItem.Name = "W90lToolStripMenuItem"
        Me.W90lToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.W90lToolStripMenuItem.Text = "90"
        '
        'W80ToolStripMenuItem
        '
        Me.W80ToolStripMenuItem.Name = "W80ToolStripMenuItem"
        Me.W80ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.W80ToolStripMenuItem.Text = "80"
        '
        'W70ToolStripMenuItem
        '
        Me.W70ToolStripMenuItem.Name = "W70ToolStripMenuItem"
        Me.W70ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.W70ToolStripMenuItem.Text = "70"
        '
        'W60ToolStripMenuItem
        '
        Me.W60ToolStripMenuItem.Name = "W60ToolStripMenuItem"
        Me.W60ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.W60ToolStripMenuItem.Text = "60"
        '
        'W50ToolStripMenuItem
        '
        Me.W50ToolStripMenuItem.Name = "W50ToolStripMenuItem"
        Me.W50ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.W50ToolStripMenuItem.Text = "50"
        '
        'W40ToolStripMenuItem
        '
        Me.W40ToolStripMenuItem.Name = "W40ToolStripMenuItem"
        Me.W40ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.W40ToolStripMenuItem.Text = "40"
        '
        'W30ToolStripMenuItem
        '
        Me.W30ToolStripMenuItem.Name = "W30ToolStripMenuItem"
        Me.W30ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.W30ToolStripMenuItem.Text = "30"
        '
        'W20ToolStripMenuItem
        '
        Me.W20ToolStripMenuItem.Name = "W20ToolStripMenuItem"
        Me.W20ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.W20ToolStripMenuItem.Text = "20"
        '
        'W10ToolStripMenuItem
        '
        Me.W10ToolStripMenuItem.Name = "W10ToolStripMenuItem"
        Me.W10ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.W10ToolStripMenuItem.Text = "10"
        '
        'W5ToolStripMenuItem
        '
        Me.W5ToolStripMenuItem.Name = "W5ToolStripMenuItem"
        Me.W5ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.W5ToolStripMenuItem.Text = "5"
        '
        'W0ToolStripMenuItem
        '
        Me.W0ToolStripMenuItem.Name = "W0ToolStripMenuItem"
        Me.W0ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.W0ToolStripMenuItem.Text = "0"
        '
        'P1920X1080ToolStripMenuItem
        '
        Me.P1920X1080ToolStripMenuItem.Name = "P1920X1080ToolStripMenuItem"
        Me.P1920X1080ToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.P1920X1080ToolStripMenuItem.Text = "Black"
        '
        'RedToolStripMenuItem1
        '
        Me.RedToolStripMenuItem1.Name = "RedToolStripMenuItem1"
        Me.RedToolStripMenuItem1.Size = New System.Drawing.Size(219, 22)
        Me.RedToolStripMenuItem1.Text = "Red"
        '
        'GreenToolStripMenuItem1
        '
        Me.GreenToolStripMenuItem1.Name = "GreenToolStripMenuItem1"
        Me.GreenToolStripMenuItem1.Size = New System.Drawing.Size(219, 22)
        Me.GreenToolStripMenuItem1.Text = "Green"
        '
        'BlueToolStripMenuItem1
        '
        Me.BlueToolStripMenuItem1.Name = "BlueToolStripMenuItem1"
        Me.BlueToolStripMenuItem1.Size = New System.Drawing.Size(219, 22)
        Me.BlueToolStripMenuItem1.Text = "Blue"
        '
        'ColorBarToolStripMenuItem
        '
        Me.ColorBarToolStripMenuItem.Name = "ColorBarToolStripMenuItem"
        Me.ColorBarToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.ColorBarToolStripMenuItem.Text = "Color Bar"
        '
        'RampToolStripMenuItem
        '
        Me.RampToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7})
        Me.RampToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.RampToolStripMenuItem.Name = "RampToolStripMenuItem"
        Me.RampToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.RampToolStripMenuItem.Text = "Ramp"
        Me.RampToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem5.Text = "0-100"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem6.Text = "0-50"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem7.Text = "50-100"
        '
        'GrayScaleToolStripMenuItem
        '
        Me.GrayScaleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.GrayScaleToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.GrayScaleToolStripMenuItem.Name = "GrayScaleToolStripMenuItem"
        Me.GrayScaleToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.GrayScaleToolStripMenuItem.Text = "Gray Scale"
        Me.GrayScaleToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem2.Text = "0-100"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem3.Text = "0-50"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem4.Text = "50-100"
        '
        'CZPToolStripMenuItem
        '
        Me.CZPToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CZPToolStripMenuItem.Name = "CZPToolStripMenuItem"
        Me.CZPToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.CZPToolStripMenuItem.Text = "CZP"
        Me.CZPToolStripMenuItem.Visible = False
        '
        'MacbethToolStripMenuItem
        '
        Me.MacbethToolStripMenuItem.Name = "MacbethToolStripMenuItem"
        Me.MacbethToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.MacbethToolStripMenuItem.Text = "Macbeth Chart"
        '
        'CrossToolStripMenuItem
        '
        Me.CrossToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WhiteToolStripMenuItem, Me.RedToolStripMenuItem, Me.GreenToolStripMenuItem, Me.BlueToolStripMenuItem})
        Me.CrossToolStripMenuItem.Name = "CrossToolStripMenuItem"
        Me.CrossToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.CrossToolStripMenuItem.Text = "Crosshatch"
        '
        'WhiteToolStripMenuItem
        '
        Me.WhiteToolStripMenuItem.Name = "WhiteToolStripMenuItem"
        Me.WhiteToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.WhiteToolStripMenuItem.Text = "White"
        '
        'RedToolStripMenuItem
        '
        Me.RedToolStripMenuItem.Name = "RedToolStripMenuItem"
        Me.RedToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.RedToolStripMenuItem.Text = "Red"
        '
        'GreenToolStripMenuItem
        '
        Me.GreenToolStripMenuItem.Name = "GreenToolStripMenuItem"
        Me.GreenToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.GreenToolStripMenuItem.Text = "Green"
        '
        'BlueToolStripMenuItem
        '
        Me.BlueToolStripMenuItem.Name = "BlueToolStripMenuItem"
        Me.BlueToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.BlueToolStripMenuItem.Text = "Blue"
        '
        'HDMIDynamicRangeCheckerToolStripMenuItem
        '
        Me.HDMIDynamicRangeCheckerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Checker1ToolStripMenuItem, Me.Checker2ToolStripMenuItem})
        Me.HDMIDynamicRangeCheckerToolStripMenuItem.Name = "HDMIDynamicRangeCheckerToolStripMenuItem"
        Me.HDMIDynamicRangeCheckerToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.HDMIDynamicRangeCheckerToolStripMenuItem.Text = "Dynamic Range Checker"
        '
        'Checker1ToolStripMenuItem
        '
        Me.Checker1ToolStripMenuItem.Name = "Checker1ToolStripMenuItem"
        Me.Checker1ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.Checker1ToolStripMenuItem.Text = "Checker1"
        '
        'Checker2ToolStripMenuItem
        '
        Me.Checker2ToolStripMenuItem.Name = "Checker2ToolStripMenuItem"
        Me.Checker2ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.Checker2ToolStripMenuItem.Text = "Checker2"
        '
        'ContrastBrightnessCheckerToolStripMenuItem
        '
        Me.ContrastBrightnessCheckerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContrastCheckerToolStripMenuItem, Me.BrghtnessCheckerToolStripMenuItem})
        Me.ContrastBrightnessCheckerToolStripMenuItem.Name = "ContrastBrightnessCheckerToolStripMenuItem"
        Me.ContrastBrightnessCheckerToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.ContrastBrightnessCheckerToolStripMenuItem.Text = "Contrast Brightness Checker"
        '
        'ContrastCheckerToolStripMenuItem
        '
        Me.ContrastCheckerToolStripMenuItem.Name = "ContrastCheckerToolStripMenuItem"
        Me.ContrastCheckerToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ContrastCheckerToolStripMenuItem.Text = "Contrast Checker"
        '
        'BrghtnessCheckerToolStripMenuItem
        '
        Me.BrghtnessCheckerToolStripMenuItem.Name = "BrghtnessCheckerToolStripMenuItem"
        Me.BrghtnessCheckerToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.BrghtnessCheckerToolStripMenuItem.Text = "Brghtness Checker"
        '
        'GammaCheckerToolStripMenuItem
        '
        Me.GammaCheckerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Checker1ToolStripMenuItem1, Me.Checker2ToolStripMenuItem1})
        Me.GammaCheckerToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.GammaCheckerToolStripMenuItem.Name = "GammaCheckerToolStripMenuItem"
        Me.GammaCheckerToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.GammaCheckerToolStripMenuItem.Text = "Gamma Checker"
        Me.GammaCheckerToolStripMenuItem.Visible = False
        '
        'Checker1ToolStripMenuItem1
        '
        Me.Checker1ToolStripMenuItem1.Name = "Checker1ToolStripMenuItem1"
        Me.Checker1ToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.Checker1ToolStripMenuItem1.Text = "Checker1"
        '
        'Checker2ToolStripMenuItem1
        '
        Me.Checker2ToolStripMenuItem1.Name = "Checker2ToolStripMenuItem1"
        Me.Checker2ToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.Checker2ToolStripMenuItem1.Text = "Checker2"
        '
        'ColorTempCheckerToolStripMenuItem
        '
        Me.ColorTempCheckerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BiasCheckerToolStripMenuItem, Me.GainCheckerToolStripMenuItem, Me.FullCheckerToolStripMenuItem})
        Me.ColorTempCheckerToolStripMenuItem.Name = "ColorTempCheckerToolStripMenuItem"
        Me.ColorTempCheckerToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.ColorTempCheckerToolStripMenuItem.Text = "White Balance Checker"
        '
        'BiasCheckerToolStripMenuItem
        '
        Me.BiasCheckerToolStripMenuItem.Name = "BiasCheckerToolStripMenuItem"
        Me.BiasCheckerToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.BiasCheckerToolStripMenuItem.Text = "Bias Checker"
        '
        'GainCheckerToolStripMenuItem
        '
        Me.GainCheckerToolStripMenuItem.Name = "GainCheckerToolStripMenuItem"
        Me.GainCheckerToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.GainCheckerToolStripMenuItem.Text = "Gain Checker"
        '
        'FullCheckerToolStripMenuItem
        '
        Me.FullCheckerToolStripMenuItem.Name = "FullCheckerToolStripMenuItem"
        Me.FullCheckerToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.FullCheckerToolStripMenuItem.Text = "Full Checker"
        '
        'SharpnessCheckerパターン不明ToolStripMenuItem
        '
        Me.SharpnessCheckerパターン不明ToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.SharpnessCheckerパターン不明ToolStripMenuItem.Name = "SharpnessCheckerパターン不明ToolStripMenuItem"
        Me.SharpnessCheckerパターン不明ToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.SharpnessCheckerパターン不明ToolStripMenuItem.Text = "Sharpness Checker"
        Me.SharpnessCheckerパターン不明ToolStripMenuItem.Visible = False
        '
        'SamplePhoto1ToolStripMenuItem
        '
        Me.SamplePhoto1ToolStripMenuItem.Name = "SamplePhoto1ToolStripMenuItem"
        Me.SamplePhoto1ToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.SamplePhoto1ToolStripMenuItem.Text = "Sample Photo 1"
        '
        'SamplePhoto2ToolStripMenuItem
        '
        Me.SamplePhoto2ToolStripMenuItem.Name = "SamplePhoto2ToolStripMenuItem"
        Me.SamplePhoto2ToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.SamplePhoto2ToolStripMenuItem.Text = "Sample Photo 2"
        '
        'SamplePhoto3ToolStripMenuItem
        '
        Me.SamplePhoto3ToolStripMenuItem.Name = "SamplePhoto3ToolStripMenuItem"
        Me.SamplePhoto3ToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.SamplePhoto3ToolStripMenuItem.Text = "Sample Photo 3"
        '
        'SamplePhoto4ToolStripMenuItem
        '
        Me.SamplePhoto4ToolStripMenuItem.Name = "SamplePhoto4ToolStripMenuItem"
        Me.SamplePhoto4ToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.SamplePhoto4ToolStripMenuItem.Text = "Sample Photo 4"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IPAdrressToolStripMenuItem, Me.MultiControlToolStripMenuItem, Me.TestPatternResolutionToolStripMenuItem, Me.AutoTestPatternToolStripMenuItem, Me.ReconnectToolStripMenuItem, Me.MultiActivateToolStripMenuItem, Me.PrivateIPAddressLockToolStripMenuItem})
        Me.SettingsToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'IPAdrressToolStripMenuItem
        '
        Me.IPAdrressToolStripMenuItem.Name = "IPAdrressToolStripMenuItem"
        Me.IPAdrressToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.IPAdrressToolStripMenuItem.Text = "IP Address Setting"
        '
        'MultiControlToolStripMenuItem
        '
        Me.MultiControlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem, Me.OffToolStripMenuItem})
        Me.MultiControlToolStripMenuItem.Name = "MultiControlToolStripMenuItem"
        Me.MultiControlToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.MultiControlToolStripMenuItem.Text = "Multi Projector Control"
        '
        'OnToolStripMenuItem
        '
        Me.OnToolStripMenuItem.Name = "OnToolStripMenuItem"
        Me.OnToolStripMenuItem.Size = New System.Drawing.Size(86, 22)
        Me.OnToolStripMenuItem.Text = "On"
        '
        'OffToolStripMenuItem
        '
        Me.OffToolStripMenuItem.Checked = True
        Me.OffToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OffToolStripMenuItem.Name = "OffToolStripMenuItem"
        Me.OffToolStripMenuItem.Size = New System.Drawing.Size(86, 22)
        Me.OffToolStripMenuItem.Text = "Off"
        '
        'TestPatternResolutionToolStripMenuItem
        '
        Me.TestPatternResolutionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.P1920X1080ToolStripMenuItem1, Me.P1366X768ToolStripMenuItem1})
        Me.TestPatternResolutionToolStripMenuItem.Name = "TestPatternResolutionToolStripMenuItem"
        Me.TestPatternResolutionToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.TestPatternResolutionToolStripMenuItem.Text = "Test Pattern Resolution"
        '
        'P1920X1080ToolStripMenuItem1
        '
        Me.P1920X1080ToolStripMenuItem1.Checked = True
        Me.P1920X1080ToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1920X1080ToolStripMenuItem1.Name = "P1920X1080ToolStripMenuItem1"
        Me.P1920X1080ToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.P1920X1080ToolStripMenuItem1.Text = "1080p(1920 x 1080)"
        '
        'P1366X768ToolStripMenuItem1
        '
        Me.P1366X768ToolStripMenuItem1.Name = "P1366X768ToolStripMenuItem1"
        Me.P1366X768ToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.P1366X768ToolStripMenuItem1.Text = "720p(1280 x 720)"
        '
        'AutoTestPatternToolStripMenuItem
        '
        Me.AutoTestPatternToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem1, Me.OffToolStripMenuItem1})
        Me.AutoTestPatternToolStripMenuItem.Name = "AutoTestPatternToolStripMenuItem"
        Me.AutoTestPatternToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.AutoTestPatternToolStripMenuItem.Text = "Use PC Test Pattern"
        '
        'OnToolStripMenuItem1
        '
        Me.OnToolStripMenuItem1.Checked = True
        Me.OnToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OnToolStripMenuItem1.Name = "OnToolStripMenuItem1"
        Me.OnToolStripMenuItem1.Size = New System.Drawing.Size(106, 22)
        Me.OnToolStripMenuItem1.Text = "Auto"
        '
        'OffToolStripMenuItem1
        '
        Me.OffToolStripMenuItem1.Name = "OffToolStripMenuItem1"
        Me.OffToolStripMenuItem1.Size = New System.Drawing.Size(106, 22)
        Me.OffToolStripMenuItem1.Text = "Manual"
        '
        'ReconnectToolStripMenuItem
        '
        Me.ReconnectToolStripMenuItem.Name = "ReconnectToolStripMenuItem"
        Me.ReconnectToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ReconnectToolStripMenuItem.Text = "Reconnect"
        '
        'MultiActivateToolStripMenuItem
        '
        Me.MultiActivateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem2, Me.OffToolStripMenuItem2})
        Me.MultiActivateToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.MultiActivateToolStripMenuItem.Name = "MultiActivateToolStripMenuItem"
        Me.MultiActivateToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.MultiActivateToolStripMenuItem.Text = "Multi Activate"
        Me.MultiActivateToolStripMenuItem.Visible = False
        '
        'OnToolStripMenuItem2
        '
        Me.OnToolStripMenuItem2.Name = "OnToolStripMenuItem2"
        Me.OnToolStripMenuItem2.Size = New System.Drawing.Size(86, 22)
        Me.OnToolStripMenuItem2.Text = "On"
        '
        'OffToolStripMenuItem2
        '
        Me.OffToolStripMenuItem2.Name = "OffToolStripMenuItem2"
        Me.OffToolStripMenuItem2.Size = New System.Drawing.Size(86, 22)
        Me.OffToolStripMenuItem2.Text = "Off"
        '
        'PrivateIPAddressLockToolStripMenuItem
        '
        Me.PrivateIPAddressLockToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem3, Me.OffToolStripMenuItem3})
        Me.PrivateIPAddressLockToolStripMenuItem.Name = "PrivateIPAddressLockToolStripMenuItem"
        Me.PrivateIPAddressLockToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.PrivateIPAddressLockToolStripMenuItem.Text = "Private IP Address Lock"
        Me.PrivateIPAddressLockToolStripMenuItem.Visible = False
        '
        'OnToolStripMenuItem3
        '
        Me.OnToolStripMenuItem3.Name = "OnToolStripMenuItem3"
        Me.OnToolStripMenuItem3.Size = New System.Drawing.Size(86, 22)
        Me.OnToolStripMenuItem3.Text = "On"
        '
        'OffToolStripMenuItem3
        '
        Me.OffToolStripMenuItem3.Checked = True
        Me.OffToolStripMenuItem3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OffToolStripMenuItem3.Name = "OffToolStripMenuItem3"
        Me.OffToolStripMenuItem3.Size = New System.Drawing.Size(86, 22)
        Me.OffToolStripMenuItem3.Text = "Off"
        '
        'VersionToolStripMenuItem
        '
        Me.VersionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VersionToolStripMenuItem1})
        Me.VersionToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.VersionToolStripMenuItem.Name = "VersionToolStripMenuItem"
        Me.VersionToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.VersionToolStripMenuItem.Text = "Help"
        '
        'VersionToolStripMenuItem1
        '
        Me.VersionToolStripMenuItem1.Name = "VersionToolStripMenuItem1"
        Me.VersionToolStripMenuItem1.Size = New System.Drawing.Size(109, 22)
        Me.VersionToolStripMenuItem1.Text = "Version"
        '
        'SecretToolStripMenuItem
        '
        Me.SecretToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CommandDisplayToolStripMenuItem, Me.CommandTestToolStripMenuItem})
        Me.SecretToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.SecretToolStripMenuItem.Name = "SecretToolStripMenuItem"
        Me.SecretToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.SecretToolStripMenuItem.Text = "Secret"
        Me.SecretToolStripMenuItem.Visible = False
        '
        'CommandDisplayToolStripMenuItem
        '
        Me.CommandDisplayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SendToolStripMenuItem, Me.ReadToolStripMenuItem, Me.BothToolStripMenuItem})
        Me.CommandDisplayToolStripMenuItem.Name = "CommandDisplayToolStripMenuItem"
        Me.CommandDisplayToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CommandDisplayToolStripMenuItem.Text = "Command Display"
        '
        'SendToolStripMenuItem
        '
        Me.SendToolStripMenuItem.Name = "SendToolStripMenuItem"
        Me.SendToolStripMenuItem.Size = New System.Drawing.Size(96, 22)
        Me.SendToolStripMenuItem.Text = "Write"
        '
        'ReadToolStripMenuItem
        '
        Me.ReadToolStripMenuItem.Name = "ReadToolStripMenuItem"
        Me.ReadToolStripMenuItem.Size = New System.Drawing.Size(96, 22)
        Me.ReadToolStripMenuItem.Text = "Read"
        '
        'BothToolStripMenuItem
        '
        Me.BothToolStripMenuItem.Checked = True
        Me.BothToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BothToolStripMenuItem.Name = "BothToolStripMenuItem"
        Me.BothToolStripMenuItem.Size = New System.Drawing.Size(96, 22)
        Me.BothToolStripMenuItem.Text = "Both"
        '
        'CommandTestToolStripMenuItem
        '
        Me.CommandTestToolStripMenuItem.Name = "CommandTestToolStripMenuItem"
        Me.CommandTestToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CommandTestToolStripMenuItem.Text = "Command Test"
        '
        'IpAdrLabel
        '
        Me.IpAdrLabel.AutoSize = True
        Me.IpAdrLabel.Location = New System.Drawing.Point(252, 42)
        Me.IpAdrLabel.Name = "IpAdrLabel"
        Me.IpAdrLabel.Size = New System.Drawing.Size(59, 12)
        Me.IpAdrLabel.TabIndex = 5
        Me.IpAdrLabel.Text = "192.168.0.1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(185, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "IP Adrress:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Model:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Location = New System.Drawing.Point(486, 29)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(286, 36)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Multi Projector Control"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(150, 14)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(43, 16)
        Me.RadioButton3.TabIndex = 10
        Me.RadioButton3.Text = "PJ3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(218, 14)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(43, 16)
        Me.RadioButton4.TabIndex = 9
        Me.RadioButton4.Text = "PJ4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(82, 13)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(43, 16)
        Me.RadioButton2.TabIndex = 8
        Me.RadioButton2.Text = "PJ2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(14, 14)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(43, 16)
        Me.RadioButton1.TabIndex = 7
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "PJ1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(6, 234)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(177, 124)
        Me.ListBox1.TabIndex = 7
        Me.ListBox1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Gray
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(12, 512)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(760, 19)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "Welcome to Projector Calibration Pro"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.Black
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 537)
        Me.ProgressBar1.MarqueeAnimationSpeed = 10
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(760, 20)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DimGray
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(186, 79)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 22)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Get Device Status"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DimGray
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(486, 79)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(126, 22)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Standard Calibration"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DimGray
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(636, 79)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(136, 22)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Advanced Calibration"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ComboBox9
        '
        Me.ComboBox9.BackColor = System.Drawing.Color.Gray
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox9.ForeColor = System.Drawing.Color.White
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(50, 81)
        Me.ComboBox9.MaxDropDownItems = 9
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox9.TabIndex = 8
        Me.ComboBox9.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(14, 84)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 12)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Input"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DimGray
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(699, 108)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(72, 22)
        Me.Button4.TabIndex = 9
        Me.Button4.TabStop = False
        Me.Button4.Text = "test"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'ModelLabelBox
        '
        Me.ModelLabelBox.BackColor = System.Drawing.Color.Gray
        Me.ModelLabelBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModelLabelBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ModelLabelBox.ForeColor = System.Drawing.Color.White
        Me.ModelLabelBox.FormattingEnabled = True
        Me.ModelLabelBox.Location = New System.Drawing.Point(50, 38)
        Me.ModelLabelBox.MaxDropDownItems = 9
        Me.ModelLabelBox.Name = "ModelLabelBox"
        Me.ModelLabelBox.Size = New System.Drawing.Size(121, 20)
        Me.ModelLabelBox.TabIndex = 10
        Me.ModelLabelBox.TabStop = False
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Black
        Me.TabPage8.Controls.Add(Me.TextBox23)
        Me.TabPage8.Controls.Add(Me.TrackBar22)
        Me.TabPage8.Controls.Add(Me.GroupBox44)
        Me.TabPage8.Controls.Add(Me.GroupBox43)
        Me.TabPage8.Controls.Add(Me.GroupBox42)
        Me.TabPage8.Controls.Add(Me.GroupBox29)
        Me.TabPage8.Controls.Add(Me.GroupBox1)
        Me.TabPage8.Controls.Add(Me.GroupBox36)
        Me.TabPage8.Controls.Add(Me.GroupBox35)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(752, 366)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Function"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.Gray
        Me.TextBox23.ForeColor = System.Drawing.Color.White
        Me.TextBox23.Location = New System.Drawing.Point(379, 276)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(28, 19)
        Me.TextBox23.TabIndex = 31
        Me.TextBox23.TabStop = False
        Me.TextBox23.Text = "50"
        '
        'TrackBar22
        '
        Me.TrackBar22.BackColor = System.Drawing.Color.Black
        Me.TrackBar22.CausesValidation = False
        Me.TrackBar22.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar22.LargeChange = 1
        Me.TrackBar22.Location = New System.Drawing.Point(173, 273)
        Me.TrackBar22.Maximum = 100
        Me.TrackBar22.Name = "TrackBar22"
        Me.TrackBar22.Size = New System.Drawing.Size(190, 42)
        Me.TrackBar22.TabIndex = 30
        Me.TrackBar22.TabStop = False
        Me.TrackBar22.Value = 50
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.ComboBox48)
        Me.GroupBox44.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox44.Location = New System.Drawing.Point(6, 302)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox44.TabIndex = 27
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Dimming Filter"
        '
        'ComboBox48
        '
        Me.ComboBox48.BackColor = System.Drawing.Color.Gray
        Me.ComboBox48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox48.ForeColor = System.Drawing.Color.White
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {"On", "Off"})
        Me.ComboBox48.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox48.MaxDropDownItems = 9
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox48.TabIndex = 7
        Me.ComboBox48.TabStop = False
        '
        'GroupBox43
        '
        Me.GroupBox43.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox43.Location = New System.Drawing.Point(157, 249)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(289, 77)
        Me.GroupBox43.TabIndex = 26
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "IR Output"
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.ComboBox46)
        Me.GroupBox42.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox42.Location = New System.Drawing.Point(6, 249)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox42.TabIndex = 25
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Infrared"
        '
        'ComboBox46
        '
        Me.ComboBox46.BackColor = System.Drawing.Color.Gray
        Me.ComboBox46.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox46.ForeColor = System.Drawing.Color.White
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {"On", "Off"})
        Me.ComboBox46.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox46.MaxDropDownItems = 9
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox46.TabIndex = 7
        Me.ComboBox46.TabStop = False
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Label40)
        Me.GroupBox29.Controls.Add(Me.ComboBox28)
        Me.GroupBox29.Controls.Add(Me.Label41)
        Me.GroupBox29.Controls.Add(Me.ComboBox29)
        Me.GroupBox29.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox29.Location = New System.Drawing.Point(379, 142)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(365, 69)
        Me.GroupBox29.TabIndex = 24
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "HDMI Signal Format"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(7, 44)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(118, 12)
        Me.Label40.TabIndex = 14
        Me.Label40.Text = "Signal Format HDMI 2"
        '
        'ComboBox28
        '
        Me.ComboBox28.BackColor = System.Drawing.Color.Gray
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox28.ForeColor = System.Drawing.Color.White
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"Standard Format", "Enhanced Format"})
        Me.ComboBox28.Location = New System.Drawing.Point(235, 41)
        Me.ComboBox28.MaxDropDownItems = 9
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox28.TabIndex = 13
        Me.ComboBox28.TabStop = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(7, 18)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(118, 12)
        Me.Label41.TabIndex = 12
        Me.Label41.Text = "Signal Format HDMI 1"
        '
        'ComboBox29
        '
        Me.ComboBox29.BackColor = System.Drawing.Color.Gray
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox29.ForeColor = System.Drawing.Color.White
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"Standard Format", "Enhanced Format"})
        Me.ComboBox29.Location = New System.Drawing.Point(235, 15)
        Me.ComboBox29.MaxDropDownItems = 9
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox29.TabIndex = 7
        Me.ComboBox29.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox23)
        Me.GroupBox1.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox1.Location = New System.Drawing.Point(6, 187)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Picture Muting"
        '
        'ComboBox23
        '
        Me.ComboBox23.BackColor = System.Drawing.Color.Gray
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox23.ForeColor = System.Drawing.Color.White
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"On", "Off"})
        Me.ComboBox23.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox23.MaxDropDownItems = 9
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox23.TabIndex = 7
        Me.ComboBox23.TabStop = False
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label37)
        Me.GroupBox36.Controls.Add(Me.ComboBox37)
        Me.GroupBox36.Controls.Add(Me.Label36)
        Me.GroupBox36.Controls.Add(Me.ComboBox36)
        Me.GroupBox36.Controls.Add(Me.Label35)
        Me.GroupBox36.Controls.Add(Me.ComboBox35)
        Me.GroupBox36.Controls.Add(Me.Label34)
        Me.GroupBox36.Controls.Add(Me.ComboBox34)
        Me.GroupBox36.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox36.Location = New System.Drawing.Point(379, 6)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(365, 125)
        Me.GroupBox36.TabIndex = 22
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Dynamic Range"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(7, 96)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(43, 12)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "HDMI 4"
        '
        'ComboBox37
        '
        Me.ComboBox37.BackColor = System.Drawing.Color.Gray
        Me.ComboBox37.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox37.ForeColor = System.Drawing.Color.White
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {"Auto", "Limited", "Full"})
        Me.ComboBox37.Location = New System.Drawing.Point(235, 93)
        Me.ComboBox37.MaxDropDownItems = 9
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox37.TabIndex = 17
        Me.ComboBox37.TabStop = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(7, 70)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(43, 12)
        Me.Label36.TabIndex = 16
        Me.Label36.Text = "HDMI 3"
        '
        'ComboBox36
        '
        Me.ComboBox36.BackColor = System.Drawing.Color.Gray
        Me.ComboBox36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox36.ForeColor = System.Drawing.Color.White
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {"Auto", "Limited", "Full"})
        Me.ComboBox36.Location = New System.Drawing.Point(235, 67)
        Me.ComboBox36.MaxDropDownItems = 9
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox36.TabIndex = 15
        Me.ComboBox36.TabStop = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(7, 44)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(43, 12)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "HDMI 2"
        '
        'ComboBox35
        '
        Me.ComboBox35.BackColor = System.Drawing.Color.Gray
        Me.ComboBox35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox35.ForeColor = System.Drawing.Color.White
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {"Auto", "Limited", "Full"})
        Me.ComboBox35.Location = New System.Drawing.Point(235, 41)
        Me.ComboBox35.MaxDropDownItems = 9
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox35.TabIndex = 13
        Me.ComboBox35.TabStop = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(7, 18)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(43, 12)
        Me.Label34.TabIndex = 12
        Me.Label34.Text = "HDMI 1"
        '
        'ComboBox34
        '
        Me.ComboBox34.BackColor = System.Drawing.Color.Gray
        Me.ComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox34.ForeColor = System.Drawing.Color.White
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {"Auto", "Limited", "Full"})
        Me.ComboBox34.Location = New System.Drawing.Point(235, 15)
        Me.ComboBox34.MaxDropDownItems = 9
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox34.TabIndex = 7
        Me.ComboBox34.TabStop = False
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label33)
        Me.GroupBox35.Controls.Add(Me.ComboBox33)
        Me.GroupBox35.Controls.Add(Me.TextBox22)
        Me.GroupBox35.Controls.Add(Me.Label32)
        Me.GroupBox35.Controls.Add(Me.TrackBar21)
        Me.GroupBox35.Controls.Add(Me.Label31)
        Me.GroupBox35.Controls.Add(Me.ComboBox32)
        Me.GroupBox35.Controls.Add(Me.Label30)
        Me.GroupBox35.Controls.Add(Me.ComboBox31)
        Me.GroupBox35.Controls.Add(Me.Label25)
        Me.GroupBox35.Controls.Add(Me.ComboBox30)
        Me.GroupBox35.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox35.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(365, 175)
        Me.GroupBox35.TabIndex = 21
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "3D Settings"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 136)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(108, 12)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "Simulated 3D Effect"
        '
        'ComboBox33
        '
        Me.ComboBox33.BackColor = System.Drawing.Color.Gray
        Me.ComboBox33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox33.ForeColor = System.Drawing.Color.White
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"High", "Middle", "Low"})
        Me.ComboBox33.Location = New System.Drawing.Point(135, 133)
        Me.ComboBox33.MaxDropDownItems = 9
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox33.TabIndex = 30
        Me.ComboBox33.TabStop = False
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.Gray
        Me.TextBox22.ForeColor = System.Drawing.Color.White
        Me.TextBox22.Location = New System.Drawing.Point(324, 96)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(28, 19)
        Me.TextBox22.TabIndex = 29
        Me.TextBox22.TabStop = False
        Me.TextBox22.Text = "0"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 99)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(90, 12)
        Me.Label32.TabIndex = 28
        Me.Label32.Text = "3D Depth Adjust"
        '
        'TrackBar21
        '
        Me.TrackBar21.BackColor = System.Drawing.Color.Black
        Me.TrackBar21.CausesValidation = False
        Me.TrackBar21.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar21.LargeChange = 1
        Me.TrackBar21.Location = New System.Drawing.Point(118, 93)
        Me.TrackBar21.Maximum = 2
        Me.TrackBar21.Minimum = -2
        Me.TrackBar21.Name = "TrackBar21"
        Me.TrackBar21.Size = New System.Drawing.Size(190, 42)
        Me.TrackBar21.TabIndex = 27
        Me.TrackBar21.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 70)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(78, 12)
        Me.Label31.TabIndex = 15
        Me.Label31.Text = "3D Brightness"
        '
        'ComboBox32
        '
        Me.ComboBox32.BackColor = System.Drawing.Color.Gray
        Me.ComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox32.ForeColor = System.Drawing.Color.White
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"High", "Standard"})
        Me.ComboBox32.Location = New System.Drawing.Point(135, 67)
        Me.ComboBox32.MaxDropDownItems = 9
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox32.TabIndex = 14
        Me.ComboBox32.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 44)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(59, 12)
        Me.Label30.TabIndex = 13
        Me.Label30.Text = "3D Format"
        '
        'ComboBox31
        '
        Me.ComboBox31.BackColor = System.Drawing.Color.Gray
        Me.ComboBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox31.ForeColor = System.Drawing.Color.White
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"Simulated 3D", "Side-by-Side", "Over-Under"})
        Me.ComboBox31.Location = New System.Drawing.Point(135, 41)
        Me.ComboBox31.MaxDropDownItems = 9
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox31.TabIndex = 12
        Me.ComboBox31.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 18)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(101, 12)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "2D-3D Display Sel"
        '
        'ComboBox30
        '
        Me.ComboBox30.BackColor = System.Drawing.Color.Gray
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox30.ForeColor = System.Drawing.Color.White
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"Auto", "3D", "2D"})
        Me.ComboBox30.Location = New System.Drawing.Point(135, 15)
        Me.ComboBox30.MaxDropDownItems = 9
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox30.TabIndex = 7
        Me.ComboBox30.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.GroupBox27)
        Me.TabPage6.Controls.Add(Me.GroupBox26)
        Me.TabPage6.Controls.Add(Me.GroupBox25)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(752, 366)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Screen"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.TextBox19)
        Me.GroupBox27.Controls.Add(Me.TrackBar18)
        Me.GroupBox27.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox27.Location = New System.Drawing.Point(6, 59)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(324, 66)
        Me.GroupBox27.TabIndex = 16
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Image Shift"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.Gray
        Me.TextBox19.ForeColor = System.Drawing.Color.White
        Me.TextBox19.Location = New System.Drawing.Point(266, 18)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(28, 19)
        Me.TextBox19.TabIndex = 29
        Me.TextBox19.TabStop = False
        Me.TextBox19.Text = "0"
        '
        'TrackBar18
        '
        Me.TrackBar18.BackColor = System.Drawing.Color.Black
        Me.TrackBar18.CausesValidation = False
        Me.TrackBar18.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar18.LargeChange = 1
        Me.TrackBar18.Location = New System.Drawing.Point(6, 18)
        Me.TrackBar18.Maximum = 16
        Me.TrackBar18.Minimum = -16
        Me.TrackBar18.Name = "TrackBar18"
        Me.TrackBar18.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar18.TabIndex = 27
        Me.TrackBar18.TabStop = False
        Me.TrackBar18.TickFrequency = 2
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.ComboBox22)
        Me.GroupBox26.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox26.Location = New System.Drawing.Point(161, 6)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox26.TabIndex = 15
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Over Scan"
        '
        'ComboBox22
        '
        Me.ComboBox22.BackColor = System.Drawing.Color.Gray
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox22.ForeColor = System.Drawing.Color.White
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"On", "Off"})
        Me.ComboBox22.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox22.MaxDropDownItems = 9
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox22.TabIndex = 7
        Me.ComboBox22.TabStop = False
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.ComboBox21)
        Me.GroupBox25.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox25.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox25.TabIndex = 14
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Aspect"
        '
        'ComboBox21
        '
        Me.ComboBox21.BackColor = System.Drawing.Color.Gray
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox21.ForeColor = System.Drawing.Color.White
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"Normal", "V Stretch", "1.85:1 Zoom", "2.35:1 Zoom", "Stretch", "Squeeze"})
        Me.ComboBox21.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox21.MaxDropDownItems = 9
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox21.TabIndex = 7
        Me.ComboBox21.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.GroupBox17)
        Me.TabPage4.Controls.Add(Me.GroupBox16)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(752, 366)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Expert Setting 2"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label29)
        Me.GroupBox17.Controls.Add(Me.ComboBox13)
        Me.GroupBox17.Controls.Add(Me.TextBox20)
        Me.GroupBox17.Controls.Add(Me.TextBox21)
        Me.GroupBox17.Controls.Add(Me.Label26)
        Me.GroupBox17.Controls.Add(Me.Label27)
        Me.GroupBox17.Controls.Add(Me.TrackBar19)
        Me.GroupBox17.Controls.Add(Me.TrackBar20)
        Me.GroupBox17.Controls.Add(Me.Label28)
        Me.GroupBox17.Controls.Add(Me.ComboBox11)
        Me.GroupBox17.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox17.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(365, 229)
        Me.GroupBox17.TabIndex = 28
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Color Space"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(11, 21)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(67, 12)
        Me.Label29.TabIndex = 29
        Me.Label29.Text = "Color Space"
        '
        'ComboBox13
        '
        Me.ComboBox13.BackColor = System.Drawing.Color.Gray
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox13.ForeColor = System.Drawing.Color.White
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(118, 18)
        Me.ComboBox13.MaxDropDownItems = 9
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox13.TabIndex = 28
        Me.ComboBox13.TabStop = False
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.Gray
        Me.TextBox20.ForeColor = System.Drawing.Color.White
        Me.TextBox20.Location = New System.Drawing.Point(328, 107)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(28, 19)
        Me.TextBox20.TabIndex = 26
        Me.TextBox20.TabStop = False
        Me.TextBox20.Text = "0"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.Gray
        Me.TextBox21.ForeColor = System.Drawing.Color.White
        Me.TextBox21.Location = New System.Drawing.Point(328, 165)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(28, 19)
        Me.TextBox21.TabIndex = 15
        Me.TextBox21.TabStop = False
        Me.TextBox21.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 153)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(92, 12)
        Me.Label26.TabIndex = 22
        Me.Label26.Text = "Magenta - Green"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 98)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 12)
        Me.Label27.TabIndex = 21
        Me.Label27.Text = "Cyan - Red"
        '
        'TrackBar19
        '
        Me.TrackBar19.BackColor = System.Drawing.Color.Black
        Me.TrackBar19.CausesValidation = False
        Me.TrackBar19.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar19.Location = New System.Drawing.Point(76, 110)
        Me.TrackBar19.Maximum = 50
        Me.TrackBar19.Minimum = -50
        Me.TrackBar19.Name = "TrackBar19"
        Me.TrackBar19.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar19.TabIndex = 19
        Me.TrackBar19.TabStop = False
        Me.TrackBar19.TickFrequency = 10
        '
        'TrackBar20
        '
        Me.TrackBar20.BackColor = System.Drawing.Color.Black
        Me.TrackBar20.CausesValidation = False
        Me.TrackBar20.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar20.Location = New System.Drawing.Point(76, 163)
        Me.TrackBar20.Maximum = 50
        Me.TrackBar20.Minimum = -50
        Me.TrackBar20.Name = "TrackBar20"
        Me.TrackBar20.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar20.TabIndex = 18
        Me.TrackBar20.TabStop = False
        Me.TrackBar20.TickFrequency = 10
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(11, 59)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(68, 12)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "Color Select"
        '
        'ComboBox11
        '
        Me.ComboBox11.BackColor = System.Drawing.Color.Gray
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox11.ForeColor = System.Drawing.Color.White
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"Red", "Green", "Blue"})
        Me.ComboBox11.Location = New System.Drawing.Point(118, 56)
        Me.ComboBox11.MaxDropDownItems = 9
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox11.TabIndex = 8
        Me.ComboBox11.TabStop = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextBox18)
        Me.GroupBox16.Controls.Add(Me.TextBox17)
        Me.GroupBox16.Controls.Add(Me.TextBox16)
        Me.GroupBox16.Controls.Add(Me.RadioButton7)
        Me.GroupBox16.Controls.Add(Me.RadioButton8)
        Me.GroupBox16.Controls.Add(Me.Label24)
        Me.GroupBox16.Controls.Add(Me.Label23)
        Me.GroupBox16.Controls.Add(Me.Label22)
        Me.GroupBox16.Controls.Add(Me.TrackBar17)
        Me.GroupBox16.Controls.Add(Me.TrackBar16)
        Me.GroupBox16.Controls.Add(Me.TrackBar15)
        Me.GroupBox16.Controls.Add(Me.Label21)
        Me.GroupBox16.Controls.Add(Me.ComboBox12)
        Me.GroupBox16.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox16.Location = New System.Drawing.Point(379, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(365, 229)
        Me.GroupBox16.TabIndex = 14
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Color Correction"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.Gray
        Me.TextBox18.ForeColor = System.Drawing.Color.White
        Me.TextBox18.Location = New System.Drawing.Point(328, 177)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(28, 19)
        Me.TextBox18.TabIndex = 27
        Me.TextBox18.TabStop = False
        Me.TextBox18.Text = "0"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.Gray
        Me.TextBox17.ForeColor = System.Drawing.Color.White
        Me.TextBox17.Location = New System.Drawing.Point(328, 135)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(28, 19)
        Me.TextBox17.TabIndex = 26
        Me.TextBox17.TabStop = False
        Me.TextBox17.Text = "0"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.Gray
        Me.TextBox16.ForeColor = System.Drawing.Color.White
        Me.TextBox16.Location = New System.Drawing.Point(328, 91)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(28, 19)
        Me.TextBox16.TabIndex = 15
        Me.TextBox16.TabStop = False
        Me.TextBox16.Text = "0"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Location = New System.Drawing.Point(53, 18)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(39, 16)
        Me.RadioButton7.TabIndex = 25
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Off"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(10, 18)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(37, 16)
        Me.RadioButton8.TabIndex = 24
        Me.RadioButton8.Text = "On"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(10, 183)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 12)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "Brightness"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 144)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(57, 12)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Saturation"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 98)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(25, 12)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Hue"
        '
        'TrackBar17
        '
        Me.TrackBar17.BackColor = System.Drawing.Color.Black
        Me.TrackBar17.CausesValidation = False
        Me.TrackBar17.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar17.Location = New System.Drawing.Point(73, 177)
        Me.TrackBar17.Maximum = 30
        Me.TrackBar17.Minimum = -30
        Me.TrackBar17.Name = "TrackBar17"
        Me.TrackBar17.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar17.TabIndex = 20
        Me.TrackBar17.TabStop = False
        Me.TrackBar17.TickFrequency = 10
        '
        'TrackBar16
        '
        Me.TrackBar16.BackColor = System.Drawing.Color.Black
        Me.TrackBar16.CausesValidation = False
        Me.TrackBar16.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar16.Location = New System.Drawing.Point(73, 135)
        Me.TrackBar16.Maximum = 50
        Me.TrackBar16.Minimum = -50
        Me.TrackBar16.Name = "TrackBar16"
        Me.TrackBar16.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar16.TabIndex = 19
        Me.TrackBar16.TabStop = False
        Me.TrackBar16.TickFrequency = 10
        '
        'TrackBar15
        '
        Me.TrackBar15.BackColor = System.Drawing.Color.Black
        Me.TrackBar15.CausesValidation = False
        Me.TrackBar15.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar15.Location = New System.Drawing.Point(73, 91)
        Me.TrackBar15.Maximum = 50
        Me.TrackBar15.Minimum = -50
        Me.TrackBar15.Name = "TrackBar15"
        Me.TrackBar15.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar15.TabIndex = 18
        Me.TrackBar15.TabStop = False
        Me.TrackBar15.TickFrequency = 10
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(11, 59)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 12)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Color Select"
        '
        'ComboBox12
        '
        Me.ComboBox12.BackColor = System.Drawing.Color.Gray
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox12.ForeColor = System.Drawing.Color.White
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"Red", "Yellow", "Green", "Cyan", "Blue", "Magenta"})
        Me.ComboBox12.Location = New System.Drawing.Point(114, 56)
        Me.ComboBox12.MaxDropDownItems = 9
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox12.TabIndex = 8
        Me.ComboBox12.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.GroupBox32)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox24)
        Me.TabPage3.Controls.Add(Me.GroupBox23)
        Me.TabPage3.Controls.Add(Me.GroupBox22)
        Me.TabPage3.Controls.Add(Me.GroupBox21)
        Me.TabPage3.Controls.Add(Me.GroupBox20)
        Me.TabPage3.Controls.Add(Me.GroupBox19)
        Me.TabPage3.Controls.Add(Me.GroupBox18)
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(752, 366)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Expert Setting 1"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.ComboBox39)
        Me.GroupBox32.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox32.Location = New System.Drawing.Point(161, 258)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox32.TabIndex = 20
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "HDR"
        '
        'ComboBox39
        '
        Me.ComboBox39.BackColor = System.Drawing.Color.Gray
        Me.ComboBox39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox39.ForeColor = System.Drawing.Color.White
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {"Auto", "On", "Off"})
        Me.ComboBox39.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox39.MaxDropDownItems = 9
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox39.TabIndex = 7
        Me.ComboBox39.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox24)
        Me.GroupBox3.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox3.Location = New System.Drawing.Point(6, 258)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Input Lag Reduction"
        '
        'ComboBox24
        '
        Me.ComboBox24.BackColor = System.Drawing.Color.Gray
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox24.ForeColor = System.Drawing.Color.White
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"On", "Off"})
        Me.ComboBox24.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox24.MaxDropDownItems = 9
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox24.TabIndex = 7
        Me.ComboBox24.TabStop = False
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.ComboBox20)
        Me.GroupBox24.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox24.Location = New System.Drawing.Point(317, 132)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox24.TabIndex = 18
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "x.v.Color"
        '
        'ComboBox20
        '
        Me.ComboBox20.BackColor = System.Drawing.Color.Gray
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox20.ForeColor = System.Drawing.Color.White
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"On", "Off"})
        Me.ComboBox20.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox20.MaxDropDownItems = 9
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox20.TabIndex = 7
        Me.ComboBox20.TabStop = False
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.ComboBox19)
        Me.GroupBox23.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox23.Location = New System.Drawing.Point(161, 132)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox23.TabIndex = 17
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Clear White"
        '
        'ComboBox19
        '
        Me.ComboBox19.BackColor = System.Drawing.Color.Gray
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox19.ForeColor = System.Drawing.Color.White
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"High", "Low", "Off"})
        Me.ComboBox19.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox19.MaxDropDownItems = 9
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox19.TabIndex = 7
        Me.ComboBox19.TabStop = False
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.ComboBox18)
        Me.GroupBox22.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox22.Location = New System.Drawing.Point(6, 195)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox22.TabIndex = 17
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Gamma Correction"
        '
        'ComboBox18
        '
        Me.ComboBox18.BackColor = System.Drawing.Color.Gray
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox18.ForeColor = System.Drawing.Color.White
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"1.8", "2.0", "2.1", "2.2", "2.4", "2.6", "Gamma 7", "Gamma 8", "Gamma 9", "Gamma 10", "Off"})
        Me.ComboBox18.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox18.MaxDropDownItems = 9
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox18.TabIndex = 7
        Me.ComboBox18.TabStop = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.ComboBox17)
        Me.GroupBox21.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox21.Location = New System.Drawing.Point(163, 195)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox21.TabIndex = 16
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Black Level Adj."
        '
        'ComboBox17
        '
        Me.ComboBox17.BackColor = System.Drawing.Color.Gray
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox17.ForeColor = System.Drawing.Color.White
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"High", "Middle", "Low", "Off"})
        Me.ComboBox17.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox17.MaxDropDownItems = 9
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox17.TabIndex = 7
        Me.ComboBox17.TabStop = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.ComboBox16)
        Me.GroupBox20.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox20.Location = New System.Drawing.Point(6, 132)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox20.TabIndex = 16
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Film Mode"
        '
        'ComboBox16
        '
        Me.ComboBox16.BackColor = System.Drawing.Color.Gray
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox16.ForeColor = System.Drawing.Color.White
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox16.MaxDropDownItems = 9
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox16.TabIndex = 7
        Me.ComboBox16.TabStop = False
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.ComboBox15)
        Me.GroupBox19.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox19.Location = New System.Drawing.Point(6, 68)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox19.TabIndex = 15
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Smooth Gradation"
        '
        'ComboBox15
        '
        Me.ComboBox15.BackColor = System.Drawing.Color.Gray
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox15.ForeColor = System.Drawing.Color.White
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"High", "Middle", "Low", "Off"})
        Me.ComboBox15.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox15.MaxDropDownItems = 9
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox15.TabIndex = 7
        Me.ComboBox15.TabStop = False
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.ComboBox14)
        Me.GroupBox18.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox18.Location = New System.Drawing.Point(161, 6)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox18.TabIndex = 14
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "MPEG NR"
        '
        'ComboBox14
        '
        Me.ComboBox14.BackColor = System.Drawing.Color.Gray
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox14.ForeColor = System.Drawing.Color.White
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox14.MaxDropDownItems = 9
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox14.TabIndex = 7
        Me.ComboBox14.TabStop = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.ComboBox8)
        Me.GroupBox14.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox14.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox14.TabIndex = 13
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "NR"
        '
        'ComboBox8
        '
        Me.ComboBox8.BackColor = System.Drawing.Color.Gray
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox8.ForeColor = System.Drawing.Color.White
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox8.MaxDropDownItems = 9
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox8.TabIndex = 7
        Me.ComboBox8.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.ForeColor = System.Drawing.Color.LightGray
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(752, 366)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Picture 2"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label16)
        Me.GroupBox13.Controls.Add(Me.TextBox15)
        Me.GroupBox13.Controls.Add(Me.TrackBar14)
        Me.GroupBox13.Controls.Add(Me.TrackBar13)
        Me.GroupBox13.Controls.Add(Me.Label17)
        Me.GroupBox13.Controls.Add(Me.TextBox14)
        Me.GroupBox13.Controls.Add(Me.Label18)
        Me.GroupBox13.Controls.Add(Me.Label19)
        Me.GroupBox13.Controls.Add(Me.TextBox13)
        Me.GroupBox13.Controls.Add(Me.TrackBar12)
        Me.GroupBox13.Controls.Add(Me.Label15)
        Me.GroupBox13.Controls.Add(Me.TextBox12)
        Me.GroupBox13.Controls.Add(Me.TrackBar11)
        Me.GroupBox13.Controls.Add(Me.TrackBar10)
        Me.GroupBox13.Controls.Add(Me.Label14)
        Me.GroupBox13.Controls.Add(Me.TextBox11)
        Me.GroupBox13.Controls.Add(Me.Label13)
        Me.GroupBox13.Controls.Add(Me.Label12)
        Me.GroupBox13.Controls.Add(Me.ComboBox7)
        Me.GroupBox13.Controls.Add(Me.Label11)
        Me.GroupBox13.Controls.Add(Me.TextBox10)
        Me.GroupBox13.Controls.Add(Me.TrackBar9)
        Me.GroupBox13.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox13.Location = New System.Drawing.Point(379, 7)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(365, 353)
        Me.GroupBox13.TabIndex = 15
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Color Temp."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(46, 253)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 12)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "B:"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.Blue
        Me.TextBox15.ForeColor = System.Drawing.Color.White
        Me.TextBox15.Location = New System.Drawing.Point(318, 246)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(28, 19)
        Me.TextBox15.TabIndex = 37
        Me.TextBox15.TabStop = False
        Me.TextBox15.Text = "0"
        '
        'TrackBar14
        '
        Me.TrackBar14.BackColor = System.Drawing.Color.Black
        Me.TrackBar14.CausesValidation = False
        Me.TrackBar14.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar14.Location = New System.Drawing.Point(63, 246)
        Me.TrackBar14.Maximum = 30
        Me.TrackBar14.Minimum = -30
        Me.TrackBar14.Name = "TrackBar14"
        Me.TrackBar14.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar14.TabIndex = 36
        Me.TrackBar14.TabStop = False
        Me.TrackBar14.TickFrequency = 10
        '
        'TrackBar13
        '
        Me.TrackBar13.BackColor = System.Drawing.Color.Black
        Me.TrackBar13.CausesValidation = False
        Me.TrackBar13.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar13.Location = New System.Drawing.Point(63, 208)
        Me.TrackBar13.Maximum = 30
        Me.TrackBar13.Minimum = -30
        Me.TrackBar13.Name = "TrackBar13"
        Me.TrackBar13.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar13.TabIndex = 35
        Me.TrackBar13.TabStop = False
        Me.TrackBar13.TickFrequency = 10
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(46, 215)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 12)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "G:"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.Green
        Me.TextBox14.ForeColor = System.Drawing.Color.White
        Me.TextBox14.Location = New System.Drawing.Point(318, 208)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(28, 19)
        Me.TextBox14.TabIndex = 33
        Me.TextBox14.TabStop = False
        Me.TextBox14.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(46, 177)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(15, 12)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "R:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(7, 157)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 12)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Bias"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.Red
        Me.TextBox13.ForeColor = System.Drawing.Color.White
        Me.TextBox13.Location = New System.Drawing.Point(318, 170)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(28, 19)
        Me.TextBox13.TabIndex = 30
        Me.TextBox13.TabStop = False
        Me.TextBox13.Text = "0"
        '
        'TrackBar12
        '
        Me.TrackBar12.BackColor = System.Drawing.Color.Black
        Me.TrackBar12.CausesValidation = False
        Me.TrackBar12.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar12.Location = New System.Drawing.Point(63, 170)
        Me.TrackBar12.Maximum = 30
        Me.TrackBar12.Minimum = -30
        Me.TrackBar12.Name = "TrackBar12"
        Me.TrackBar12.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar12.TabIndex = 29
        Me.TrackBar12.TabStop = False
        Me.TrackBar12.TickFrequency = 10
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(46, 138)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 12)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "B:"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.Blue
        Me.TextBox12.ForeColor = System.Drawing.Color.White
        Me.TextBox12.Location = New System.Drawing.Point(318, 131)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(28, 19)
        Me.TextBox12.TabIndex = 26
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = "0"
        '
        'TrackBar11
        '
        Me.TrackBar11.BackColor = System.Drawing.Color.Black
        Me.TrackBar11.CausesValidation = False
        Me.TrackBar11.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar11.Location = New System.Drawing.Point(63, 131)
        Me.TrackBar11.Maximum = 30
        Me.TrackBar11.Minimum = -30
        Me.TrackBar11.Name = "TrackBar11"
        Me.TrackBar11.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar11.TabIndex = 25
        Me.TrackBar11.TabStop = False
        Me.TrackBar11.TickFrequency = 10
        '
        'TrackBar10
        '
        Me.TrackBar10.BackColor = System.Drawing.Color.Black
        Me.TrackBar10.CausesValidation = False
        Me.TrackBar10.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar10.Location = New System.Drawing.Point(63, 93)
        Me.TrackBar10.Maximum = 30
        Me.TrackBar10.Minimum = -30
        Me.TrackBar10.Name = "TrackBar10"
        Me.TrackBar10.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar10.TabIndex = 24
        Me.TrackBar10.TabStop = False
        Me.TrackBar10.TickFrequency = 10
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(46, 100)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 12)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "G:"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.Green
        Me.TextBox11.ForeColor = System.Drawing.Color.White
        Me.TextBox11.Location = New System.Drawing.Point(318, 93)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(28, 19)
        Me.TextBox11.TabIndex = 22
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(46, 62)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 12)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "R:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 12)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Gain"
        '
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.Color.Gray
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox7.ForeColor = System.Drawing.Color.White
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"D93", "D75", "D65", "DCI", "D55", "Custom1", "Custom2", "Custom3", "Custom4", "Custom5"})
        Me.ComboBox7.Location = New System.Drawing.Point(112, 18)
        Me.ComboBox7.MaxDropDownItems = 9
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox7.TabIndex = 17
        Me.ComboBox7.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 12)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Color Temp."
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.Red
        Me.TextBox10.ForeColor = System.Drawing.Color.White
        Me.TextBox10.Location = New System.Drawing.Point(318, 55)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(28, 19)
        Me.TextBox10.TabIndex = 18
        Me.TextBox10.TabStop = False
        Me.TextBox10.Text = "0"
        '
        'TrackBar9
        '
        Me.TrackBar9.BackColor = System.Drawing.Color.Black
        Me.TrackBar9.CausesValidation = False
        Me.TrackBar9.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar9.Location = New System.Drawing.Point(63, 55)
        Me.TrackBar9.Maximum = 30
        Me.TrackBar9.Minimum = -30
        Me.TrackBar9.Name = "TrackBar9"
        Me.TrackBar9.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar9.TabIndex = 17
        Me.TrackBar9.TabStop = False
        Me.TrackBar9.TickFrequency = 10
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBox9)
        Me.GroupBox12.Controls.Add(Me.TrackBar8)
        Me.GroupBox12.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox12.Location = New System.Drawing.Point(6, 183)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(365, 67)
        Me.GroupBox12.TabIndex = 14
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Sharpness"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.Gray
        Me.TextBox9.ForeColor = System.Drawing.Color.White
        Me.TextBox9.Location = New System.Drawing.Point(261, 18)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(28, 19)
        Me.TextBox9.TabIndex = 18
        Me.TextBox9.TabStop = False
        Me.TextBox9.Text = "30"
        '
        'TrackBar8
        '
        Me.TrackBar8.BackColor = System.Drawing.Color.Black
        Me.TrackBar8.CausesValidation = False
        Me.TrackBar8.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar8.Location = New System.Drawing.Point(6, 18)
        Me.TrackBar8.Maximum = 100
        Me.TrackBar8.Name = "TrackBar8"
        Me.TrackBar8.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar8.TabIndex = 17
        Me.TrackBar8.TabStop = False
        Me.TrackBar8.TickFrequency = 10
        Me.TrackBar8.Value = 30
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.ComboBox2)
        Me.GroupBox4.Controls.Add(Me.TextBox3)
        Me.GroupBox4.Controls.Add(Me.TrackBar2)
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Me.TrackBar1)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.RadioButton5)
        Me.GroupBox4.Controls.Add(Me.RadioButton6)
        Me.GroupBox4.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(365, 171)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Reality Creation"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 12)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Noise Filtering"
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.Gray
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox2.ForeColor = System.Drawing.Color.White
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Mastered in 4K", "Normal"})
        Me.ComboBox2.Location = New System.Drawing.Point(75, 35)
        Me.ComboBox2.MaxDropDownItems = 9
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox2.TabIndex = 8
        Me.ComboBox2.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Gray
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(261, 120)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(28, 19)
        Me.TextBox3.TabIndex = 16
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "50"
        '
        'TrackBar2
        '
        Me.TrackBar2.BackColor = System.Drawing.Color.Black
        Me.TrackBar2.CausesValidation = False
        Me.TrackBar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar2.Location = New System.Drawing.Point(6, 120)
        Me.TrackBar2.Maximum = 100
        Me.TrackBar2.Minimum = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar2.TabIndex = 15
        Me.TrackBar2.TabStop = False
        Me.TrackBar2.TickFrequency = 10
        Me.TrackBar2.Value = 50
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Gray
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(261, 71)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(28, 19)
        Me.TextBox2.TabIndex = 14
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "50"
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.Black
        Me.TrackBar1.CausesValidation = False
        Me.TrackBar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar1.Location = New System.Drawing.Point(6, 71)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar1.TabIndex = 13
        Me.TrackBar1.TabStop = False
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.Value = 50
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Database"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Resolution"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(55, 16)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(39, 16)
        Me.RadioButton5.TabIndex = 10
        Me.RadioButton5.Text = "Off"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Location = New System.Drawing.Point(12, 16)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(37, 16)
        Me.RadioButton6.TabIndex = 9
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "On"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.GroupBox15)
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.ListBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(752, 366)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Picture 1"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ComboBox10)
        Me.GroupBox15.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox15.Location = New System.Drawing.Point(306, 6)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox15.TabIndex = 22
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Motion Enhancer"
        '
        'ComboBox10
        '
        Me.ComboBox10.BackColor = System.Drawing.Color.Gray
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox10.ForeColor = System.Drawing.Color.White
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"High", "Low", "Off"})
        Me.ComboBox10.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox10.MaxDropDownItems = 9
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox10.TabIndex = 7
        Me.ComboBox10.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TextBox7)
        Me.GroupBox10.Controls.Add(Me.TrackBar6)
        Me.GroupBox10.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox10.Location = New System.Drawing.Point(377, 203)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(365, 67)
        Me.GroupBox10.TabIndex = 20
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Color"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Gray
        Me.TextBox7.ForeColor = System.Drawing.Color.White
        Me.TextBox7.Location = New System.Drawing.Point(261, 18)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(28, 19)
        Me.TextBox7.TabIndex = 18
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = "50"
        '
        'TrackBar6
        '
        Me.TrackBar6.BackColor = System.Drawing.Color.Black
        Me.TrackBar6.CausesValidation = False
        Me.TrackBar6.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar6.Location = New System.Drawing.Point(6, 18)
        Me.TrackBar6.Maximum = 100
        Me.TrackBar6.Name = "TrackBar6"
        Me.TrackBar6.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar6.TabIndex = 17
        Me.TrackBar6.TabStop = False
        Me.TrackBar6.TickFrequency = 10
        Me.TrackBar6.Value = 50
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TextBox4)
        Me.GroupBox8.Controls.Add(Me.TrackBar3)
        Me.GroupBox8.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox8.Location = New System.Drawing.Point(377, 57)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(365, 67)
        Me.GroupBox8.TabIndex = 13
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Contrast"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Gray
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(261, 18)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(28, 19)
        Me.TextBox4.TabIndex = 18
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "100"
        '
        'TrackBar3
        '
        Me.TrackBar3.BackColor = System.Drawing.Color.Black
        Me.TrackBar3.CausesValidation = False
        Me.TrackBar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar3.Location = New System.Drawing.Point(6, 18)
        Me.TrackBar3.Maximum = 100
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar3.TabIndex = 17
        Me.TrackBar3.TabStop = False
        Me.TrackBar3.TickFrequency = 10
        Me.TrackBar3.Value = 100
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox8)
        Me.GroupBox11.Controls.Add(Me.TrackBar7)
        Me.GroupBox11.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox11.Location = New System.Drawing.Point(377, 275)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(365, 67)
        Me.GroupBox11.TabIndex = 21
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Hue"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Gray
        Me.TextBox8.ForeColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(261, 18)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(28, 19)
        Me.TextBox8.TabIndex = 18
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = "50"
        '
        'TrackBar7
        '
        Me.TrackBar7.BackColor = System.Drawing.Color.Black
        Me.TrackBar7.CausesValidation = False
        Me.TrackBar7.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar7.Location = New System.Drawing.Point(6, 18)
        Me.TrackBar7.Maximum = 100
        Me.TrackBar7.Name = "TrackBar7"
        Me.TrackBar7.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar7.TabIndex = 17
        Me.TrackBar7.TabStop = False
        Me.TrackBar7.TickFrequency = 10
        Me.TrackBar7.Value = 50
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox6)
        Me.GroupBox9.Controls.Add(Me.TrackBar5)
        Me.GroupBox9.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox9.Location = New System.Drawing.Point(377, 131)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(365, 67)
        Me.GroupBox9.TabIndex = 19
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Brightness"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Gray
        Me.TextBox6.ForeColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(261, 18)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(28, 19)
        Me.TextBox6.TabIndex = 18
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "50"
        '
        'TrackBar5
        '
        Me.TrackBar5.BackColor = System.Drawing.Color.Black
        Me.TrackBar5.CausesValidation = False
        Me.TrackBar5.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar5.Location = New System.Drawing.Point(6, 18)
        Me.TrackBar5.Maximum = 100
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar5.TabIndex = 17
        Me.TrackBar5.TabStop = False
        Me.TrackBar5.TickFrequency = 10
        Me.TrackBar5.Value = 50
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ComboBox6)
        Me.GroupBox7.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox7.Location = New System.Drawing.Point(157, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox7.TabIndex = 14
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Motionflow"
        '
        'ComboBox6
        '
        Me.ComboBox6.BackColor = System.Drawing.Color.Gray
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox6.ForeColor = System.Drawing.Color.White
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Smooth High", "Smooth Low", "Impulse", "Combination", "True Cinema", "Off"})
        Me.ComboBox6.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox6.MaxDropDownItems = 9
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox6.TabIndex = 7
        Me.ComboBox6.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ComboBox5)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.ComboBox4)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.ComboBox3)
        Me.GroupBox6.Controls.Add(Me.TextBox5)
        Me.GroupBox6.Controls.Add(Me.TrackBar4)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox6.Location = New System.Drawing.Point(4, 57)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(365, 171)
        Me.GroupBox6.TabIndex = 13
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Cinema Black Pro"
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.Gray
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox5.ForeColor = System.Drawing.Color.White
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"High", "Low"})
        Me.ComboBox5.Location = New System.Drawing.Point(133, 135)
        Me.ComboBox5.MaxDropDownItems = 9
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox5.TabIndex = 20
        Me.ComboBox5.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(14, 141)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 12)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Lamp Control"
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.Gray
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox4.ForeColor = System.Drawing.Color.White
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"High", "Middle", "Low", "Off"})
        Me.ComboBox4.Location = New System.Drawing.Point(133, 109)
        Me.ComboBox4.MaxDropDownItems = 9
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox4.TabIndex = 18
        Me.ComboBox4.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 115)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 12)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Contrast Enhancer"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 12)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Advanced Iris"
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.Gray
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox3.ForeColor = System.Drawing.Color.White
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Full", "Limited", "Off"})
        Me.ComboBox3.Location = New System.Drawing.Point(133, 30)
        Me.ComboBox3.MaxDropDownItems = 9
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox3.TabIndex = 8
        Me.ComboBox3.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Gray
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(291, 70)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(28, 19)
        Me.TextBox5.TabIndex = 14
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = "100"
        '
        'TrackBar4
        '
        Me.TrackBar4.BackColor = System.Drawing.Color.Black
        Me.TrackBar4.CausesValidation = False
        Me.TrackBar4.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar4.Location = New System.Drawing.Point(36, 70)
        Me.TrackBar4.Maximum = 100
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Size = New System.Drawing.Size(249, 42)
        Me.TrackBar4.TabIndex = 13
        Me.TrackBar4.TabStop = False
        Me.TrackBar4.TickFrequency = 10
        Me.TrackBar4.Value = 100
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(37, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 12)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Dynamic Control"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(38, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 12)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Brightness"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox1)
        Me.GroupBox5.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox5.TabIndex = 12
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Calib. Preset"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Gray
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.ForeColor = System.Drawing.Color.White
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Reference"})
        Me.ComboBox1.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox1.MaxDropDownItems = 9
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox1.TabIndex = 7
        Me.ComboBox1.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(12, 114)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(760, 392)
        Me.TabControl1.TabIndex = 8
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.GroupBox41)
        Me.TabPage5.Controls.Add(Me.GroupBox40)
        Me.TabPage5.Controls.Add(Me.GroupBox30)
        Me.TabPage5.Controls.Add(Me.GroupBox37)
        Me.TabPage5.Controls.Add(Me.GroupBox34)
        Me.TabPage5.Controls.Add(Me.GroupBox28)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(752, 366)
        Me.TabPage5.TabIndex = 8
        Me.TabPage5.Text = "Setup"
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.ComboBox41)
        Me.GroupBox41.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox41.Location = New System.Drawing.Point(6, 206)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox41.TabIndex = 29
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Power Saving"
        '
        'ComboBox41
        '
        Me.ComboBox41.BackColor = System.Drawing.Color.Gray
        Me.ComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox41.ForeColor = System.Drawing.Color.White
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {"Standby", "Off"})
        Me.ComboBox41.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox41.MaxDropDownItems = 9
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox41.TabIndex = 7
        Me.ComboBox41.TabStop = False
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.ComboBox27)
        Me.GroupBox40.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox40.Location = New System.Drawing.Point(6, 137)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(149, 47)
        Me.GroupBox40.TabIndex = 28
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Periodic LD Calibration"
        '
        'ComboBox27
        '
        Me.ComboBox27.BackColor = System.Drawing.Color.Gray
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox27.ForeColor = System.Drawing.Color.White
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"On", "Off"})
        Me.ComboBox27.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox27.MaxDropDownItems = 9
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox27.TabIndex = 7
        Me.ComboBox27.TabStop = False
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.ComboBox26)
        Me.GroupBox30.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox30.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox30.TabIndex = 27
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Status"
        '
        'ComboBox26
        '
        Me.ComboBox26.BackColor = System.Drawing.Color.Gray
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox26.ForeColor = System.Drawing.Color.White
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"Off", "On", "All Off"})
        Me.ComboBox26.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox26.MaxDropDownItems = 9
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox26.TabIndex = 7
        Me.ComboBox26.TabStop = False
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.ComboBox43)
        Me.GroupBox37.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox37.Location = New System.Drawing.Point(158, 71)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox37.TabIndex = 26
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "High Altitude Mode"
        '
        'ComboBox43
        '
        Me.ComboBox43.BackColor = System.Drawing.Color.Gray
        Me.ComboBox43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox43.ForeColor = System.Drawing.Color.White
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {"On", "Off"})
        Me.ComboBox43.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox43.MaxDropDownItems = 9
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox43.TabIndex = 7
        Me.ComboBox43.TabStop = False
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.ComboBox42)
        Me.GroupBox34.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox34.Location = New System.Drawing.Point(6, 71)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox34.TabIndex = 25
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Menu Position"
        '
        'ComboBox42
        '
        Me.ComboBox42.BackColor = System.Drawing.Color.Gray
        Me.ComboBox42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox42.ForeColor = System.Drawing.Color.White
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {"Bottom Left", "Center"})
        Me.ComboBox42.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox42.MaxDropDownItems = 9
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox42.TabIndex = 7
        Me.ComboBox42.TabStop = False
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.ComboBox25)
        Me.GroupBox28.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox28.Location = New System.Drawing.Point(158, 6)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox28.TabIndex = 24
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Constant Brightness"
        '
        'ComboBox25
        '
        Me.ComboBox25.BackColor = System.Drawing.Color.Gray
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox25.ForeColor = System.Drawing.Color.White
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"Off", "On"})
        Me.ComboBox25.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox25.MaxDropDownItems = 9
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox25.TabIndex = 7
        Me.ComboBox25.TabStop = False
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Black
        Me.TabPage7.Controls.Add(Me.GroupBox38)
        Me.TabPage7.Controls.Add(Me.GroupBox39)
        Me.TabPage7.Controls.Add(Me.GroupBox33)
        Me.TabPage7.Controls.Add(Me.GroupBox31)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(752, 366)
        Me.TabPage7.TabIndex = 9
        Me.TabPage7.Text = "Installation"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.ComboBox44)
        Me.GroupBox38.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox38.Location = New System.Drawing.Point(157, 75)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox38.TabIndex = 27
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "IR Receiver"
        '
        'ComboBox44
        '
        Me.ComboBox44.BackColor = System.Drawing.Color.Gray
        Me.ComboBox44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox44.ForeColor = System.Drawing.Color.White
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {"Front ＆ Rear", "Front", "Rear"})
        Me.ComboBox44.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox44.MaxDropDownItems = 9
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox44.TabIndex = 7
        Me.ComboBox44.TabStop = False
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.ComboBox45)
        Me.GroupBox39.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox39.Location = New System.Drawing.Point(4, 75)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox39.TabIndex = 26
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Lens Control"
        '
        'ComboBox45
        '
        Me.ComboBox45.BackColor = System.Drawing.Color.Gray
        Me.ComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox45.ForeColor = System.Drawing.Color.White
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {"On", "Off"})
        Me.ComboBox45.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox45.MaxDropDownItems = 9
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox45.TabIndex = 7
        Me.ComboBox45.TabStop = False
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.ComboBox40)
        Me.GroupBox33.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox33.Location = New System.Drawing.Point(157, 8)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox33.TabIndex = 25
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "ID Mode"
        '
        'ComboBox40
        '
        Me.ComboBox40.BackColor = System.Drawing.Color.Gray
        Me.ComboBox40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox40.ForeColor = System.Drawing.Color.White
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {"All", "1", "2", "3", "4"})
        Me.ComboBox40.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox40.MaxDropDownItems = 9
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox40.TabIndex = 7
        Me.ComboBox40.TabStop = False
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.ComboBox38)
        Me.GroupBox31.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox31.Location = New System.Drawing.Point(4, 8)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(138, 47)
        Me.GroupBox31.TabIndex = 24
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Image Flip"
        '
        'ComboBox38
        '
        Me.ComboBox38.BackColor = System.Drawing.Color.Gray
        Me.ComboBox38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox38.ForeColor = System.Drawing.Color.White
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {"HV", "H", "V", "Off"})
        Me.ComboBox38.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox38.MaxDropDownItems = 9
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox38.TabIndex = 7
        Me.ComboBox38.TabStop = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DimGray
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(336, 79)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(126, 22)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "Keyboard Control"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(336, 43)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(97, 16)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.Text = "Observe mode"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.ModelLabelBox)
        Me.Controls.Add(Me.IpAdrLabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.LightGray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Projector Calibration Pro"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        CType(Me.TrackBar21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        CType(Me.TrackBar18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.TrackBar19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.TrackBar17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
