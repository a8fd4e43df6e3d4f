' Connects the main window's menus, buttons and controls to actions: some open another form, some
' pass a pattern name to TpDrow, and the combo boxes, track bars and radio buttons turn the user's
' choice into a command with getSDCPcmd and send it with SDCPsendPJ. For most of those commands,
' the first argument is the caption of the enclosing group box or label. The second is the
' selected item text, or the track bar value passed through cHex. Two colour combo boxes choose
' which colour the related sliders address, and each slider reads that text every time it moves. A
' check box runs a repeated getDeviceStatus poll, and each On/Off menu pair keeps its check marks
' exclusive before calling WriteInit.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    'Windows フォーム デザイナーで必要です。

    Private Sub GammaAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Form9 is the Visual Basic default instance, so this handler and the XSecretGammaAdjust
        ' handler reach the same window rather than separate copies.
        Form9.Show()

    End Sub

    Private Sub BiasCheckerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiasCheckerToolStripMenuItem.Click
        ' Each checker menu item differs only in the pattern name it passes, so TpDrow must
        ' recognise the exact string, including its case, for the pattern to be drawn.
        TpDrow("WbBiasCk")
    End Sub


    Private Sub GainCheckerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GainCheckerToolStripMenuItem.Click
        TpDrow("WbGainCk")

    End Sub

    Private Sub FullCheckerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullCheckerToolStripMenuItem.Click
        TpDrow("WbFullCk")
    End Sub

    Private Sub WhiteBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Form10.Show()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Button5 and the remote control menu item both show the same default instance of Form11,
        ' so either entry point brings up one shared window.
        Form11.Show()
    End Sub

    Private Sub RemoteControlToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoteControlToolStripMenuItem1.Click
        Form11.Show()
    End Sub

    Private Sub SharpnessCheckerパターン不明ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The pattern name here differs from the other checker names, so renaming either this
        ' string or the matching case inside TpDrow breaks the link between them.
        TpDrow("MultiBurst")
    End Sub

    Private Sub DetailAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form13.Show()
    End Sub

    Private Sub OnToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnToolStripMenuItem1.Click
        ' The check marks are set before WriteInit runs and are not restored by this code, so the
        ' menu shows the chosen state whatever the write does.
        OnToolStripMenuItem1.Checked = True
        OffToolStripMenuItem1.Checked = False
        ' Each On/Off pair passes the same second argument to both its items (&HF here, &H13 and
        ' &H11 for the other pairs), so changing it in one item of a pair but not the other splits
        ' one setting across two targets.
        WriteInit("On", &HF)
    End Sub

    Private Sub OffToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffToolStripMenuItem1.Click
        OnToolStripMenuItem1.Checked = False
        OffToolStripMenuItem1.Checked = True
        ' This mirrors the On handler: same second argument, opposite word and opposite check
        ' marks, so exactly one item of the pair is checked after either click.
        WriteInit("Off", &HF)
    End Sub

    Private Sub StartStandardCalibrationToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form14.Show()

    End Sub

    Private Sub AdvancedColorSpaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form15.Show()
    End Sub

    Private Sub AdvancedColorCorrectionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form17.Show()
    End Sub

    Private Sub MeasurementPointScorpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MeasurementPointScorpToolStripMenuItem.Click
        Form18.Show()
    End Sub

    Private Sub DynamicRangeCheckToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form5.Show()
    End Sub

    Private Sub ContrastBrightnessAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form8.Show()
    End Sub


    Private Sub SuperResolutionAndSharpnessAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Four separate handlers show Form13, and because it is the default instance they all open
        ' the same window with whatever state it already holds.
        Form13.Show()
    End Sub

    Private Sub AdvancedWhiteBalanceAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form12.Show()
    End Sub
    Public Sub ReconnectToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ReconnectToolStripMenuItem.Click '再接続
        ' demoMode is cleared before the status call, so getDeviceStatus runs with demo mode
        ' already off rather than with the previous setting.
        demoMode = False
        ' The text box is reset to gray before the status query, so any colour it shows afterwards
        ' comes from this attempt and not from an earlier one.
        TextBox1.BackColor = Color.Gray
        getDeviceStatus()

    End Sub

    Private Sub StartAdvancedCalibrationToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form19.Show()
    End Sub
    Sub advGamAdjShow()

        ' Form6 is placed at the main window's top-left corner, and its location is set before
        ' Show so the window appears there.
        Form6.Location = New System.Drawing.Point(Location.X, Location.Y)
        ' Form16 sits right beside Form6 at the same height. For example, with the main window at
        ' (100, 50) and Form6 400 wide, Form6 goes to (100, 50) and Form16 to (500, 50).
        Form16.Location = New System.Drawing.Point(Form6.Location.X + Form6.Width, Form6.Location.Y)
        ' Both locations are computed before either form is shown, so Form6.Width is read while
        ' Form6 is still hidden.
        Form6.Show()
        Form16.Show()

    End Sub
    Private Sub AdvancedGammaAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        advGamAdjShow()

    End Sub

    Private Sub ColorSpaseAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form15.Show()
    End Sub

    Private Sub AdvancedPanelAlignmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvancedPanelAlignmentToolStripMenuItem.Click
        Form22.Show()
    End Sub

    Private Sub XOldSuperResAndSharpnessAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Form13.Show()
    End Sub


    Private Sub Checker1ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Checker1ToolStripMenuItem1.Click
        ' The gamma checker items pass GammaCk and GammaCk2, while the dynamic range checker items
        ' below pass DrangeChecker1 and DrangeChecker2. The similar menu names map to different
        ' pattern strings.
        TpDrow("GammaCk")

    End Sub

    Private Sub Checker2ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Checker2ToolStripMenuItem1.Click
        TpDrow("GammaCk2")
    End Sub

    Private Sub Checker1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Checker1ToolStripMenuItem.Click
        TpDrow("DrangeChecker1")
    End Sub

    Private Sub Checker2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Checker2ToolStripMenuItem.Click
        TpDrow("DrangeChecker2")
    End Sub

    Private Sub ContrastCheckerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContrastCheckerToolStripMenuItem.Click
        TpDrow("CntCk")
    End Sub

    Private Sub BrghtnessCheckerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrghtnessCheckerToolStripMenuItem.Click
        TpDrow("BrtCk")
    End Sub

    Private Sub SamplePhoto2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SamplePhoto2ToolStripMenuItem.Click
        ' Sample photo items pass short names such as sp2, sp3 and sp4, and TpDrow must know each
        ' one. Adding a photo needs both a new menu item and a new name.
        TpDrow("sp2")
    End Sub

    Private Sub SamplePhoto3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SamplePhoto3ToolStripMenuItem.Click
        TpDrow("sp3")
    End Sub

    Private Sub SamplePhoto4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SamplePhoto4ToolStripMenuItem.Click
        TpDrow("sp4")
    End Sub

    Private Sub SetInitialSettingOfCalibrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetInitialSettingOfCalibrationToolStripMenuItem.Click
        Form21.Show()

    End Sub

    Private Sub PCDynamicRangeCheckToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCDynamicRangeCheckToolStripMenuItem.Click
        Form5.Show()
    End Sub

    Private Sub ContrastAndBrightnessAdjustmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContrastAndBrightnessAdjustmentToolStripMenuItem.Click
        Form8.Show()
    End Sub

    Private Sub WhiteBalanceAdjustmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WhiteBalanceAdjustmentToolStripMenuItem.Click
        Form10.Show()

    End Sub

    Private Sub AdvancedWhiteBalanceAdjustmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvancedWhiteBalanceAdjustmentToolStripMenuItem.Click
        Form12.Show()

    End Sub

    Private Sub SuperResolutionAdjustmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuperResolutionAdjustmentToolStripMenuItem.Click
        Form13.Show()

    End Sub


    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' The three ramp items differ only in the range written into the pattern name, for example
        ' Ramp0-50 versus Ramp50-100, so these exact strings act as the contract with TpDrow.
        TpDrow("Ramp")
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        TpDrow("Ramp0-50")
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        TpDrow("Ramp50-100")
    End Sub

    Private Sub XSecretGammaAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XSecretGammaAdjustToolStripMenuItem.Click
        Form9.Show()
    End Sub

    Private Sub XSecretSuperResAndSharpnessAdjustToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XSecretSuperResAndSharpnessAdjustToolStripMenuItem.Click
        Form13.Show()
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing this window goes through the normal FormClosing and Dispose path below, so the
        ' designer components are released there.
        Me.Close()
    End Sub

    Private Sub CZPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CZPToolStripMenuItem.Click
        ' As with the other pattern items, only the string Czp selects this pattern.
        TpDrow("Czp")
    End Sub

    Private Sub OnToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This pair follows the same rule as the first On/Off pair, but it is keyed by &H13.
        OnToolStripMenuItem2.Checked = True
        OffToolStripMenuItem2.Checked = False
        WriteInit("On", &H13)
    End Sub

    Private Sub OffToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OnToolStripMenuItem2.Checked = False
        OffToolStripMenuItem2.Checked = True
        WriteInit("Off", &H13)
    End Sub

    Private Sub OnToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OnToolStripMenuItem3.Checked = True
        OffToolStripMenuItem3.Checked = False
        ' The third pair uses &H11, and its On and Off items must keep passing the same value.
        WriteInit("On", &H11)
    End Sub

    Private Sub OffToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OnToolStripMenuItem3.Checked = False
        OffToolStripMenuItem3.Checked = True
        WriteInit("Off", &H11)
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' ob_flag, not Checked, decides the branch, because by the time this handler runs, Checked
        ' has already changed. The flag records whether a poll loop is running.
        If ob_flag = False Then
            ' Setting Checked to True when it is already True raises no further CheckedChanged
            ' event, so this line does not re-enter the handler.
            CheckBox1.Checked = True
            CheckBox1.BackColor = Color.Green
            ' ob_flag is set before the loop starts, so a later click on the box reaches the Else
            ' branch instead of starting a second loop.
            ob_flag = True
            ' The loop ends only when the box is unchecked. Since this handler keeps running on
            ' the UI thread, that can happen only while WaitNoProg lets other UI events be
            ' processed.
            WaitNoProg(100)
            ' The check comes at the top of each pass, so once the box is unchecked during the
            ' 5000 wait, the loop exits without one more getDeviceStatus call.
            Do Until CheckBox1.Checked = False

                ' One status query runs roughly every five seconds plus the query's own time. For
                ' example, three passes take at least 15 seconds of waiting in total.
                getDeviceStatus()
                WaitNoProg(5000)

            Loop

        Else

            ' This branch runs inside the nested event raised when the user unchecks the box
            ' during the poll. Setting False again raises no extra event, and the outer loop then
            ' sees Checked False and stops.
            CheckBox1.Checked = False
            CheckBox1.BackColor = Color.Gray
            ' Clearing ob_flag lets the next check start a fresh poll loop.
            ob_flag = False
        End If
    End Sub

    Private Sub DealerInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DealerInformationToolStripMenuItem.Click

        Form23.Show()
    End Sub

    Private Sub ComboBox38_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The command key is the group box caption, so editing that caption in the designer
        ' changes what getSDCPcmd is asked for even though no code changes.
        SDCPsendPJ(getSDCPcmd(GroupBox31.Text, ComboBox38.Text))
    End Sub

    Private Sub ComboBox39_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SDCPsendPJ(getSDCPcmd(GroupBox32.Text, ComboBox39.Text))
    End Sub

    Private Sub ComboBox40_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SDCPsendPJ(getSDCPcmd(GroupBox33.Text, ComboBox40.Text))
    End Sub

    Private Sub ComboBox25_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SDCPsendPJ(getSDCPcmd(GroupBox28.Text, ComboBox25.Text))
    End Sub

    Private Sub ComboBox42_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SDCPsendPJ(getSDCPcmd(GroupBox34.Text, ComboBox42.Text))

    End Sub

    Private Sub ComboBox43_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SDCPsendPJ(getSDCPcmd(GroupBox37.Text, ComboBox43.Text))
    End Sub


    Private Sub ComboBox45_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SDCPsendPJ(getSDCPcmd(GroupBox39.Text, ComboBox45.Text))
    End Sub

    Private Sub ComboBox44_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SDCPsendPJ(getSDCPcmd(GroupBox38.Text, ComboBox44.Text))
    End Sub

    Private Sub ComboBox29_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Here the key comes from a label's text rather than a group box, so that label's wording
        ' is part of the command lookup.
        SDCPsendPJ(getSDCPcmd(Label41.Text, ComboBox29.Text))
    End Sub

    Private Sub ComboBox28_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SDCPsendPJ(getSDCPcmd(Label40.Text, ComboBox28.Text))
    End Sub

    Private Sub ComboBox26_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SDCPsendPJ(getSDCPcmd(GroupBox30.Text, ComboBox26.Text))
    End Sub

    Private Sub ComboBox27_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SDCPsendPJ(getSDCPcmd(GroupBox40.Text, ComboBox27.Text))
    End Sub

    Private Sub ComboBox41_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SDCPsendPJ(getSDCPcmd(GroupBox41.Text, ComboBox41.Text))
    End Sub

    Private Sub ComboBox46_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SDCPsendPJ(getSDCPcmd(GroupBox42.Text, ComboBox46.Text))
    End Sub

    Private Sub ComboBox48_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' Likewise the item text in ComboBox48 is sent as the value, so the list entries must
        ' match what getSDCPcmd expects for the GroupBox44 caption.
        SDCPsendPJ(getSDCPcmd(GroupBox44.Text, ComboBox48.Text))
    End Sub


    Private Sub TrackBar22_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The scroll handler only delegates, so the display update and the send live in one place
        ' that can also be called without a scroll event.
        TrackBar22_Changed()

    End Sub
    Private Sub TrackBar22_Changed()

        ' The text box shows the decimal slider value, while the command receives cHex of the same
        ' value, so the two can look different for one position.
        TextBox23.Text = TrackBar22.Value
        ' Every Scroll event sends a command, so dragging the slider sends one command per
        ' position it passes through.
        SDCPsendPJ(getSDCPcmd(GroupBox43.Text, cHex(TrackBar22.Value)))

    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged

        ' From here on, the handlers are bound with Handles, and each pairs one combo box with one
        ' caption. The caption, not the combo box name, selects the command.
        SDCPsendPJ(getSDCPcmd(GroupBox7.Text, ComboBox6.Text))
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged

        SDCPsendPJ(getSDCPcmd(GroupBox14.Text, ComboBox8.Text))
    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged

        ' Like ComboBox29 and ComboBox28, this one takes its key from a label rather than a group
        ' box.
        SDCPsendPJ(getSDCPcmd(Label29.Text, ComboBox13.Text))
    End Sub

    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox14.SelectedIndexChanged

        SDCPsendPJ(getSDCPcmd(GroupBox18.Text, ComboBox14.Text))
    End Sub

    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged

        SDCPsendPJ(getSDCPcmd(GroupBox19.Text, ComboBox15.Text))
    End Sub

    Private Sub ComboBox16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged

        SDCPsendPJ(getSDCPcmd(GroupBox20.Text, ComboBox16.Text))
    End Sub

    Private Sub ComboBox17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox17.SelectedIndexChanged

        SDCPsendPJ(getSDCPcmd(GroupBox21.Text, ComboBox17.Text))
    End Sub

    Private Sub ComboBox18_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox18.SelectedIndexChanged

        SDCPsendPJ(getSDCPcmd(GroupBox22.Text, ComboBox18.Text))
    End Sub

    Private Sub ComboBox19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox19.SelectedIndexChanged

        SDCPsendPJ(getSDCPcmd(GroupBox23.Text, ComboBox19.Text))
    End Sub

    Private Sub ComboBox20_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox20.SelectedIndexChanged

        SDCPsendPJ(getSDCPcmd(GroupBox24.Text, ComboBox20.Text))
    End Sub

    Private Sub ComboBox21_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox21.SelectedIndexChanged

        SDCPsendPJ(getSDCPcmd(GroupBox25.Text, ComboBox21.Text))
    End Sub

    Private Sub ComboBox22_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox22.SelectedIndexChanged

        SDCPsendPJ(getSDCPcmd(GroupBox26.Text, ComboBox22.Text))
    End Sub

    Private Sub ComboBox24_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox24.SelectedIndexChanged

        ' ComboBox24 is paired with GroupBox3, so the numbering of the two controls does not
        ' follow each other.
        SDCPsendPJ(getSDCPcmd(GroupBox3.Text, ComboBox24.Text))
    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged

        ' The colour chosen decides which C-R / G-M pair the sliders show: 76, 78 or 7a.
        Select Case ComboBox11.Text
            ' Only these three texts trigger getColorSpace. Any other text loads nothing, although
            ' the C-R and G-M sliders would still build their key from it.
            Case "Red" : getColorSpace("76")
            Case "Green" : getColorSpace("78")
            Case "Blue" : getColorSpace("7a")
        End Select
    End Sub

    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged

        ' Each colour's hue, saturation and brightness start 3 items after the previous colour's.
        Select Case ComboBox12.Text
            ' The six colour names must match the list items exactly, because the same text is
            ' also placed inside the ColCor keys built by TrackBar15, 16 and 17.
            Case "Red" : getColorCor("87")
            Case "Yellow" : getColorCor("8a")
            Case "Green" : getColorCor("8d")
            Case "Cyan" : getColorCor("90")
            Case "Blue" : getColorCor("93")
            Case "Magenta" : getColorCor("96")
        End Select
    End Sub

    Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll

        TextBox13.Text = TrackBar12.Value
        ' The three user bias sliders use fixed key strings instead of a caption, so renaming
        ' their group boxes does not affect these commands.
        SDCPsendPJ(getSDCPcmd("User Bias Red", cHex(TrackBar12.Value)))
    End Sub

    Private Sub TrackBar13_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar13.Scroll

        TextBox14.Text = TrackBar13.Value
        SDCPsendPJ(getSDCPcmd("User Bias Green", cHex(TrackBar13.Value)))
    End Sub

    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll

        TextBox15.Text = TrackBar14.Value
        SDCPsendPJ(getSDCPcmd("User Bias Blue", cHex(TrackBar14.Value)))
    End Sub

    Private Sub TrackBar15_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar15.Scroll

        TextBox16.Text = TrackBar15.Value
        ' The key is assembled at send time from the current ComboBox12 text. For example, Yellow
        ' with this slider gives "ColCor Yellow Hue", so the combo selection decides which colour
        ' is changed.
        SDCPsendPJ(getSDCPcmd("ColCor " & ComboBox12.Text & " Hue", cHex(TrackBar15.Value)))
    End Sub

    Private Sub TrackBar16_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar16.Scroll

        TextBox17.Text = TrackBar16.Value
        ' Same pattern as Hue, with Saturation as the suffix. For example, Cyan gives "ColCor Cyan
        ' Saturation".
        SDCPsendPJ(getSDCPcmd("ColCor " & ComboBox12.Text & " Saturation", cHex(TrackBar16.Value)))
    End Sub

    Private Sub TrackBar17_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar17.Scroll

        TextBox18.Text = TrackBar17.Value
        SDCPsendPJ(getSDCPcmd("ColCor " & ComboBox12.Text & " Brightness", cHex(TrackBar17.Value)))
    End Sub

    Private Sub TrackBar18_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar18.Scroll

        TextBox19.Text = TrackBar18.Value
        ' Unlike its neighbours, this slider takes its key from the GroupBox27 caption rather than
        ' a built string.
        SDCPsendPJ(getSDCPcmd(GroupBox27.Text, cHex(TrackBar18.Value)))
    End Sub

    Private Sub TrackBar19_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar19.Scroll

        TextBox20.Text = TrackBar19.Value
        ' The colour comes from ComboBox11, so with Green selected this slider sends under "CSC
        ' Green C-R".
        SDCPsendPJ(getSDCPcmd("CSC " & ComboBox11.Text & " C-R", cHex(TrackBar19.Value)))
    End Sub

    Private Sub TrackBar20_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar20.Scroll

        TextBox21.Text = TrackBar20.Value
        ' This builds the G-M key the same way. For example, Blue gives "CSC Blue G-M".
        SDCPsendPJ(getSDCPcmd("CSC " & ComboBox11.Text & " G-M", cHex(TrackBar20.Value)))
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged

        ' Only the button that became checked sends, so one change sends one command.
        If RadioButton7.Checked = True Then
            ' Both radio buttons share the GroupBox16 caption as key and send their own Text as
            ' the value, so the button labels are the values the command receives.
            SDCPsendPJ(getSDCPcmd(GroupBox16.Text, RadioButton7.Text))
        End If
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged

        ' Only the button that became checked sends, so one change sends one command.
        If RadioButton8.Checked = True Then
            SDCPsendPJ(getSDCPcmd(GroupBox16.Text, RadioButton8.Text))
        End If
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures the base class still disposes the form even if disposing the
        ' components throws.
        Try
            ' The components are released only on an explicit Dispose call, where disposing is
            ' True, and only when the designer created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call always runs last, after this form's own components are released.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
