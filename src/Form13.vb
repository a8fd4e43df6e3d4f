''' <summary>
''' Walks the user through a two-step adjustment of resolution, noise filtering and sharpness on the
''' device behind Form1's SDCP link. On load it queries each current value and keeps it in the pre
''' fields, switches the feature group on, forces the database to Normal, and then draws four
''' preview patterns. SpProcess holds the current step, and Process rebuilds the form from it; Next
''' and Back only change SpProcess and call Process. Trackbar scrolls and radio changes send their
''' values at once, Button6 sends the saved values back before closing, and FinishB keeps the new
''' values and marks the adjustment finished.
''' </summary>
Public Class Form13

    ''' <summary>
    ''' Current wizard step: 1 shows the instructions and previews, 2 shows the adjustment controls,
    ''' and Process resets any other value to 1.
    ''' </summary>
    Public SpProcess As Integer

    ''' <summary>
    ''' Values read from the device on load; Button6 sends them back to undo the session.
    ''' </summary>
    Dim preRC_on As String
    Dim preReso As Integer
    Dim preNoise As Integer
    Dim preDataBase As String
    Dim preSharp As Integer

    ''' <summary>
    ''' Stays False until Form13_Load ends, so radio changes raised while the form is being set up
    ''' send no command.
    ''' </summary>
    Dim Form13Load As Boolean

    Private Sub Form13_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' When Form1's off item is checked, CheckBox1 starts cleared, so step 2 draws no
        ' MultiBurst pattern.
        If Form1.OffToolStripMenuItem1.Checked = True Then CheckBox1.Checked = False

        SpProcess = 1
        Process()

        DrowDLL_P1()
        DrowDLL_P2()
        DrowDLL_P3()
        DrowDLL_P4()

        ' Each query is followed by getDataLength2, whose reply is compared as a hex string: "00"
        ' gives Off, "01" gives On, and any other reply leaves preRC_on unset.
        Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 67 00")  ' Reality Creation   
        Dim R As String = Form1.getDataLength2()
        If Not (R = "00") Then
            If (R = "01") Then
                preRC_on = "On"
            End If
        Else
            preRC_on = "Off"
        End If

        ' Switches the feature on whatever its prior state was; preRC_on lets Button6 restore that
        ' state.
        Form1.SDCPsendPJ(Form1.getSDCPcmd(GroupBox4.Text, "On"))

        Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 68 00")  ' Reality Creation Resolution    
        R = Form1.getDataLength2()
        ' The reply is parsed as hex, so "32" becomes 50; a value outside 1 to 100 leaves the
        ' trackbar, the text box and preReso unchanged.
        If CLng("&H" & R) >= 1 And CLng("&H" & R) <= 100 Then
            TrackBar1.Value = CLng("&H" & R)
            TextBox2.Text = TrackBar1.Value
            preReso = TrackBar1.Value
        End If

        Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 69 00")  ' Reality Creation Noise Filter    
        R = Form1.getDataLength2()
        If CLng("&H" & R) >= 1 And CLng("&H" & R) <= 100 Then
            TrackBar2.Value = CLng("&H" & R)
            TextBox3.Text = TrackBar2.Value
            preNoise = TrackBar2.Value
        End If

        Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 75 00")  ' Database    
        R = Form1.getDataLength2()
        ' "00" maps to Mastered in 4K and "01" to Normal; any other reply keeps the text box's
        ' prior text, which is still saved as preDataBase.
        If Not (R = "00") Then
            If (R = "01") Then
                TextBox1.Text = "Normal"
            End If
        Else
            TextBox1.Text = "Mastered in 4K"
        End If
        preDataBase = TextBox1.Text

        ' Forces the database to Normal for the adjustment, only after the prior value has been
        ' saved.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Database", "Normal"))
        TextBox1.Text = "Normal"

        Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 14 00")  ' Sharpness    
        R = Form1.getDataLength2()
        ' Unlike resolution and noise, sharpness also accepts 0.
        If CLng("&H" & R) >= 0 And CLng("&H" & R) <= 100 Then
            TrackBar8.Value = CLng("&H" & R)
            TextBox9.Text = TrackBar8.Value
            preSharp = TrackBar8.Value
        End If

        ' Set last, so the radio handlers start sending commands only after every device value has
        ' been read.
        Form13Load = True

    End Sub

    ''' <summary>
    ''' Only Next is enabled in step 1, and only Back and Finish are enabled in step 2, so the
    ''' buttons alone never move past step 2 or below step 1.
    ''' </summary>
    Private Sub Process()
        Select Case SpProcess
            Case 1

                BackB.Enabled = False
                NextB.Enabled = True
                FinishB.Enabled = False

                GroupBox4.Visible = False
                GroupBox12.Visible = False
                PictureBox2.Visible = True
                PictureBox3.Visible = True
                PictureBox4.Visible = True
                Label2.Visible = True
                Label11.Visible = True
                Label12.Visible = True

                Button1.BackColor = Color.DimGray

                Label3.Text = "Instruction 1"
                Label4.Text = "Start the Super Resoution and Sharpness Adjust."

            Case 2

                BackB.Enabled = True
                NextB.Enabled = False
                FinishB.Enabled = True

                GroupBox4.Visible = True
                GroupBox12.Visible = True
                PictureBox2.Visible = False
                PictureBox3.Visible = False
                PictureBox4.Visible = False
                Label2.Visible = False
                Label11.Visible = False
                Label12.Visible = False

                Button1.BackColor = Color.DarkGreen

                Label3.Text = "Instruction 2"
                Label4.Text = "Please check the 'Sharpness Checker'." & vbCrLf & "Please adjust the Resolution, Noise Filtering and Sharpness."

                ' Redraws the MultiBurst pattern through Form1 each time step 2 is entered, but
                ' only while CheckBox1 is checked.
                If CheckBox1.Checked = True Then Form1.TpDrow("MultiBurst")

            ' Handles any step other than 1 or 2, such as 0 or 3, by showing step 1 and resetting
            ' SpProcess.
            Case Else
                BackB.Enabled = False
                NextB.Enabled = True
                FinishB.Enabled = False

                GroupBox4.Visible = False
                GroupBox12.Visible = False
                PictureBox2.Visible = True
                PictureBox3.Visible = True
                PictureBox4.Visible = True
                Label2.Visible = True
                Label11.Visible = True
                Label12.Visible = True

                Button1.BackColor = Color.DimGray

                Label3.Text = "Instruction 1"
                Label4.Text = "Start the Super Resoution and Sharpness Adjust."

                SpProcess = 1
        End Select
    End Sub

    ''' <summary>
    ''' The bitmap must exist before Graphics.FromImage. ReleaseHdc gives back the device context
    ''' taken by GetHdc before g is disposed, and Invalidate repaints the box with the new image.
    ''' </summary>
    Private Sub DrowDLL_P1()
        PictureBox1.Image = New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Dim g As Graphics = Graphics.FromImage(PictureBox1.Image)
        Dim hdc As IntPtr = g.GetHdc
        Form1.MultiBurst(hdc, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 148.5, 55.6875, 37.125, 18.56, 9.28, 128, 128, 128, 128, 80, 127, 127, 127)
        g.ReleaseHdc(hdc)
        g.Dispose()
        PictureBox1.Invalidate()
    End Sub

    ''' <summary>
    ''' Works the same way as DrowDLL_P1, with the same leading arguments, but passes 30, 30 where
    ''' P1 passes 80, 127.
    ''' </summary>
    Private Sub DrowDLL_P2()
        PictureBox2.Image = New Bitmap(PictureBox2.Width, PictureBox2.Height)
        Dim g As Graphics = Graphics.FromImage(PictureBox2.Image)
        Dim hdc As IntPtr = g.GetHdc
        Form1.MultiBurst(hdc, PictureBox2.Image.Size.Width, PictureBox2.Image.Size.Height, 148.5, 55.6875, 37.125, 18.56, 9.28, 128, 128, 128, 128, 30, 30, 127, 127)
        g.ReleaseHdc(hdc)
        g.Dispose()
        PictureBox2.Invalidate()
    End Sub

    ''' <summary>
    ''' Works the same way as DrowDLL_P1, but passes 200, 200 where P1 passes 80, 127.
    ''' </summary>
    Private Sub DrowDLL_P3()
        PictureBox3.Image = New Bitmap(PictureBox3.Width, PictureBox3.Height)
        Dim g As Graphics = Graphics.FromImage(PictureBox3.Image)
        Dim hdc As IntPtr = g.GetHdc
        Form1.MultiBurst(hdc, PictureBox3.Image.Size.Width, PictureBox3.Image.Size.Height, 148.5, 55.6875, 37.125, 18.56, 9.28, 128, 128, 128, 128, 200, 200, 127, 127)
        g.ReleaseHdc(hdc)
        g.Dispose()
        PictureBox3.Invalidate()
    End Sub

    ''' <summary>
    ''' Passes exactly the arguments of DrowDLL_P1, into PictureBox4, which is visible only in step
    ''' 1.
    ''' </summary>
    Private Sub DrowDLL_P4()
        PictureBox4.Image = New Bitmap(PictureBox4.Width, PictureBox4.Height)
        Dim g As Graphics = Graphics.FromImage(PictureBox4.Image)
        Dim hdc As IntPtr = g.GetHdc
        Form1.MultiBurst(hdc, PictureBox4.Image.Size.Width, PictureBox4.Image.Size.Height, 148.5, 55.6875, 37.125, 18.56, 9.28, 128, 128, 128, 128, 80, 127, 127, 127)
        g.ReleaseHdc(hdc)
        g.Dispose()
        PictureBox4.Invalidate()
    End Sub

    ''' <summary>
    ''' Uses the radio's own text as the command value, and sends it only after load has finished.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton6.CheckedChanged
        Label6.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        TextBox1.Visible = True
        TrackBar1.Visible = True
        TrackBar2.Visible = True
        TextBox2.Visible = True
        TextBox3.Visible = True

        If Form13Load = True Then Form1.SDCPsendPJ(Form1.getSDCPcmd(GroupBox4.Text, RadioButton6.Text))
    End Sub

    ''' <summary>
    ''' Hides the controls that RadioButton6 shows, and sends RadioButton5's text as the value under
    ''' the same load guard.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton5.CheckedChanged
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        TextBox1.Visible = False
        TrackBar1.Visible = False
        TrackBar2.Visible = False
        TextBox2.Visible = False
        TextBox3.Visible = False

        If Form13Load = True Then Form1.SDCPsendPJ(Form1.getSDCPcmd(GroupBox4.Text, RadioButton5.Text))
    End Sub

    Private Sub NextB_Click(sender As System.Object, e As System.EventArgs) Handles NextB.Click
        SpProcess = SpProcess + 1
        Process()
    End Sub

    Private Sub BackB_Click(sender As System.Object, e As System.EventArgs) Handles BackB.Click
        SpProcess = SpProcess - 1
        Process()
    End Sub

    ''' <summary>
    ''' Undoes the session by sending the five saved values, feature state first, then closes
    ''' without setting the finished flag.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Form1.SDCPsendPJ(Form1.getSDCPcmd(GroupBox4.Text, preRC_on))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Resolution", Form1.cHex(preReso)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Noise Filtering", Form1.cHex(preNoise)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Sharpness", Form1.cHex(preSharp)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Database", preDataBase))
        Me.Close()
    End Sub

    ''' <summary>
    ''' Scroll fires on user input, not when Value is set in code, so the values set during load are
    ''' not echoed back to the device.
    ''' </summary>
    Private Sub TrackBar1_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar1.Scroll
        TrackBar1_Changed()
    End Sub

    ''' <summary>
    ''' Each scroll step updates the text box and sends one command, so a drag sends one command for
    ''' every value it passes.
    ''' </summary>
    Private Sub TrackBar1_Changed()
        TextBox2.Text = TrackBar1.Value
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Resolution", Form1.cHex(TrackBar1.Value)))
    End Sub

    Private Sub TrackBar2_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar2.Scroll
        TrackBar2_Changed()
    End Sub

    ''' <summary>
    ''' Follows the same pattern as TrackBar1_Changed for the noise filter.
    ''' </summary>
    Private Sub TrackBar2_Changed()
        TextBox3.Text = TrackBar2.Value
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Noise Filtering", Form1.cHex(TrackBar2.Value)))
    End Sub

    Private Sub TrackBar8_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar8.Scroll
        TrackBar8_Changed()
    End Sub

    ''' <summary>
    ''' Follows the same pattern for sharpness, whose trackbar can reach 0.
    ''' </summary>
    Private Sub TrackBar8_Changed()
        TextBox9.Text = TrackBar8.Value
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Sharpness", Form1.cHex(TrackBar8.Value)))
    End Sub

    ''' <summary>
    ''' Leaves the adjusted values on the device, refreshes Form1's device status, sets the finished
    ''' flag and shows Label10 on Form14 and Form19 before closing.
    ''' </summary>
    Private Sub FinishB_Click(sender As System.Object, e As System.EventArgs) Handles FinishB.Click
        Form1.getDeviceStatus()
        Form1.SuperResolutionSharpnessAdjustFinished = True
        Form14.Label10.Visible = True
        Form19.Label10.Visible = True
        Me.Close()
    End Sub

End Class
