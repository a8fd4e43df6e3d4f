''' <summary>
''' Runs a four-step white balance wizard for a projector, driven entirely through Form1's command
''' helpers. On load it saves the active color temperature preset and the six user gain and bias
''' values, switches the projector to Custom3 and loads that preset's values into this form's
''' sliders. WbProcess selects the step, and Process redraws the buttons, instructions, slider
''' visibility and preview for it. Slider moves are sent to the projector immediately. Button6
''' resends the saved preset and values, while FinishB sends the slider values. The chosen target is
''' shown as CIE 1931 xy and as CIE 1976 u'v'.
''' </summary>
Public Class Form12
    '<=====================================================================================================>
    'Form12: Advanced White Balance Adjustment                                                                                       
    '<=====================================================================================================>
    Public WbProcess As Integer
    ''' <summary>
    ''' Preset name saved at load so Button6 can reselect it. A reply code outside 00 to 09 leaves
    ''' it unchanged, which is Nothing on a first load.
    ''' </summary>
    Private preWB As String
    ''' <summary>
    ''' User gain values read at load, before the switch to Custom3, so they belong to the preset
    ''' that was active when the form opened.
    ''' </summary>
    Private preGain_R, preGain_G, preGain_B As Single
    ''' <summary>
    ''' User bias values captured at the same moment as the gains, and resent by Button6.
    ''' </summary>
    Private preBias_R, preBias_G, preBias_B As Single
    ''' <summary>
    ''' Set True only at the end of Form12_Load. Until then ComboBox1_SelectedIndexChanged does
    ''' nothing, so filling and presetting the combo at load sends no commands.
    ''' </summary>
    Private formLoad As Boolean
    ''' <summary>
    ''' Last computed CIE 1976 u' from xy2uv or gtl_xy2uv. It is written only by those methods.
    ''' </summary>
    Private udash As Single
    ''' <summary>
    ''' Last computed CIE 1976 v', set together with udash.
    ''' </summary>
    Private vdash As Single
    '
    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With Form1's Off item checked, the test-pattern box is cleared, so Process will not push
        ' patterns while the steps change.
        If Form1.OffToolStripMenuItem1.Checked = True Then CheckBox1.Checked = False
        ' Starts the wizard at step 1 before the projector is queried, so the buttons and preview
        ' are in place first.
        WbProcess = 1
        Call Process()
        ' Mode 0 paints the preview flat grey at 51 of 255, which matches the 20% pattern.
        Call DrowDLL_P1(0)
        '
        '<=====================================================================================================>
        'Read current status
        '<=====================================================================================================>
        Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 17 00")
        '
        Select Case Form1.getDataLength2
            ' Form1.getDataLength2 holds the reply to the query sent just above, and the two-digit
            ' code is mapped to a preset name.
            Case "00" 'D93
                preWB = "D93"
            Case "01" 'D75
                preWB = "D75"
            Case "02" 'D65
                preWB = "D65"
            Case "03" 'Custom 1
                preWB = "Custom1"
            Case "04" 'Custom 2
                preWB = "Custom2"
            Case "05" 'Custom 3
                preWB = "Custom3"
            Case "06" 'Custom 4
                preWB = "Custom4"
            Case "07" 'DCI
                preWB = "DCI"
            Case "08" 'Custom 5
                preWB = "Custom5"
            Case "09" 'D55
                preWB = "D55"
        End Select
        'Read User setting - Gain/BIAS
        Form1.getUserGainBias()
        ' getUserGainBias is read back through Form1's TrackBar9 to TrackBar14. These copies must
        ' be taken before the Custom3 switch below, or the restore values would be Custom3's.
        preGain_R = Form1.TrackBar9.Value
        preGain_G = Form1.TrackBar10.Value
        preGain_B = Form1.TrackBar11.Value
        preBias_R = Form1.TrackBar12.Value
        preBias_G = Form1.TrackBar13.Value
        preBias_B = Form1.TrackBar14.Value
        '
        'Force to change to [ Custom 3 ]
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom3"))
        ' Re-reads gain and bias after the preset change, so the sliders below start from
        ' Custom3's stored values.
        Call Form1.getUserGainBias()
        '
        TrackBar9.Value = Form1.TrackBar9.Value
        TrackBar10.Value = Form1.TrackBar10.Value
        TrackBar11.Value = Form1.TrackBar11.Value
        TrackBar12.Value = Form1.TrackBar12.Value
        TrackBar13.Value = Form1.TrackBar13.Value
        TrackBar14.Value = Form1.TrackBar14.Value
        '
        TextBox10.Text = TrackBar9.Value
        TextBox11.Text = TrackBar10.Value
        TextBox12.Text = TrackBar11.Value
        TextBox13.Text = TrackBar12.Value
        TextBox14.Text = TrackBar13.Value
        TextBox15.Text = TrackBar14.Value
        '
        TextBox1.Text = "Custom3"
        ' Branch order decides the list: PhoenixType wins first. The final csc_wb_flag True branch
        ' is reached only when the gtz270, vw5000, hw45 and hw48 flags are all False.
        If Form1.PhoenixType = True Then
            ComboBox1.Items.Add("D93")
            ComboBox1.Items.Add("D75")
            ComboBox1.Items.Add("D65")
            ComboBox1.Items.Add("DCI")
            ComboBox1.Items.Add("D55")
        ElseIf Form1.csc_wb_flag = False Then
            ComboBox1.Items.Add("D93")
            ComboBox1.Items.Add("D75")
            ComboBox1.Items.Add("D65")
            ComboBox1.Items.Add("D55")
        ElseIf Form1.gtz270_flag = True Or Form1.vw5000_flag = True Then
            ComboBox1.Items.Add("D93")
            ComboBox1.Items.Add("D75")
            ComboBox1.Items.Add("D65")
            ComboBox1.Items.Add("DCI")
            ComboBox1.Items.Add("D55")
            ComboBox1.Items.Add("Custom1")
            ComboBox1.Items.Add("Custom2")
            ComboBox1.Items.Add("Custom3")
            ComboBox1.Items.Add("Custom4")
        ElseIf Form1.hw45_flag = True Or Form1.hw48_flag = True Then
            ComboBox1.Items.Add("D93")
            ComboBox1.Items.Add("D75")
            ComboBox1.Items.Add("D65")
            ComboBox1.Items.Add("D55")
        ElseIf Form1.csc_wb_flag = True Then
            ComboBox1.Items.Add("D93")
            ComboBox1.Items.Add("D75")
            ComboBox1.Items.Add("D65")
            ComboBox1.Items.Add("D55")
            ComboBox1.Items.Add("Custom1")
            ComboBox1.Items.Add("Custom2")
            ComboBox1.Items.Add("Custom3")
            ComboBox1.Items.Add("Custom4")
        End If
        ' This sets the default selection while formLoad is still False, so the
        ' SelectedIndexChanged handler returns without sending a preset.
        If Form1.csc_wb_flag = False Then
            ComboBox1.Text = "D65"
        ElseIf Form1.csc_wb_flag = True Then
            ComboBox1.Text = "Custom3"
        End If
        ' 0.313, 0.329 is the D65 white point, which matches the Custom3 preset just selected.
        Label11.Text = 0.313                                'x
        Label12.Text = 0.329                                'y
        ' Worked example without the LaserFS1 offset: the denominator is -0.626 + 3.948 + 3 =
        ' 6.322, so u' = 1.252 / 6.322 ≈ 0.198 and v' = 2.961 / 6.322 ≈ 0.468.
        Call xy2uv(Label11.Text, Label12.Text)              'CIE1976 USC
        ' When GTLType is set, this second call runs on the label text as left by xy2uv, and its
        ' results overwrite the labels and udash and vdash.
        If Form1.GTLType = True Then Call gtl_xy2uv(Label11.Text, Label12.Text)   'gtl
        ' From here on, combo changes send preset commands to the projector.
        formLoad = True
        '
    End Sub
    '
    Private Sub barVisible(ByVal gainBar As Boolean, ByVal biasBar As Boolean)
        ' The gainBar flag drives the gain title, channel labels, sliders and text boxes for red,
        ' green and blue.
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
        '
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
        '
    End Sub
    '
    '<====================================================================================================>
    'ADV White Balance Adjust Process
    '<====================================================================================================>
    Private Sub Process()
        ' Each case sets Back, Next and Finish availability, so Back cannot go below 1 and Next
        ' cannot go past 4. Case Else catches any other value.
        Select Case WbProcess
            Case 1
                BackB.Enabled = False
                NextB.Enabled = True
                FinishB.Enabled = False
                Button1.BackColor = Color.DimGray
                Button1.Text = "20%"
                Label3.Text = "Step " & WbProcess
                Label4.Text = "Click ""Next"" to start Advanced White Balance Adjustment."
                ' The Integer arguments convert to Boolean, with 0 as False and 1 as True. This
                ' call shows the bias controls and hides the gain controls.
                Call barVisible(0, 1)    'gain, bias)
            Case 2
                BackB.Enabled = True
                NextB.Enabled = True
                FinishB.Enabled = False
                Button1.BackColor = Color.DarkGreen
                Button1.Text = "20%"
                Label3.Text = "Step " & WbProcess
                Label4.Text = "Please measure the ""20%""." & vbCrLf _
               & "Adjust Bias Red, Bias Green, Bias Blue." & vbCrLf _
               & "We recommend adjusting Red and Blue mainly." & vbCrLf _
               & "Click ""Next"" when you finish to adjust Bias."
                ' 51 is 20% of 255, so the projector shows a 20% grey field for the bias
                ' measurement when CheckBox1 is ticked.
                If CheckBox1.Checked = True Then Form1.TpLev("W20", 51, 51, 51, False)
                Call DrowDLL_P1(0)
                Call barVisible(0, 1)    'gain, bias)
            Case 3
                BackB.Enabled = True
                NextB.Enabled = True
                FinishB.Enabled = False
                Button1.BackColor = Color.DarkGreen
                Button1.Text = "80%"
                Label3.Text = "Step " & WbProcess
                Label4.Text = "Please measure the ""80%""." & vbCrLf _
               & "Adjust Gain Red, Gain Green, Gain Blue." & vbCrLf _
               & "We recommend adjusting Red and Blue mainly." & vbCrLf _
               & "Click ""Next"" to review all settings."
                ' 205 of 255 is about 80%, so the projector shows the 80% field for the gain step.
                If CheckBox1.Checked = True Then Form1.TpLev("W80", 205, 205, 205, False)
                Call DrowDLL_P1(1)
                Call barVisible(1, 0)    'gain, bias)
            Case 4
                BackB.Enabled = True
                NextB.Enabled = False
                ' Finish is enabled only on the last step, so the final values are sent only after
                ' the full checker review.
                FinishB.Enabled = True
                Button1.BackColor = Color.DarkGreen
                Button1.Text = "Full Checker"
                Label3.Text = "Step " & WbProcess
                Label4.Text = "Please confirm the White Balance adjustment." & vbCrLf _
                            & "Click ""Finish""."
                ' Form1.TpDrow draws the full checker pattern here, while DrowDLL_P1(2) below
                ' draws the local preview through Form1.WbCk.
                If CheckBox1.Checked = True Then Form1.TpDrow("WbFullCk")
                Call DrowDLL_P1(2)
                Call barVisible(1, 1)    'gain, bias)
            Case Else
                '
                BackB.Enabled = False
                NextB.Enabled = True
                FinishB.Enabled = False
                Button1.BackColor = Color.DimGray
                Button1.Text = "20%"
                Label3.Text = "Step 1"
                Label4.Text = "Click ""Next"" to start Advanced White Balance Adjustment."
                Call barVisible(0, 1)    'gain, bias)
                ' Resets the step counter itself, so a later Next goes to step 2.
                WbProcess = 1
                '
        End Select
    End Sub
    '
    Private Sub DrowDLL_P1(ByVal mode As Integer)
        ' The old bitmap is disposed before it is replaced, so each redraw does not leave a GDI
        ' bitmap alive until finalization.
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        ' A new Bitmap starts fully transparent. In modes 0 and 1, the BackColor set below is what
        ' shows through.
        PictureBox1.Image = New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Dim imgGraphics As Graphics = Graphics.FromImage(PictureBox1.Image)
        ' The HDC locks the Graphics until ReleaseHdc. It must be released before Dispose, and no
        ' managed drawing on imgGraphics may happen in between.
        Dim hdcImg As IntPtr = imgGraphics.GetHdc
        Select Case mode
            Case 0
                PictureBox1.BackColor = Color.FromArgb(51, 51, 51)
            Case 1
                PictureBox1.BackColor = Color.FromArgb(205, 205, 205)
            Case 2
                ' Form1.WbCk draws into the bitmap through the raw device context, using the
                ' bitmap's own width and height.
                Form1.WbCk(hdcImg, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 0, 100, 100, 100, 100, 0, 0, 0)
        End Select
        imgGraphics.ReleaseHdc(hdcImg)
        imgGraphics.Dispose()
        ' Invalidate forces a repaint, because drawing through the HDC does not notify the
        ' PictureBox.
        PictureBox1.Invalidate()
    End Sub
    '
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Return to original setting
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", preWB))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Red", Form1.cHex(preGain_R)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Green", Form1.cHex(preGain_G)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Blue", Form1.cHex(preGain_B)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Red", Form1.cHex(preBias_R)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Green", Form1.cHex(preBias_G)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Blue", Form1.cHex(preBias_B)))
        '
        Me.Close()
        '
    End Sub
    '
    Private Sub FinishB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinishB.Click
        ' Sends the final slider values, even though each slider move already sent its value, so
        ' that the projector ends up with what the sliders show.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Red", Form1.cHex(TrackBar9.Value)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Green", Form1.cHex(TrackBar10.Value)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Blue", Form1.cHex(TrackBar11.Value)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Red", Form1.cHex(TrackBar12.Value)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Green", Form1.cHex(TrackBar13.Value)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Blue", Form1.cHex(TrackBar14.Value)))
        ' Refreshes Form1's status after the new values are sent, then flags the adjustment as
        ' done for other forms to read.
        Call Form1.getDeviceStatus()
        Form1.AdvWhiteBalanceAdjustFinished = True
        Form19.Label9.Visible = True
        Me.Close()
    End Sub
    '
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Resends the current step's pattern on demand, whatever CheckBox1 is set to. Step 1 shows
        ' the same 20% field as step 2.
        Select Case WbProcess
            Case 1
                Form1.TpLev("W20", 51, 51, 51, False)
            Case 2
                Form1.TpLev("W20", 51, 51, 51, False)
            Case 3
                Form1.TpLev("W80", 205, 205, 205, False)
            Case 4
                Form1.TpDrow("WbFullCk")
        End Select
        '
    End Sub
    '
    Private Sub NextB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextB.Click
        ' Process checks the new value and sets the buttons, so the counter stays between 1 and 4.
        WbProcess = WbProcess + 1
        Call Process()
        '
    End Sub
    '
    Private Sub BackB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackB.Click
        ' Back is disabled at step 1, so the decrement never passes to Process below 1 through
        ' this button.
        WbProcess = WbProcess - 1
        Call Process()
        '
    End Sub
    '
    Private Sub TrackBar9_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar9.Scroll
        ' Scroll fires only for user moves, so each drag step sends one command immediately and
        ' gives a live adjustment.
        Call TrackBar9_Changed()
    End Sub
    '
    Private Sub TrackBar9_Changed()
        TextBox10.Text = TrackBar9.Value
        ' Sends the slider value as hex on every change, and nothing limits how often commands go
        ' out while dragging.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Red", Form1.cHex(TrackBar9.Value)))
    End Sub
    '
    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        Call TrackBar10_Changed()
    End Sub
    '
    Private Sub TrackBar10_Changed()
        TextBox11.Text = TrackBar10.Value
        ' Same live update as the red gain, for the green gain.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Green", Form1.cHex(TrackBar10.Value)))
    End Sub
    '
    Private Sub TrackBar11_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar11.Scroll
        Call TrackBar11_Changed()
    End Sub
    '
    Private Sub TrackBar11_Changed()
        TextBox12.Text = TrackBar11.Value
        ' Same live update, for the blue gain.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Gain Blue", Form1.cHex(TrackBar11.Value)))
    End Sub
    '
    Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll
        Call TrackBar12_Changed()
    End Sub
    '
    Private Sub TrackBar12_Changed()
        TextBox13.Text = TrackBar12.Value
        ' Bias changes are sent the same way as gains, and are shown in step 2 and step 4.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Red", Form1.cHex(TrackBar12.Value)))
    End Sub
    '
    Private Sub TrackBar13_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar13.Scroll
        Call TrackBar13_Changed()
    End Sub
    '
    Private Sub TrackBar13_Changed()
        TextBox14.Text = TrackBar13.Value
        ' Live update for the green bias.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Green", Form1.cHex(TrackBar13.Value)))
    End Sub
    '
    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll
        Call TrackBar14_Changed()
    End Sub
    '
    Private Sub TrackBar14_Changed()
        TextBox15.Text = TrackBar14.Value
        ' Live update for the blue bias.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("User Bias Blue", Form1.cHex(TrackBar14.Value)))
    End Sub
    '
    '<=====================================================================================================>
    'Form18: Setup Camera for Checkerboard
    '<=====================================================================================================>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Show is non-modal, so this form stays usable while Form18 is open.
        Form18.Show()
    End Sub
    '
    Private Sub xy2uv(ByVal x As Single, ByVal y As Single)
        ' Converts CIE 1931 xy to CIE 1976 u'v' with u' = 4x / (-2x + 12y + 3) and v' = 9y / (-2x
        ' + 12y + 3), and shows both rounded to three places.
        Dim xdis As Single
        Dim ydis As Single
        '
        xdis = -0.006
        ydis = -0.011
        '
        If Form1.LaserFS1Type = True Then
            ' Example with D65: x = 0.313 - 0.006 = 0.307 and y = 0.329 - 0.011 = 0.318. The
            ' denominator is 6.202, so u' ≈ 0.198 and v' ≈ 0.461.
            x = x + xdis
            y = y + ydis
            Label11.Text = x
            Label12.Text = y
        End If
        '
        udash = 4 * x / ((-2 * x) + (12 * y) + 3)
        vdash = 9 * y / ((-2 * x) + (12 * y) + 3)
        Label20.Text = Math.Round(udash, 3)
        Label21.Text = Math.Round(vdash, 3)
    End Sub
    '
    Private Sub gtl_xy2uv(ByVal x As Single, ByVal y As Single)
        ' Same conversion as xy2uv with a separate offset pair. The caller runs it only when
        ' GTLType is True, so the If below always takes effect.
        Dim xdis As Single
        Dim ydis As Single
        '
        xdis = -0.0064
        ydis = -0.0127
        '
        If Form1.GTLType = True Then
            x = x + xdis
            y = y + ydis
            Label11.Text = x
            Label12.Text = y
        End If
        '
        udash = 4 * x / ((-2 * x) + (12 * y) + 3)
        vdash = 9 * y / ((-2 * x) + (12 * y) + 3)
        Label20.Text = Math.Round(udash, 3)
        Label21.Text = Math.Round(vdash, 3)
    End Sub
    '
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Without this guard, filling the list and setting the default at load would send preset
        ' commands before the saved values were taken.
        If formLoad = True Then
            ' The branch order matches Form12_Load, so each branch handles exactly the names that
            ' branch put in the list. For Phoenix, the standard names are mapped onto Custom
            ' presets.
            If Form1.PhoenixType = True Then
                '<d93><d75><d65><dci><d55>
                Select Case ComboBox1.Text
                    Case "D93"
                        ' The name sent to the projector can differ from the one picked, and
                        ' TextBox1 shows the preset actually selected.
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom1"))
                        TextBox1.Text = "Custom1"
                        ' The labels hold the target xy for the picked name, which is then
                        ' converted to u'v' below.
                        Label11.Text = 0.284      'x
                        Label12.Text = 0.298      'y
                    Case "D75"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom2"))
                        TextBox1.Text = "Custom2"
                        Label11.Text = 0.299      'x
                        Label12.Text = 0.315      'y
                    Case "D65"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom3"))
                        TextBox1.Text = "Custom3"
                        Label11.Text = 0.313      'x
                        Label12.Text = 0.329      'y
                    Case "DCI"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom4"))
                        TextBox1.Text = "Custom4"
                        Label11.Text = 0.314      'x
                        Label12.Text = 0.351      'y
                    Case "D55"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom5"))
                        TextBox1.Text = "Custom5"
                        Label11.Text = 0.332      'x
                        Label12.Text = 0.347      'y 
                End Select
            ElseIf Form1.gtz270_flag = True Or Form1.vw5000_flag = True Then
                Select Case ComboBox1.Text
                    Case "D93"
                        ' On these models each name selects the preset of the same name. Custom1
                        ' to Custom4 reuse the D93, D75, D65 and DCI targets.
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "D93"))
                        TextBox1.Text = "D93"
                        Label11.Text = 0.284      'x
                        Label12.Text = 0.298      'y
                    Case "D75"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "D75"))
                        TextBox1.Text = "D75"
                        Label11.Text = 0.299      'x
                        Label12.Text = 0.315      'y
                    Case "D65"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "D65"))
                        TextBox1.Text = "D65"
                        Label11.Text = 0.313      'x
                        Label12.Text = 0.329      'y
                    Case "DCI"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "DCI"))
                        TextBox1.Text = "DCI"
                        Label11.Text = 0.314      'x
                        Label12.Text = 0.351      'y
                    Case "D55"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "D55"))
                        TextBox1.Text = "D55"
                        Label11.Text = 0.332      'x
                        Label12.Text = 0.347      'y
                    Case "Custom1"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom1"))
                        TextBox1.Text = "Custom1"
                        Label11.Text = 0.284      'x
                        Label12.Text = 0.298      'y
                    Case "Custom2"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom2"))
                        TextBox1.Text = "Custom2"
                        Label11.Text = 0.299      'x
                        Label12.Text = 0.315      'y
                    Case "Custom3"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom3"))
                        TextBox1.Text = "Custom3"
                        Label11.Text = 0.313      'x
                        Label12.Text = 0.329      'y
                    Case "Custom4"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom4"))
                        TextBox1.Text = "Custom4"
                        Label11.Text = 0.314      'x
                        Label12.Text = 0.351      'y
                End Select
            ElseIf Form1.hw45_flag = True Or Form1.hw48_flag = True Then
                Select Case ComboBox1.Text
                    Case "D93"
                        ' On these models the four standard names select presets of the same name.
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "D93"))
                        TextBox1.Text = "D93"
                        Label11.Text = 0.284      'x
                        Label12.Text = 0.298      'y
                    Case "D75"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "D75"))
                        TextBox1.Text = "D75"
                        Label11.Text = 0.299      'x
                        Label12.Text = 0.315      'y
                    Case "D65"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "D65"))
                        TextBox1.Text = "D65"
                        Label11.Text = 0.313      'x
                        Label12.Text = 0.329      'y
                    Case "D55"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "D55"))
                        TextBox1.Text = "D55"
                        Label11.Text = 0.332      'x
                        Label12.Text = 0.347      'y
                End Select
            ElseIf Form1.csc_wb_flag = False Then
                ' Without the csc flag, the four names map to Custom1 to Custom4 in list order.
                Select Case ComboBox1.Text

                    Case "D93"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom1"))
                        TextBox1.Text = "Custom1"
                        Label11.Text = 0.284      'x
                        Label12.Text = 0.298      'y
                    Case "D75"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom2"))
                        TextBox1.Text = "Custom2"
                        Label11.Text = 0.299      'x
                        Label12.Text = 0.315      'y
                    Case "D65"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom3"))
                        TextBox1.Text = "Custom3"
                        Label11.Text = 0.313      'x
                        Label12.Text = 0.329      'y
                    Case "D55"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom4"))
                        TextBox1.Text = "Custom4"
                        Label11.Text = 0.332      'x
                        Label12.Text = 0.347      'y
                End Select
            ElseIf Form1.csc_wb_flag = True Then
                '<d93><d75><d65><d55><custom1><custom2><custom3><custom4>
                Select Case ComboBox1.Text
                    Case "D93"
                        ' With the csc flag, standard names select their own presets. Custom1 to
                        ' Custom3 reuse the D93, D75 and D65 targets, and Custom4 uses the D55
                        ' target.
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "D93"))
                        TextBox1.Text = "D93"
                        Label11.Text = 0.284      'x
                        Label12.Text = 0.298      'y
                    Case "D75"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "D75"))
                        TextBox1.Text = "D75"
                        Label11.Text = 0.299      'x
                        Label12.Text = 0.315      'y
                    Case "D65"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "D65"))
                        TextBox1.Text = "D65"
                        Label11.Text = 0.313      'x
                        Label12.Text = 0.329      'y 
                    Case "D55"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "D55"))
                        TextBox1.Text = "D55"
                        Label11.Text = 0.332      'x
                        Label12.Text = 0.347      'y
                    Case "Custom1"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom1"))
                        TextBox1.Text = "Custom1"
                        Label11.Text = 0.284      'x
                        Label12.Text = 0.298      'y
                    Case "Custom2"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom2"))
                        TextBox1.Text = "Custom2"
                        Label11.Text = 0.299      'x
                        Label12.Text = 0.315      'y
                    Case "Custom3"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom3"))
                        TextBox1.Text = "Custom3"
                        Label11.Text = 0.313      'x
                        Label12.Text = 0.329      'y
                    Case "Custom4"
                        Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Temp.", "Custom4"))
                        TextBox1.Text = "Custom4"
                        Label11.Text = 0.332      'x
                        Label12.Text = 0.347      'y
                End Select
                '
            End If
            '
            Call xy2uv(Label11.Text, Label12.Text)              'CIE1976 USC
            If Form1.GTLType = True Then Call gtl_xy2uv(Label11.Text, Label12.Text)   'gtl
            ' Re-reads the newly selected preset's user gain and bias into the sliders. As at
            ' load, these assignments raise no Scroll and send nothing.
            Call Form1.getUserGainBias()
            TrackBar9.Value = Form1.TrackBar9.Value
            TrackBar10.Value = Form1.TrackBar10.Value
            TrackBar11.Value = Form1.TrackBar11.Value
            TrackBar12.Value = Form1.TrackBar12.Value
            TrackBar13.Value = Form1.TrackBar13.Value
            TrackBar14.Value = Form1.TrackBar14.Value
            '
            TextBox10.Text = TrackBar9.Value
            TextBox11.Text = TrackBar10.Value
            TextBox12.Text = TrackBar11.Value
            TextBox13.Text = TrackBar12.Value
            TextBox14.Text = TrackBar13.Value
            TextBox15.Text = TrackBar14.Value
        End If
    End Sub
    '
End Class
