''' <summary>
''' Wizard steps for contrast (1, Contrast Checker) and brightness (2, Brightness Checker). It keeps
''' the projector's values on load so that Cancel can put them back.
''' </summary>
Public Class Form8
    ''' <summary>
    ''' Wizard step: 1 shows the contrast step and 2 the brightness step. Process turns any other
    ''' value, such as 0 or 3, back into step 1.
    ''' </summary>
    Public CbProcess As Integer
    ''' <summary>
    ''' These hold the projector's contrast and brightness as read in Form8_Load. Button6 sends them
    ''' back, so Cancel undoes every slider move made while the form was open.
    ''' </summary>
    Dim preContrast As Integer
    Dim preBrightness As Integer

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When this menu item in Form1 is checked, CheckBox1 starts unchecked, so Process will not
        ' draw a checker pattern by itself.
        If Form1.OffToolStripMenuItem1.Checked = True Then
            Me.CheckBox1.Checked = False
        End If

        Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 10 00")
        ' The reply text is read as hexadecimal because of the "&H" prefix; for example "28"
        ' becomes 40.
        preContrast = CInt("&H" & Form1.getDataLength2())
        Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 11 00")
        preBrightness = CInt("&H" & Form1.getDataLength2())
        ' Replies above 100 leave the sliders where they are, as in Form1.getAllStatus.
        If preContrast <= 100 Then TrackBar1.Value = preContrast
        If preBrightness <= 100 Then TrackBar2.Value = preBrightness
        ' The text boxes follow the sliders, so a reply above 100 shows the slider's previous
        ' value rather than the reply.
        TextBox1.Text = TrackBar1.Value
        TextBox2.Text = TrackBar2.Value

        ' Process must run after the sliders are set. With CheckBox1 checked, it also draws the
        ' contrast pattern at once.
        CbProcess = 1
        Call Process()
    End Sub

    ''' <summary>
    ''' Process sets the buttons and texts for CbProcess. Back is disabled at step 1 and Next at
    ''' step 2, so the clicks keep the step at 1 or 2.
    ''' </summary>
    Private Sub Process()
        Select Case CbProcess
            Case 2
                Me.BackB.Enabled = True
                Me.NextB.Enabled = False
                Me.FinishB.Enabled = True
                Me.Button1.Text = "Brightness Checker"
                Me.Label3.Text = "Instruction 2"
                Me.Label4.Text = "Please check the 'Brightness Checker'." & vbNewLine & "Please adjust the Brightness until the darkest bars just disappear."
            Case Else
                Me.BackB.Enabled = False
                Me.NextB.Enabled = True
                Me.FinishB.Enabled = False
                Me.Button1.Text = "Contrast Checker"
                Me.Label3.Text = "Instruction 1"
                Me.Label4.Text = "Please check the 'Contrast Checker'." & vbNewLine & "Please adjust the Contrast until the brightest bars just disappear."
                CbProcess = 1
        End Select
        ' Every step change redraws the pattern of the new step, but only while CheckBox1 is
        ' checked.
        If Me.CheckBox1.Checked = True Then
            Call Button1_Click(Me.Button1, EventArgs.Empty)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CbProcess = 2 Then
            Form1.TpDrow("BrtCk")
        Else
            Form1.TpDrow("CntCk")
        End If
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        TextBox1.Text = TrackBar1.Value
        ' Each scroll event sends the value to the projector at once, so the picture changes while
        ' dragging.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Contrast", Form1.cHex(TrackBar1.Value)))
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        TextBox2.Text = TrackBar2.Value
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Brightness", Form1.cHex(TrackBar2.Value)))
    End Sub

    Private Sub NextB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextB.Click
        CbProcess = CbProcess + 1
        Call Process()
    End Sub

    Private Sub BackB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackB.Click
        CbProcess = CbProcess - 1
        Call Process()
    End Sub

    ''' <summary>
    ''' Cancel: it sends back the values read on load and closes the form. It does not refresh
    ''' Form1's status or set any finished flag.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Contrast", Form1.cHex(preContrast)))
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Brightness", Form1.cHex(preBrightness)))
        Me.Close()
    End Sub

    Private Sub FinishB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinishB.Click
        ' Finish keeps the values now on the projector, refreshes Form1's status from the device
        ' and marks the step done.
        Form1.getDeviceStatus()
        Form1.ContrastBrightnessAdjustFinished = True
        Me.Close()
    End Sub

End Class
