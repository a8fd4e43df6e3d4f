Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Checker1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Checker2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContrastBrightnessCheckerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrghtnessCheckerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContrastCheckerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GammaCheckerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorTempCheckerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiasCheckerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GainCheckerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullCheckerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents RemoteControlToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoTestPatternToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedPanelAlignmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MeasurementPointScorpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReconnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SamplePhoto2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SamplePhoto3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Checker1ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Checker2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetInitialSettingOfCalibrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PCDynamicRangeCheckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContrastAndBrightnessAdjustmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteBalanceAdjustmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedWhiteBalanceAdjustmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuperResolutionAdjustmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XSecretGammaAdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XSecretSuperResAndSharpnessAdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CZPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SamplePhoto4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DealerInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
