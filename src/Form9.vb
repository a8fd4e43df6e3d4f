''' <summary>
''' Walks the user through a two-step gamma correction adjustment on a projector, using Form1's SDCP
''' helpers to send commands and read replies. On load it reads the current Reality Creation and
''' gamma settings into preRC_on and preGam, turns Reality Creation off and draws four checker
''' previews. NextB and BackB move GamProcess between steps, and Process sets the buttons and
''' instructions for each step. Each gamma choice in ComboBox18 is sent at once. FinishB restores
''' only Reality Creation and keeps the new gamma, while Button6 restores both saved settings.
''' </summary>
Public Class Form9
    ''' <summary>
    ''' Current wizard step; Process treats any value other than 1 or 2 as step 1 and resets it to
    ''' 1.
    ''' </summary>
    Public GamProcess As Integer
    ''' <summary>
    ''' Set at load to "Off" or "On" from the projector's reply, and left empty if the reply is
    ''' neither.
    ''' </summary>
    Dim preRC_on As String

    Dim preGam As String

    Private Sub Form9_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' With Form1's off menu item checked, CheckBox1 is cleared, so step 2 will not push the
        ' gamma test pattern.
        If Form1.OffToolStripMenuItem1.Checked = True Then
            Me.CheckBox1.Checked = False
        Else
        End If
        GamProcess = 1
        Call Process()
        Call DrowDLL_P1()
        Call DrowDLL_P2()
        Call DrowDLL_P3()
        Call DrowDLL_P4()

        Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 67 00")
        Dim NewC As String
        ' getDataLength2 reads the reply to the query just sent, so it must follow SDCPsendPJ.
        NewC = Form1.getDataLength2
        If NewC = "00" Then
            preRC_on = "Off"
        Else
            If NewC = "01" Then
                preRC_on = "On"
            Else
            End If
        End If

        Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 22 00")
        ' Reply "03" shows "2.1". A code with no case leaves the combo text unchanged, and preGam
        ' then saves whatever text was already there.
        Select Case Form1.getDataLength2
            Case "00"
                Me.ComboBox18.Text = "Off"
            Case "01"
                Me.ComboBox18.Text = "1.8"
            Case "02"
                Me.ComboBox18.Text = "2.0"
            Case "03"
                Me.ComboBox18.Text = "2.1"
            Case "04"
                Me.ComboBox18.Text = "2.2"
            Case "05"
                Me.ComboBox18.Text = "2.4"
            Case "06"
                Me.ComboBox18.Text = "2.6"
            Case "07"
                Me.ComboBox18.Text = "Gamma 7"
            Case "08"
                Me.ComboBox18.Text = "Gamma 8"
            Case "09"
                Me.ComboBox18.Text = "Gamma 9"
            Case "0A"
                Me.ComboBox18.Text = "Gamma 10"
            Case Else
        End Select

        preGam = ComboBox18.Text


        ' Reality Creation is turned off only after its state is saved, so Button6 and FinishB can
        ' restore it.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Reality Creation", "Off")) ' ###RC OFF

    End Sub
    Private Sub Process()
        ' NextB is disabled at step 2 and BackB at step 1, so the buttons only move between 1 and
        ' 2.
        Select Case GamProcess
            Case 1
                Me.BackB.Enabled = False
                Me.NextB.Enabled = True
                Me.FinishB.Enabled = False

                Me.Button1.BackColor = Color.DimGray

                Me.Label3.Text = "Instruction 1"
                Me.Label4.Text = "Start the Contrast Gamma Adjust."


            Case 2
                Me.BackB.Enabled = True
                Me.NextB.Enabled = False
                Me.FinishB.Enabled = True

                Me.Button1.BackColor = Color.DarkGreen

                Me.Label3.Text = "Instruction 2"
                Me.Label4.Text = "Please check the 'Gamma Checker'." & vbNewLine & "Please adjust the Gamma Correction to disappear a checkered pattern" & vbNewLine & "as much as possible."
                ' The pattern goes to the projector only when CheckBox1 is checked. Button1 sends
                ' it regardless.
                If Me.CheckBox1.Checked = True Then
                    Form1.TpDrow("GammaCk")
                Else
                End If

            Case Else
                Me.BackB.Enabled = False
                Me.NextB.Enabled = True
                Me.FinishB.Enabled = False

                Me.Button1.BackColor = Color.DimGray

                Me.Label3.Text = "Instruction 1"
                Me.Label4.Text = "Start the Contrast Gamma Adjust."

                GamProcess = 1
        End Select

    End Sub

    Private Sub DrowDLL_P1() ' Gamma Pattern (Big)
        ' A new bitmap sized to the box is drawn through a GDI handle. The handle must be released
        ' before the Graphics is disposed, and Invalidate repaints the box. The other three
        ' previews do the same with different GammaCk arguments.
        Me.PictureBox1.Image = New Bitmap(Me.PictureBox1.Width, Me.PictureBox1.Height)

        Dim E As Graphics = Graphics.FromImage(Me.PictureBox1.Image)
        Dim HDC As IntPtr = E.GetHdc

        Form1.GammaCk(HDC, Me.PictureBox1.Image.Size.Width, Me.PictureBox1.Image.Size.Height, 110, 10, 255, 0)

        E.ReleaseHdc(HDC)
        E.Dispose()
        Me.PictureBox1.Invalidate()
    End Sub
    Private Sub DrowDLL_P2() ' P1 Gamma Pattern (small)
        Me.PictureBox2.Image = New Bitmap(Me.PictureBox2.Width, Me.PictureBox2.Height)

        Dim E As Graphics = Graphics.FromImage(Me.PictureBox2.Image)
        Dim HDC As IntPtr = E.GetHdc

        Form1.GammaCk(HDC, Me.PictureBox2.Image.Size.Width, Me.PictureBox2.Image.Size.Height, 50, 10, 255, 0)

        E.ReleaseHdc(HDC)
        E.Dispose()
        Me.PictureBox2.Invalidate()
    End Sub
    Private Sub DrowDLL_P3() ' P2 Gamma Pattern (small)
        Me.PictureBox3.Image = New Bitmap(Me.PictureBox3.Width, Me.PictureBox3.Height)

        Dim E As Graphics = Graphics.FromImage(Me.PictureBox3.Image)
        Dim HDC As IntPtr = E.GetHdc

        Form1.GammaCk(HDC, Me.PictureBox3.Image.Size.Width, Me.PictureBox3.Image.Size.Height, 128, 10, 140, 100)

        E.ReleaseHdc(HDC)
        E.Dispose()
        Me.PictureBox3.Invalidate()
    End Sub
    Private Sub DrowDLL_P4() ' P3 Gamma Pattern (small)
        Me.PictureBox4.Image = New Bitmap(Me.PictureBox4.Width, Me.PictureBox4.Height)

        Dim E As Graphics = Graphics.FromImage(Me.PictureBox4.Image)
        Dim HDC As IntPtr = E.GetHdc

        Form1.GammaCk(HDC, Me.PictureBox4.Image.Size.Width, Me.PictureBox4.Image.Size.Height, 240, 10, 255, 0)

        E.ReleaseHdc(HDC)
        E.Dispose()
        Me.PictureBox4.Invalidate()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Cancelling restores both saved settings. GroupBox22's caption is the setting name for
        ' the gamma command.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Reality Creation", preRC_on)) ' ###RC

        Form1.SDCPsendPJ(Form1.getSDCPcmd(Me.GroupBox22.Text, preGam))
        Me.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.TpDrow("GammaCk")
    End Sub
    Private Sub ComboBox18_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox18.SelectedIndexChanged
        ' Each selection is applied to the projector at once, so the user sees its effect on the
        ' checker pattern.
        Form1.SDCPsendPJ(Form1.getSDCPcmd(Me.GroupBox22.Text, Me.ComboBox18.Text))
    End Sub
    Private Sub FinishB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinishB.Click
        ' Only Reality Creation is restored, so the adjusted gamma stays. GammaAdjustFinished
        ' tells Form1 the adjustment completed.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Reality Creation", preRC_on)) ' ###RC
        Form1.GammaAdjustFinished = True
        Me.Close()
    End Sub

    Private Sub NextB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextB.Click
        GamProcess = GamProcess + 1
        Call Process()
    End Sub
    Private Sub BackB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackB.Click
        GamProcess = GamProcess - 1
        Call Process()
    End Sub

End Class
