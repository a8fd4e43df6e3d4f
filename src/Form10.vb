''' <summary>
''' Guides the user through a four-step projector white balance adjustment, sending each change to
''' the projector through Form1's command helpers as it happens. On load it records the current
''' colour temperature and the six gain and bias values, then resets the projector to Custom3 with
''' all six at zero. WbProcess holds the current step. Next and Back move it, and Process redraws
''' the buttons, instructions, sliders and the four preview pictures for that step. The trackbar
''' Scroll handlers push each value live, Finish sends the final six values, and Button6 sends the
''' recorded values back before closing.
''' </summary>
Public Class Form10

    ''' <summary>
    ''' Current wizard step, from 1 to 4. Next and Back change it by one and Process reads it, and
    ''' the buttons Process enables keep it inside that range.
    ''' </summary>
    Public WbProcess As Integer 'process mark

    ''' <summary>
    ''' Colour temperature name read from the projector on load and sent back by Button6. If the
    ''' reply code matches no case in Form10_Load, it stays unset.
    ''' </summary>
    Dim preWB As String
    ''' <summary>
    ''' The six pre fields hold Form1's gain and bias slider values as they were on load, before
    ''' this form zeroes them, so that Button6 can restore them.
    ''' </summary>
    Dim preGain_R As Single
    Dim preGain_G As Single
    Dim preGain_B As Single
    Dim preBias_R As Single
    Dim preBias_G As Single
    Dim preBias_B As Single

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When Form1's Off menu item is checked, CheckBox1 starts unchecked, and Process then
        ' skips the Form1.TpDrow calls that depend on it.
        If Form1.OffToolStripMenuItem1.Checked Then
            CheckBox1.Checked = 0
        End If

        ' Process runs before the previews are drawn because barVisible decides which pictures are
        ' shown and where they sit for step 1.
        WbProcess = 1 'process mark
        Process()

        'Test Pattern Draw
        DrowDLL_P1(0)
        DrowDLL_P2(0)
        DrowDLL_P3(0)
        DrowDLL_P4(0)

        'Default White Balance Target
        Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 17 00")
        ' The reply to the fixed query sent just above is read as a two-character code and mapped
        ' to a colour temperature name. For example, "02" gives "D65" and "07" gives "DCI". This
        ' name is what Button6 later passes to getSDCPcmd.
        Select Case Form1.getDataLength2()
            Case "00" 'D93
                preWB = "D93"
            Case "01" 'D75
                preWB = "D75"
            Case "02" 'D65
                preWB = "D65"
            Case "03"
                preWB = "Custom1"
            Case "04"
                preWB = "Custom2"
            Case "05"
                preWB = "Custom3"
            Case "06"
                preWB = "Custom4"
            Case "07" 'DCI
                preWB = "DCI"
            Case "08"
                preWB = "Custom5"
            Case "09" 'D55
                preWB = "D55"
        End Select

        'Gain Default
        Form1.getUserGainBias()
        'Backup Current White Balance Value 
        preGain_R = Form1.TrackBar9.Value
        ' These reads come right after Form1.getUserGainBias and before the zeroing below, so the
        ' backups are whatever Form1's sliders hold once that call returns.
        preGain_G = Form1.TrackBar10.Value
        preGain_B = Form1.TrackBar11.Value
        preBias_R = Form1.TrackBar12.Value
        preBias_G = Form1.TrackBar13.Value
        preBias_B = Form1.TrackBar14.Value

        'Color Temp. Combo DataSource
        If Form1.gtz270_flag = True Or Form1.vw5000_flag = True Then
            ' The colour temperature choices depend on which Form1 model flag is set, checked in
            ' this order. Every list, including the fallback of Custom1 to Custom5, contains
            ' Custom3, which the load selects below.
            ComboBox7.Items.Clear()
            ComboBox7.Items.Add("D93")
            ComboBox7.Items.Add("D75")
            ComboBox7.Items.Add("D65")
            ComboBox7.Items.Add("DCI")
            ComboBox7.Items.Add("D55")
            ComboBox7.Items.Add("Custom1")
            ComboBox7.Items.Add("Custom2")
            ComboBox7.Items.Add("Custom3")
            ComboBox7.Items.Add("Custom4")
            ComboBox7.Items.Add("Custom5")
        ElseIf Form1.hw45_flag = True Or Form1.hw48_flag = True Then
            'hw48, hw45's official instruction don't use Custom4.
            ComboBox7.Items.Clear()
            ComboBox7.Items.Add("D93")
            ComboBox7.Items.Add("D75")
            ComboBox7.Items.Add("D65")
            ComboBox7.Items.Add("D55")
            ComboBox7.Items.Add("Custom3")
            ComboBox7.Items.Add("Custom5")
        ElseIf Form1.csc_wb_flag = True Then
            'csc wb can use all command
            ComboBox7.Items.Clear()
            ComboBox7.Items.Add("D93")
            ComboBox7.Items.Add("D75")
            ComboBox7.Items.Add("D65")
            ComboBox7.Items.Add("D55")
            ComboBox7.Items.Add("Custom1")
            ComboBox7.Items.Add("Custom2")
            ComboBox7.Items.Add("Custom3")
            ComboBox7.Items.Add("Custom4")
            ComboBox7.Items.Add("Custom5")
        Else
            ComboBox7.Items.Clear()
            ComboBox7.Items.Add("Custom1")
            ComboBox7.Items.Add("Custom2")
            ComboBox7.Items.Add("Custom3")
            ComboBox7.Items.Add("Custom4")
            ComboBox7.Items.Add("Custom5")
        End If

        'Default
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom3"))
        ' Puts the projector into a known start state, Custom3 with all three gains and all three
        ' biases at cHex(0). This happens only after the backups above have been taken, so Button6
        ' can still undo it.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Red", Form1.cHex(0)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Green", Form1.cHex(0)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Blue", Form1.cHex(0)))

        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Red", Form1.cHex(0)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Green", Form1.cHex(0)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Blue", Form1.cHex(0)))
        ' Because Custom3 is in every list, setting Text selects it and raises
        ' ComboBox7_SelectedIndexChanged. That handler resends Custom3 and loads the projector's
        ' values into this form's sliders and text boxes.
        ComboBox7.Text = "Custom3"
    End Sub

    ''' <summary>
    ''' Shows the gain controls, the bias controls, or both, and moves the three side preview
    ''' pictures and their hint labels to match. Offsets are scaled by form height over 600. At a
    ''' height of 800, the bias-only pictures sit 75*800/600 = 100 pixels below ComboBox7. When both
    ''' sets are shown, as in step 4, the side pictures and labels are hidden. The hint texts name
    ''' Bias or Gain to match the visible sliders.
    ''' </summary>
    Private Sub barVisible(ByVal gainBar As Boolean, ByVal biasBar As Boolean)
        Label6.Visible = gainBar
        Label13.Visible = gainBar
        Label14.Visible = gainBar
        Label15.Visible = gainBar
        TrackBar9.Visible = gainBar
        TrackBar10.Visible = gainBar
        TrackBar11.Visible = gainBar
        TextBox10.Visible = gainBar
        TextBox11.Visible = gainBar
        TextBox12.Visible = gainBar

        Label16.Visible = biasBar
        Label17.Visible = biasBar
        Label18.Visible = biasBar
        Label19.Visible = biasBar
        TrackBar12.Visible = biasBar
        TrackBar13.Visible = biasBar
        TrackBar14.Visible = biasBar
        TextBox13.Visible = biasBar
        TextBox14.Visible = biasBar
        TextBox15.Visible = biasBar

        'Adjust test pattern position
        If gainBar = False And biasBar = True Then
            PictureBox2.Top = ComboBox7.Top + (75 * Me.Height / 600)
            PictureBox3.Top = ComboBox7.Top + (75 * Me.Height / 600)
            PictureBox4.Top = ComboBox7.Top + (75 * Me.Height / 600)

            Label2.Top = ComboBox7.Top + (189 * Me.Height / 600)
            Label11.Top = ComboBox7.Top + (189 * Me.Height / 600)
            Label12.Top = ComboBox7.Top + (189 * Me.Height / 600)
            Label12.Text = "If the image is reddish," & vbCrLf & "Decrease the Red Bias."
            Label2.Text = "If the image is greenish," & vbCrLf & "Increase the Red Bias and the Blue Bias"
            Label11.Text = "If the image is bluish," & vbCrLf & "Decrease the Blue Bias."
        ElseIf gainBar = True And biasBar = False Then
            PictureBox2.Top = ComboBox7.Top + (199 * Me.Height / 600)
            PictureBox3.Top = ComboBox7.Top + (199 * Me.Height / 600)
            PictureBox4.Top = ComboBox7.Top + (199 * Me.Height / 600)

            Label2.Top = ComboBox7.Top + (313 * Me.Height / 600)
            Label11.Top = ComboBox7.Top + (313 * Me.Height / 600)
            Label12.Top = ComboBox7.Top + (313 * Me.Height / 600)
            Label12.Text = "If the image is reddish," & vbCrLf & "Decrease the Red Gain."
            Label2.Text = "If the image is greenish," & vbCrLf & "Increase the Red Gain and the Blue Gain"
            Label11.Text = "If the image is bluish," & vbCrLf & "Decrease the Blue Gain."
        End If

        'Hide Test pattern on Middle process
        If gainBar = True And biasBar = True Then
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            PictureBox4.Visible = False
            Label2.Visible = False
            Label11.Visible = False
            Label12.Visible = False
        Else
            PictureBox2.Visible = True
            PictureBox3.Visible = True
            PictureBox4.Visible = True
            Label2.Visible = True
            Label11.Visible = True
            Label12.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the UI state for WbProcess. This covers which of Back, Next and Finish are enabled,
    ''' the Button1 caption and colour, the step text, the Form1.TpDrow pattern when CheckBox1 is
    ''' checked, and the preview mode and slider set. Step 1 disables Back and step 4 disables Next,
    ''' which keeps NextB_Click and BackB_Click inside 1 to 4.
    ''' </summary>
    Private Sub Process()
        Select Case WbProcess
            Case 1
                BackB.Enabled = 0
                NextB.Enabled = 1
                FinishB.Enabled = 0

                Button1.BackColor = Color.DimGray
                Button1.Text = "Bias Checker"
                Label3.Text = "Step " & WbProcess
                Label4.Text = "Click ""Next"" to start White Balance Adjustment."
                barVisible(False, True)
            Case 2
                BackB.Enabled = 1
                NextB.Enabled = 1
                FinishB.Enabled = 0

                Button1.BackColor = Color.DarkGreen
                Button1.Text = "Bias Checker"
                Label3.Text = "Step " & WbProcess
                Label4.Text = "Please adjust Red, Green and Blue Bias." & vbCrLf & _
                                   "Follow instructions below." & vbCrLf & _
                                   "Click ""Next"" when you finish to adjust Bias."

                ' Step 2 reuses preview mode 0, the same set drawn on load, with only the bias
                ' sliders visible.
                If CheckBox1.Checked Then Form1.TpDrow("WbBiasCk")
                DrowDLL_P1(0)
                DrowDLL_P2(0)
                DrowDLL_P3(0)
                DrowDLL_P4(0)
                barVisible(False, True)

            Case 3
                BackB.Enabled = 1
                NextB.Enabled = 1
                FinishB.Enabled = 0

                Button1.BackColor = Color.DarkGreen
                Button1.Text = "Gain Checker"
                Label3.Text = "Step " & WbProcess
                Label4.Text = "Please adjust Red, Green and Blue Gain." & vbCrLf & _
                                   "Follow instructions below." & vbCrLf & _
                                   "Click ""Next"" to review all settings."

                If CheckBox1.Checked Then Form1.TpDrow("WbGainCk")
                DrowDLL_P1(1)
                DrowDLL_P2(1)
                DrowDLL_P3(1)
                DrowDLL_P4(1)
                ' Step 3 shows only the gain sliders. The bias values set in step 2 are not resent
                ' and stay on the projector.
                barVisible(True, False)
            Case 4
                BackB.Enabled = 1
                NextB.Enabled = 0
                FinishB.Enabled = 1

                Button1.BackColor = Color.DarkGreen
                Button1.Text = "Full Checker"
                Label3.Text = "Step " & WbProcess
                Label4.Text = "Please confirm the White Balance adjustment." & vbCrLf & _
                                   "Click ""Finish""."

                If CheckBox1.Checked Then Form1.TpDrow("WbFullCk")
                DrowDLL_P1(2)
                DrowDLL_P2(2)
                DrowDLL_P3(2)
                DrowDLL_P4(2)
                barVisible(True, True)

            ' Any value outside 1 to 4 resets the mark to 1 and restores step 1's buttons and
            ' text. It does not redraw the previews or change slider visibility.
            Case Else
                BackB.Enabled = 0
                NextB.Enabled = 1
                FinishB.Enabled = 0

                Button1.BackColor = Color.DimGray
                Button1.Text = "Bias Checker"
                Label3.Text = "Step 1"
                Label4.Text = "Click ""Next"" to start White Balance Adjustment."
                WbProcess = 1 'process mark
        End Select
    End Sub

    ''' <summary>
    ''' Replaces PictureBox1's image with a fresh bitmap of the box's size, disposing the old one
    ''' first. Form1.WbCk then draws into it through a device context taken from that bitmap. The
    ''' context is released before the Graphics is disposed, and Invalidate then repaints the box.
    ''' PictureBox1 gets the base argument set for each mode, and the P2 to P4 routines differ from
    ''' it by one argument in modes 0 and 1.
    ''' </summary>
    Private Sub DrowDLL_P1(ByVal mode As Integer)
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Dim g As Graphics = Graphics.FromImage(PictureBox1.Image)
        Dim hdc As IntPtr = g.GetHdc
        Select Case mode
            Case 0
                Form1.WbCk(hdc, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 0, 50, 100, 100, 100, 0, 0, 0)
            Case 1
                Form1.WbCk(hdc, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 50, 100, 100, 100, 100, 0, 0, 0)
            Case 2
                Form1.WbCk(hdc, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 0, 100, 100, 100, 100, 0, 0, 0)
        End Select
        g.ReleaseHdc(hdc)
        g.Dispose()
        PictureBox1.Invalidate()
    End Sub

    ''' <summary>
    ''' Works like DrowDLL_P1 but for PictureBox2. Mode 0 sets the sixth argument after the size to
    ''' 10 instead of 0. Mode 1 sets the third to 110 instead of 100. Mode 2 matches PictureBox1.
    ''' </summary>
    Private Sub DrowDLL_P2(ByVal mode As Integer)
        If PictureBox2.Image IsNot Nothing Then PictureBox2.Image.Dispose()
        PictureBox2.Image = New Bitmap(PictureBox2.Width, PictureBox2.Height)
        Dim g As Graphics = Graphics.FromImage(PictureBox2.Image)
        Dim hdc As IntPtr = g.GetHdc
        Select Case mode
            Case 0
                Form1.WbCk(hdc, PictureBox2.Image.Size.Width, PictureBox2.Image.Size.Height, 0, 50, 100, 100, 100, 10, 0, 0)
            Case 1
                Form1.WbCk(hdc, PictureBox2.Image.Size.Width, PictureBox2.Image.Size.Height, 50, 100, 110, 100, 100, 0, 0, 0)
            Case 2
                Form1.WbCk(hdc, PictureBox2.Image.Size.Width, PictureBox2.Image.Size.Height, 0, 100, 100, 100, 100, 0, 0, 0)
        End Select
        g.ReleaseHdc(hdc)
        g.Dispose()
        PictureBox2.Invalidate()
    End Sub

    ''' <summary>
    ''' Works like DrowDLL_P1 but for PictureBox3. Mode 0 sets the seventh argument after the size
    ''' to 10. Mode 1 sets the fourth to 110. Mode 2 matches PictureBox1.
    ''' </summary>
    Private Sub DrowDLL_P3(ByVal mode As Integer)
        If PictureBox3.Image IsNot Nothing Then PictureBox3.Image.Dispose()
        PictureBox3.Image = New Bitmap(PictureBox3.Width, PictureBox3.Height)
        Dim g As Graphics = Graphics.FromImage(PictureBox3.Image)
        Dim hdc As IntPtr = g.GetHdc
        Select Case mode
            Case 0
                Form1.WbCk(hdc, PictureBox3.Image.Size.Width, PictureBox3.Image.Size.Height, 0, 50, 100, 100, 100, 0, 10, 0)
            Case 1
                Form1.WbCk(hdc, PictureBox3.Image.Size.Width, PictureBox3.Image.Size.Height, 50, 100, 100, 110, 100, 0, 0, 0)
            Case 2
                Form1.WbCk(hdc, PictureBox3.Image.Size.Width, PictureBox3.Image.Size.Height, 0, 100, 100, 100, 100, 0, 0, 0)
        End Select
        g.ReleaseHdc(hdc)
        g.Dispose()
        PictureBox3.Invalidate()
    End Sub

    ''' <summary>
    ''' Works like DrowDLL_P1 but for PictureBox4. Mode 0 sets the eighth argument after the size to
    ''' 10. Mode 1 sets the fifth to 110. Mode 2 matches PictureBox1.
    ''' </summary>
    Private Sub DrowDLL_P4(ByVal mode As Integer)
        If PictureBox4.Image IsNot Nothing Then PictureBox4.Image.Dispose()
        PictureBox4.Image = New Bitmap(PictureBox4.Width, PictureBox4.Height)
        Dim g As Graphics = Graphics.FromImage(PictureBox4.Image)
        Dim hdc As IntPtr = g.GetHdc
        Select Case mode
            Case 0
                Form1.WbCk(hdc, PictureBox4.Image.Size.Width, PictureBox4.Image.Size.Height, 0, 50, 100, 100, 100, 0, 0, 10)
            Case 1
                Form1.WbCk(hdc, PictureBox4.Image.Size.Width, PictureBox4.Image.Size.Height, 50, 100, 100, 100, 110, 0, 0, 0)
            Case 2
                Form1.WbCk(hdc, PictureBox4.Image.Size.Width, PictureBox4.Image.Size.Height, 0, 100, 100, 100, 100, 0, 0, 0)
        End Select
        g.ReleaseHdc(hdc)
        g.Dispose()
        PictureBox4.Invalidate()
    End Sub

    ''' <summary>
    ''' Sends the recorded colour temperature and then the six recorded gain and bias values back to
    ''' the projector, undoing the Custom3 reset and any slider changes made here.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        '7 commands for cancel
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", preWB))

        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Red", Form1.cHex(preGain_R)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Green", Form1.cHex(preGain_G)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Blue", Form1.cHex(preGain_B)))

        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Red", Form1.cHex(preBias_R)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Green", Form1.cHex(preBias_G)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Blue", Form1.cHex(preBias_B)))


        Me.Close()
    End Sub

    ''' <summary>
    ''' Sends the six slider values once more as the final setting, then calls Form1.getDeviceStatus
    ''' and sets WhiteBalanceAdjustFinished before showing Form14.Label9. Unlike Button6, it sends
    ''' no colour temperature, so the one last chosen in ComboBox7 stays in effect.
    ''' </summary>
    Private Sub FinishB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinishB.Click
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Red", Form1.cHex(TrackBar9.Value)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Green", Form1.cHex(TrackBar10.Value)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Blue", Form1.cHex(TrackBar11.Value)))

        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Red", Form1.cHex(TrackBar12.Value)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Green", Form1.cHex(TrackBar13.Value)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Blue", Form1.cHex(TrackBar14.Value)))

        Form1.getDeviceStatus()
        Form1.WhiteBalanceAdjustFinished = True 'resend information to Projector
        Form14.Label9.Visible = True
        Me.Close()
    End Sub


    ''' <summary>
    ''' Draws the pattern for the current step on demand, whether or not CheckBox1 is checked. Steps
    ''' 1 and 2 both use the bias pattern.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Select Case WbProcess
            Case 1
                Form1.TpDrow("WbBiasCk")
            Case 2
                Form1.TpDrow("WbBiasCk")
            Case 3
                Form1.TpDrow("WbGainCk")
            Case 4
                Form1.TpDrow("WbFullCk")
        End Select
    End Sub

    ''' <summary>
    ''' NextB is disabled at step 4 by Process, so this increment does not take the mark past 4.
    ''' </summary>
    Private Sub NextB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextB.Click
        WbProcess = WbProcess + 1
        Process()
    End Sub

    ''' <summary>
    ''' BackB is disabled at step 1 by Process, so this decrement does not take the mark below 1.
    ''' </summary>
    Private Sub BackB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackB.Click
        WbProcess = WbProcess - 1
        Process()
    End Sub

    ''' <summary>
    ''' Scroll is raised only when the user moves the bar. The programmatic Value updates in
    ''' ComboBox7_SelectedIndexChanged therefore do not resend values to the projector.
    ''' </summary>
    Private Sub TrackBar9_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar9.Scroll
        TrackBar9_Changed()
    End Sub

    ''' <summary>
    ''' Copies the value into its text box and sends it straight to the projector, so each scroll
    ''' step changes the image at once. The other five Changed methods do the same for their own
    ''' colour and control.
    ''' </summary>
    Private Sub TrackBar9_Changed()
        TextBox10.Text = TrackBar9.Value
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Red", Form1.cHex(TrackBar9.Value)))
    End Sub

    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        TrackBar10_Changed()
    End Sub

    Private Sub TrackBar10_Changed()
        TextBox11.Text = TrackBar10.Value
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Green", Form1.cHex(TrackBar10.Value)))
    End Sub

    Private Sub TrackBar11_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar11.Scroll
        TrackBar11_Changed()
    End Sub

    Private Sub TrackBar11_Changed()
        TextBox12.Text = TrackBar11.Value
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Blue", Form1.cHex(TrackBar11.Value)))
    End Sub

    Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll
        TrackBar12_Changed()
    End Sub

    Private Sub TrackBar12_Changed()
        TextBox13.Text = TrackBar12.Value
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Red", Form1.cHex(TrackBar12.Value)))
    End Sub

    Private Sub TrackBar13_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar13.Scroll
        TrackBar13_Changed()
    End Sub

    Private Sub TrackBar13_Changed()
        TextBox14.Text = TrackBar13.Value
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Green", Form1.cHex(TrackBar13.Value)))
    End Sub

    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll
        TrackBar14_Changed()
    End Sub

    Private Sub TrackBar14_Changed()
        TextBox15.Text = TrackBar14.Value
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Blue", Form1.cHex(TrackBar14.Value)))
    End Sub

    ''' <summary>
    ''' The new colour temperature is sent before the values are read, so the sliders show that
    ''' preset's stored gains and biases as Form1's sliders hold them. Form1's values must lie
    ''' within this form's trackbar ranges, or setting Value throws. The text boxes are filled
    ''' separately because these assignments do not go through the Changed methods.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        'Color Temp
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", ComboBox7.Text))
        'Gain Param Read
        Form1.getUserGainBias()
        'Update Form
        TrackBar9.Value = Form1.TrackBar9.Value
        TrackBar10.Value = Form1.TrackBar10.Value
        TrackBar11.Value = Form1.TrackBar11.Value
        TrackBar12.Value = Form1.TrackBar12.Value
        TrackBar13.Value = Form1.TrackBar13.Value
        TrackBar14.Value = Form1.TrackBar14.Value

        TextBox10.Text = TrackBar9.Value
        TextBox11.Text = TrackBar10.Value
        TextBox12.Text = TrackBar11.Value
        TextBox13.Text = TrackBar12.Value
        TextBox14.Text = TrackBar13.Value
        TextBox15.Text = TrackBar14.Value
    End Sub
End Class
