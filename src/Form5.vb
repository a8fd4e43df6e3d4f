''' <summary>
''' Runs a step-by-step wizard that helps the user choose the dynamic range setting (Auto, Limited
''' or Full) for the input currently selected on Form1. Load copies each input's name and current
''' setting from Form1. It reveals only the label and text box pair for the selected input, stores
''' that input's value in preDrange and starts at step 1. The Next, Back, Yes and No handlers only
''' move DrangeProcess between steps 1 and 11. Process then sets the buttons and instructions for
''' that step and, in most steps, sends a value through setDrange to Form1.SDCPsendPJ. Finish
''' reports the final setting to Form1, while Button6 restores preDrange and closes.
''' </summary>
Public Class Form5
    ''' <summary>
    ''' Current wizard step, 1 to 11; Process treats any other value as step 1 and resets it.
    ''' </summary>
    Public DrangeProcess As Integer
    ''' <summary>
    ''' Setting of the selected input when the form opened; Button6 sends it back to undo the
    ''' wizard's changes. It stays Nothing if no input pair is visible.
    ''' </summary>
    Private preDrange As String
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The checkbox that gates drawing Checker 1 in step 2 starts unchecked when Form1's Off
        ' menu item is checked; otherwise it keeps its designer value.
        If Form1.OffToolStripMenuItem1.Checked Then
            CheckBox1.Checked = False
        End If
        ' Both previews are drawn locally with Form1.DrangeChecker: PictureBox1 gets the first
        ' checker and PictureBox2 the second.
        DrowDLL_P1("DrangeChecker1")
        DrowDLL_P2("DrangeChecker2")
        ' Called before the copies below, so any values it updates on Form1 are the ones taken
        ' here.
        Form1.getDeviceStatus()
        Label34.Text = Form1.Label34.Text
        Label35.Text = Form1.Label35.Text
        Label36.Text = Form1.Label36.Text
        Label37.Text = Form1.Label37.Text
        ' Each text box holds the current setting of one input, copied from Form1's combo box for
        ' that input; setDrange later overwrites it with every value sent.
        TextBox1.Text = Form1.ComboBox34.Text
        TextBox2.Text = Form1.ComboBox35.Text
        TextBox3.Text = Form1.ComboBox36.Text
        TextBox4.Text = Form1.ComboBox37.Text
        ' Which port names are recognised depends on the model flags. Each branch makes at most
        ' one label and text box pair visible, matching Form1.ComboBox9, and a port name with no
        ' case reveals no pair.
        If Form1.ValType Then
            Select Case Form1.ComboBox9.Text
                Case "InputA"
                    ' Analog ports end the wizard at once; Close returns normally, so Load still
                    ' runs the code after this Select.
                    MsgBox("This Input port is not digital.")
                    Close()
                Case "Component"
                    MsgBox("This Input port is not digital.")
                    Close()
                Case "HDMI1"
                    Label34.Visible = True
                    TextBox1.Visible = True
                Case "HDMI2"
                    Label35.Visible = True
                    TextBox2.Visible = True

            End Select
        ElseIf Form1.PhoenixType Then
            Select Case Form1.ComboBox9.Text
                Case "HDMI"
                    Label34.Visible = True
                    TextBox1.Visible = True
                Case "Display Port1"
                    Label35.Visible = True
                    TextBox2.Visible = True
                Case "Display Port2"
                    Label36.Visible = True
                    TextBox3.Visible = True
            End Select
        Else
            Select Case Form1.ComboBox9.Text
                Case "HDMI1"
                    Label34.Visible = True
                    TextBox1.Visible = True
                Case "HDMI2"
                    Label35.Visible = True
                    TextBox2.Visible = True
                Case "HDMI3"
                    Label36.Visible = True
                    TextBox3.Visible = True
                Case "HDMI4"
                    Label37.Visible = True
                    TextBox4.Visible = True
            End Select
        End If
        ' The setting of the visible input becomes both the undo value and the combo box's
        ' starting text; if several pairs were visible, the last one checked would win.
        If Label34.Visible Then
            preDrange = TextBox1.Text
            ComboBox1.Text = preDrange
        End If
        If Label35.Visible Then
            preDrange = TextBox2.Text
            ComboBox1.Text = preDrange
        End If
        If Label36.Visible Then
            preDrange = TextBox3.Text
            ComboBox1.Text = preDrange
        End If
        If Label37.Visible Then
            preDrange = TextBox4.Text
            ComboBox1.Text = preDrange
        End If
        ' Step 1 only sets up the buttons; no setting is sent until Next moves to step 2.
        DrangeProcess = 1
        Call Process()
    End Sub
    ''' <summary>
    ''' Renders a checker into a fresh bitmap sized to PictureBox1. A GDI device context is taken
    ''' from the bitmap's Graphics and handed to Form1.DrangeChecker with the size and two pattern
    ''' values. It is then released before the Graphics is disposed, because the Graphics cannot be
    ''' used or disposed correctly while the handle is held. An unknown type name draws nothing and
    ''' shows a message.
    ''' </summary>
    Private Sub DrowDLL_P1(ByVal type As String)

        PictureBox1.Image = New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Dim g As Graphics = Graphics.FromImage(PictureBox1.Image)
        Dim hdc As IntPtr = g.GetHdc()

        Select Case type
            Case "DrangeChecker1"
                ' The two patterns differ only in the last two arguments passed to DrangeChecker.
                Form1.DrangeChecker(hdc, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 0, 16)
            Case "DrangeChecker2"
                Form1.DrangeChecker(hdc, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 255, 240)
            Case Else
                MsgBox("Invalid Testpattern")
        End Select
        g.ReleaseHdc(hdc)
        g.Dispose()
        ' Invalidate makes the box repaint with the newly drawn image.
        PictureBox1.Invalidate()
    End Sub
    ''' <summary>
    ''' Same steps as DrowDLL_P1 but targets PictureBox2; either routine accepts either pattern
    ''' name.
    ''' </summary>
    Private Sub DrowDLL_P2(ByVal type As String)

        PictureBox2.Image = New Bitmap(PictureBox2.Width, PictureBox2.Height)
        Dim g As Graphics = Graphics.FromImage(PictureBox2.Image)
        Dim hdc As IntPtr = g.GetHdc()

        Select Case type
            Case "DrangeChecker1"
                Form1.DrangeChecker(hdc, PictureBox2.Image.Size.Width, PictureBox2.Image.Size.Height, 0, 16)
            Case "DrangeChecker2"
                Form1.DrangeChecker(hdc, PictureBox2.Image.Size.Width, PictureBox2.Image.Size.Height, 255, 240)
            Case Else
                MsgBox("Invalid Testpattern")
        End Select
        g.ReleaseHdc(hdc)
        g.Dispose()
        PictureBox2.Invalidate()
    End Sub
    ''' <summary>
    ''' Sends the first checker pattern through Form1.TpDrow; Process colours this button green in
    ''' steps 2, 3 and 6, where the user is asked to look at it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.TpDrow("DrangeChecker1")
    End Sub
    ''' <summary>
    ''' Sends the second checker pattern through Form1.TpDrow; Process colours this button green in
    ''' steps 7 and 8.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.TpDrow("DrangeChecker2")
    End Sub
    ''' <summary>
    ''' Step 2 begins from Auto, so the first look at Checker 1 is made with Auto applied.
    ''' </summary>
    Private Sub recommedPic()
        Call setDrange("Auto")

    End Sub
    ''' <summary>
    ''' Each text box is written before the command is built, because getSDCPcmd reads the text box
    ''' and not the argument. The text boxes then hold the last value sent, which Finish checks. The
    ''' setting is named as getSDCPcmd names it: "HDMI 1" and "Dynamic Range" give "HDMI1 Dynamic
    ''' Range".
    ''' </summary>
    Private Sub setDrange(ByVal drange As String)
        ' The four blocks are independent, so each visible pair gets its own command carrying the
        ' same value.
        If Label34.Visible Then
            TextBox1.Text = drange
            Form1.SDCPsendPJ(Form1.getSDCPcmd(Label34.Text.Replace(" ", "") & " " & GroupBox36.Text, TextBox1.Text))
        End If
        If Label35.Visible Then
            TextBox2.Text = drange
            Form1.SDCPsendPJ(Form1.getSDCPcmd(Label35.Text.Replace(" ", "") & " " & GroupBox36.Text, TextBox2.Text))
        End If
        If Label36.Visible Then
            TextBox3.Text = drange
            Form1.SDCPsendPJ(Form1.getSDCPcmd(Label36.Text.Replace(" ", "") & " " & GroupBox36.Text, TextBox3.Text))
        End If
        If Label37.Visible Then
            TextBox4.Text = drange
            Form1.SDCPsendPJ(Form1.getSDCPcmd(Label37.Text.Replace(" ", "") & " " & GroupBox36.Text, TextBox4.Text))
        End If
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Cancel path: sends the setting captured at load back to every visible input, then closes
        ' without touching Form1's finished flag or DrangeCaution.
        Call setDrange(preDrange)
        Close()
    End Sub
    ''' <summary>
    ''' Applies the screen state for DrangeProcess. Step 2 tries Auto on Checker 1: Yes goes to 6
    ''' (Limited) and No goes to 3 (Full). From 3, Yes ends on Full (4) and No ends on Auto with an
    ''' environment warning (5). From 6, No ends on Auto (9), while Yes goes to 7 and then 8, which
    ''' compare Checker 2 under Limited and then Auto. Yes there ends on Limited (10) and No ends on
    ''' Auto (11).
    ''' </summary>
    Private Sub Process()
        Select Case DrangeProcess
            Case 1
                BackB.Enabled = False
                NextB.Enabled = True
                YesB.Enabled = False
                NoB.Enabled = False
                FinishB.Enabled = False
                Button1.BackColor = Color.DimGray
                Button2.BackColor = Color.DimGray
                Label3.Text = "Step " & DrangeProcess
                Label4.Text = "Click ""Next"" to start PC Dynamic Range Check."
            Case 2
                recommedPic()
                BackB.Enabled = True
                NextB.Enabled = False
                YesB.Enabled = True
                NoB.Enabled = True
                FinishB.Enabled = False
                Button1.BackColor = Color.DarkGreen
                Button2.BackColor = Color.DimGray
                Label3.Text = "Step " & DrangeProcess
                Label4.Text = "Please check ""Dynamic Range Checker 1""." & vbCrLf & "If you can see the vertical stripes clearly, click ""Yes""." & vbCrLf & "If not, click ""No""."
                ' Checker 1 is redrawn through TpDrow only when CheckBox1 is checked; steps 6 and
                ' 7 test Form1.TpFlag instead.
                If CheckBox1.Checked Then
                    Form1.TpDrow("DrangeChecker1")
                End If

            Case 3
                ' Full is sent on entry, including when Back returns here from 4 or 5, so whatever
                ' those steps left applied is replaced.
                Call setDrange("Full")
                BackB.Enabled = True
                NextB.Enabled = False
                YesB.Enabled = True
                NoB.Enabled = True
                FinishB.Enabled = False
                Button1.BackColor = Color.DarkGreen
                Button2.BackColor = Color.DimGray
                Label3.Text = "Step " & DrangeProcess
                Label4.Text = "Please check ""Dynamic Range Checker 1"" one more time." & vbCrLf & "If you can see the vertical stripes clearly, click ""Yes""." & vbCrLf & "If not, click ""No""."
            ' Step 4 sends nothing, so the Full value from step 3 stays applied and is what Finish
            ' reports.
            Case 4
                BackB.Enabled = True
                NextB.Enabled = False
                YesB.Enabled = False
                NoB.Enabled = False
                FinishB.Enabled = True
                Button1.BackColor = Color.DimGray
                Button2.BackColor = Color.DimGray
                Label3.Text = "Step " & DrangeProcess
                Label4.Text = "Dynamic Range Check is completed." & vbCrLf & "Click ""Finish""."
            Case 5
                ' Neither Auto nor Full showed the stripes, so Auto is restored before the user
                ' finishes.
                Call setDrange("Auto")
                BackB.Enabled = True
                NextB.Enabled = False
                YesB.Enabled = False
                NoB.Enabled = False
                FinishB.Enabled = True
                Button1.BackColor = Color.DimGray
                Button2.BackColor = Color.DimGray
                Label3.Text = "Step " & DrangeProcess
                Label4.Text = "Something of your environment is wrong." & vbCrLf & "Please check the output of PC or Bul-ray Player."
            Case 6
                ' Reached from step 2 by Yes, or by Back from 7 and 9; Limited is re-sent each
                ' time.
                Call setDrange("Limited")
                BackB.Enabled = True
                NextB.Enabled = False
                YesB.Enabled = True
                NoB.Enabled = True
                FinishB.Enabled = False
                Button1.BackColor = Color.DarkGreen
                Button2.BackColor = Color.DimGray
                Label3.Text = "Step " & DrangeProcess
                Label4.Text = "Please check ""Dynamic Range Checker 1"" one more time." & vbCrLf & "If you can see the vertical stripes clearly, click ""Yes""." & vbCrLf & "If not, click ""No""."
                If Form1.TpFlag Then
                    Form1.TpDrow("DrangeChecker1")
                End If
            Case 7
                ' Limited is sent again so that, when Back returns here from 8, Checker 2 is
                ' viewed under Limited before Next switches to Auto in step 8.
                Call setDrange("Limited")
                BackB.Enabled = True
                NextB.Enabled = True
                YesB.Enabled = False
                NoB.Enabled = False
                FinishB.Enabled = False
                Button1.BackColor = Color.DimGray
                Button2.BackColor = Color.DarkGreen
                Label3.Text = "Step " & DrangeProcess
                Label4.Text = "Please check the ""Dynamic Range Checker 2""." & vbCrLf & "Please note the brightness of white stripes." & vbCrLf & "Click ""Next""."
                If Form1.TpFlag Then
                    Form1.TpDrow("DrangeChecker2")
                End If
            Case 8
                ' Same checker, now under Auto. Yes leads to step 10, which applies Limited, and
                ' No leads to 11, which applies Auto.
                Call setDrange("Auto")
                BackB.Enabled = True
                NextB.Enabled = False
                YesB.Enabled = True
                NoB.Enabled = True
                FinishB.Enabled = False
                Button1.BackColor = Color.DimGray
                Button2.BackColor = Color.DarkGreen
                Label3.Text = "Step " & DrangeProcess
                Label4.Text = "Please check ""Dynamic Range Checker 2""." & vbCrLf & "Please check the brightness of white stripes." & vbCrLf & "If unchanged, click ""Yes""." & vbCrLf & "If the white stripes are brighter or darker, click ""No""." & vbCrLf & "If you are not sure, please back to the Step 7."
            Case 9
                ' Steps 9, 10 and 11 are end states that differ only in the value sent; Back from
                ' 10 or 11 returns to 8, which sends Auto again.
                Call setDrange("Auto")
                BackB.Enabled = True
                NextB.Enabled = False
                YesB.Enabled = False
                NoB.Enabled = False
                FinishB.Enabled = True
                Button1.BackColor = Color.DimGray
                Button2.BackColor = Color.DimGray
                Label3.Text = "Step " & DrangeProcess
                Label4.Text = "PC Dynamic Range Check is completed." & vbCrLf & "Click ""Finish""."
            Case 10
                Call setDrange("Limited")
                BackB.Enabled = True
                NextB.Enabled = False
                YesB.Enabled = False
                NoB.Enabled = False
                FinishB.Enabled = True
                Button1.BackColor = Color.DimGray
                Button2.BackColor = Color.DimGray
                Label3.Text = "Step " & DrangeProcess
                Label4.Text = "PC Dynamic Range Check is completed." & vbCrLf & "Click ""Finish""."
            Case 11
                Call setDrange("Auto")
                BackB.Enabled = True
                NextB.Enabled = False
                YesB.Enabled = False
                NoB.Enabled = False
                FinishB.Enabled = True
                Button1.BackColor = Color.DimGray
                Button2.BackColor = Color.DimGray
                Label3.Text = "Step " & DrangeProcess
                Label4.Text = "PC Dynamic Range Check is completed." & vbCrLf & "Click ""Finish""."
            Case Else
                ' Any step outside 1 to 11 falls back to the step 1 screen and resets the counter.
                BackB.Enabled = False
                NextB.Enabled = True
                YesB.Enabled = False
                NoB.Enabled = False
                FinishB.Enabled = False
                Button1.BackColor = Color.DimGray
                Button2.BackColor = Color.DimGray
                Label3.Text = "Step 1"
                Label4.Text = "Click ""Next"" to start PC Dynamic Range Check."
                DrangeProcess = 1
        End Select
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextB.Click
        ' Next is enabled only in steps 1 and 7; any other step keeps its number and simply
        ' re-runs Process, which re-sends that step's setting.
        Select Case DrangeProcess
            Case 1
                DrangeProcess = 2
            Case 7
                DrangeProcess = 8
        End Select
        Call Process()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackB.Click
        ' Back retraces the path taken: 5 returns to 3 and 9 returns to 6 because those questions
        ' led there, and 10 and 11 both return to 8. Step 1 and unknown steps go to 1.
        Select Case DrangeProcess
            Case 2
                DrangeProcess = 1
            Case 3
                DrangeProcess = 2
            Case 4
                DrangeProcess = 3
            Case 5
                DrangeProcess = 3
            Case 6
                DrangeProcess = 2
            Case 7
                DrangeProcess = 6
            Case 8
                DrangeProcess = 7
            Case 9
                DrangeProcess = 6
            Case 10
                DrangeProcess = 8
            Case 11
                DrangeProcess = 8
            Case Else
                DrangeProcess = 1
        End Select
        Call Process()
    End Sub
    Private Sub YesB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesB.Click
        ' Yes is enabled only in steps 2, 3, 6 and 8, which are the only steps given a successor;
        ' anything else restarts at step 1.
        Select Case DrangeProcess
            Case 2
                DrangeProcess = 6
            Case 3
                DrangeProcess = 4
            Case 6
                DrangeProcess = 7
            Case 8
                DrangeProcess = 10
            Case Else
                DrangeProcess = 1
        End Select
        Call Process()
    End Sub
    Private Sub NoB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoB.Click
        ' No mirrors Yes on the same four steps, taking the other branch of each question;
        ' anything else restarts at step 1.
        Select Case DrangeProcess
            Case 2
                DrangeProcess = 3
            Case 3
                DrangeProcess = 5
            Case 6
                DrangeProcess = 9
            Case 8
                DrangeProcess = 11
            Case Else
                DrangeProcess = 1
        End Select
        Call Process()
    End Sub
    Private Sub FinishB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinishB.Click
        ' Marks the check as done on Form1 and shows Label6 on Form14 and Form19. DrangeCaution is
        ' then set from the visible input's final text box value: 0 for Auto, or 1 to 4 for the
        ' pair left on Limited or Full, after a message suggesting a return to Auto.
        Form1.getDeviceStatus()
        Form1.DynamicRangeCheckFinished = True
        Form14.Label6.Visible = True
        Form19.Label6.Visible = True
        ' The blocks run in order and each one assigns DrangeCaution, so with more than one
        ' visible pair the last one decides; Load reveals at most one.
        If Label34.Visible Then
            If TextBox1.Text = "Auto" Then
                Form1.DrangeCaution = 0
            Else
                MsgBox("""" & Label34.Text & """ was set as """ & TextBox1.Text & """. If you want to change the input device, we recommend setting """ & Label34.Text & """ to ""Auto"" after manual calibration.")
                Form1.DrangeCaution = 1
            End If
        End If
        If Label35.Visible Then
            If TextBox2.Text = "Auto" Then
                Form1.DrangeCaution = 0
            Else
                MsgBox("""" & Label35.Text & """ was set as '""" & TextBox2.Text & """'. If you want to change the input device, we recommend setting """ & Label35.Text & """ to ""Auto"" after manual calibration.")
                Form1.DrangeCaution = 2
            End If
        End If
        If Label36.Visible Then
            If TextBox3.Text = "Auto" Then
                Form1.DrangeCaution = 0
            Else
                MsgBox("""" & Label36.Text & """ was set as '""" & TextBox3.Text & """'. If you want to change the input device, we recommend setting """ & Label36.Text & """ to ""Auto"" after manual calibration.")
                Form1.DrangeCaution = 3
            End If
        End If
        If Label37.Visible Then
            If TextBox4.Text = "Auto" Then
                Form1.DrangeCaution = 0
            Else
                MsgBox("""" & Label37.Text & """ was set as '""" & TextBox4.Text & """'. If you want to change the input device, we recommend setting """ & Label37.Text & """ to ""Auto"" after manual calibration.")
                Form1.DrangeCaution = 4
            End If
        End If
        Close()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Manual override: choosing Auto, Limited or Full sends it at once to every visible input
        ' on any step, and other text is ignored. The step counter is unchanged, so a later step
        ' may send a different value.
        If ComboBox1.Text = "Auto" Then
            Call setDrange("Auto")
        ElseIf ComboBox1.Text = "Limited" Then
            Call setDrange("Limited")
        ElseIf ComboBox1.Text = "Full" Then
            Call setDrange("Full")
        End If


    End Sub
End Class
