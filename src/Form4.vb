' Shows a test pattern in PictureBox1 at the resolution read from Form1's list, choosing the
' pattern by Form1.TpTyp. Solid colours only set the box's BackColor, and photo patterns go to
' Form1.setPhoto. Every other name goes to DrowDLL, which draws into the box's bitmap through a
' GDI device context using Form1's drawing routines. When Form1.ScopEn is set, Paint draws a
' crosshair over the pattern at Form1's scope position. Closing the form clears Form1.TpFlag and
' closes Form18.
Imports System.Drawing

Public Class Form4

    Private Sub Form4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Item 13 of Form1.ListBox1 holds the resolution text, so that list must hold at least
        ' fourteen items before this form loads. MaximumSize is set to the same size as the box,
        ' so the form cannot grow past the pattern.
        Select Case Form1.ListBox1.Items(13)
            Case "1080p"
                MaximumSize = New Size(1928, 1088)
                PictureBox1.Size = New Size(1928, 1088)
                ' A bitmap is only created when none exists, so a later load keeps the existing
                ' bitmap and its size. An unknown resolution gets one of the box's own size, and
                ' DrowDLL draws into PictureBox1.Image.
                If PictureBox1.Image Is Nothing Then
                    PictureBox1.Image = New Bitmap(1928, 1088)
                End If
            Case "720p"
                MaximumSize = New Size(1288, 728)
                PictureBox1.Size = New Size(1288, 728)
                If PictureBox1.Image Is Nothing Then
                    PictureBox1.Image = New Bitmap(1288, 728)
                End If
            Case Else
                MsgBox("Invalid Test Pattern Resolution")
                If PictureBox1.Image Is Nothing Then
                    PictureBox1.Image = New Bitmap(PictureBox1.Width, PictureBox1.Height)
                End If
        End Select

        ' Solid patterns only set BackColor. It shows wherever the box's bitmap is transparent,
        ' and a freshly created bitmap is fully transparent.
        Select Case Form1.TpTyp
            Case "W100"
                PictureBox1.BackColor = Color.FromArgb(255, 255, 255)
            Case "W95"
                PictureBox1.BackColor = Color.FromArgb(243, 243, 243)
            Case "W90"
                PictureBox1.BackColor = Color.FromArgb(230, 230, 230)
            Case "W80"
                PictureBox1.BackColor = Color.FromArgb(205, 205, 205)
            Case "W70"
                PictureBox1.BackColor = Color.FromArgb(180, 180, 180)
            Case "W60"
                PictureBox1.BackColor = Color.FromArgb(154, 154, 154)
            Case "W50"
                PictureBox1.BackColor = Color.FromArgb(128, 128, 128)
            Case "W40"
                PictureBox1.BackColor = Color.FromArgb(102, 102, 102)
            Case "W30"
                PictureBox1.BackColor = Color.FromArgb(77, 77, 77)
            Case "W20"
                PictureBox1.BackColor = Color.FromArgb(51, 51, 51)
            Case "W10"
                PictureBox1.BackColor = Color.FromArgb(26, 26, 26)
            Case "W5"
                PictureBox1.BackColor = Color.FromArgb(13, 13, 13)
            Case "W0"
                PictureBox1.BackColor = Color.FromArgb(0, 0, 0)
            Case "Red"
                PictureBox1.BackColor = Color.FromArgb(255, 0, 0)
            Case "Green"
                PictureBox1.BackColor = Color.FromArgb(0, 255, 0)
            Case "Blue"
                PictureBox1.BackColor = Color.FromArgb(0, 0, 255)
            Case "Black"
                PictureBox1.BackColor = Color.FromArgb(0, 0, 0)
            ' The four photo patterns use a black background and pass the pattern name unchanged
            ' to Form1.setPhoto.
            Case "sp1"
                PictureBox1.BackColor = Color.FromArgb(0, 0, 0)
                Call Form1.setPhoto(Form1.TpTyp)
            Case "sp2"
                PictureBox1.BackColor = Color.FromArgb(0, 0, 0)
                Call Form1.setPhoto(Form1.TpTyp)
            Case "sp3"
                PictureBox1.BackColor = Color.FromArgb(0, 0, 0)
                Call Form1.setPhoto(Form1.TpTyp)
            Case "sp4"
                PictureBox1.BackColor = Color.FromArgb(0, 0, 0)
                Call Form1.setPhoto(Form1.TpTyp)
            ' Any name not listed above is treated as a drawn pattern. DrowDLL itself reports
            ' names it also does not know.
            Case Else
                Call DrowDLL()
        End Select

        ' If Form18 is open, it is closed and shown again, so it comes back after this form has
        ' loaded its pattern.
        If Form18.Visible = True Then
            Form18.Close()
            Form18.Show()
        End If
    End Sub

    ''' <summary>
    ''' Closing this window also closes Form18 and resets Form1.TpFlag.
    ''' </summary>
    Private Sub Form4_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Form1.TpFlag = False
        Form18.Close()
    End Sub


    ''' <summary>
    ''' Takes an HDC from a Graphics over PictureBox1.Image and passes it, with the bitmap's own
    ''' width and height, to the Form1 routine named by TpTyp. The image must already exist, which
    ''' Form4_Load ensures. Labels are hidden before drawing and set again afterwards, so a previous
    ''' pattern's labels never stay on a new one.
    ''' </summary>
    Public Sub DrowDLL()
        Dim g As Graphics = Graphics.FromImage(PictureBox1.Image)
        Dim ps As IntPtr = g.GetHdc
        delLabel()
        Select Case Form1.TpTyp
            Case "Raster"
                ' The values after width and height are pattern settings passed through unchanged.
                ' The Ramp and GrayScale variants differ only in the pair at the end, which
                ' matches the range in each case name: 0-100, 0-50 or 50-100.
                Call Form1.Raster(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 100, 255, 100)
            Case "Ramp"
                Call Form1.Ramp(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 0, 100)
            Case "Ramp0-50"
                Call Form1.Ramp(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 0, 50)
            Case "Ramp50-100"
                Call Form1.Ramp(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 50, 100)
            Case "GrayScale0-100"
                Call Form1.GrayScale(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 0, 100)
            Case "GrayScale0-50"
                Call Form1.GrayScale(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 0, 50)
            Case "GrayScale50-100"
                Call Form1.GrayScale(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 50, 100)
            Case "ColorBar"
                Call Form1.ColBar(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height)
            Case "Macbeth"
                Call Form1.Macbeth(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height)
            Case "CrosshatchR"
                ' The four Crosshatch variants differ only in the three trailing values: 255,0,0
                ' for R, 0,255,0 for G, 0,0,255 for B and 255,255,255 for W.
                Call Form1.Crosshatch(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 255, 0, 0)
            Case "CrosshatchG"
                Call Form1.Crosshatch(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 0, 255, 0)
            Case "CrosshatchB"
                Call Form1.Crosshatch(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 0, 0, 255)
            Case "CrosshatchW"
                Call Form1.Crosshatch(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 255, 255, 255)
            Case "DrangeChecker1"
                Call Form1.DrangeChecker(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 0, 16)
            Case "DrangeChecker2"
                Call Form1.DrangeChecker(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 255, 240)
            Case "CntBrt"
                Call Form1.CntBrt(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height)
            Case "BrtCk"
                Call Form1.BrtCk(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height)
            Case "CntCk"
                Call Form1.CntCk(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height)
            Case "GammaCk"
                Call Form1.GammaCk(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 110, 20, 255, 0)
            Case "GammaCk2"
                Call Form1.GammaCk2(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 145)

            Case "WbBiasCk"
                ' The three WbCk variants share every argument except the first two: 0,50 for
                ' bias, 50,100 for gain and 0,100 for full.
                Call Form1.WbCk(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 0, 50, 100, 100, 100, 0, 0, 0)
            Case "WbGainCk"
                Call Form1.WbCk(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 50, 100, 100, 100, 100, 0, 0, 0)
            Case "WbFullCk"
                Call Form1.WbCk(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 0, 100, 100, 100, 100, 0, 0, 0)
            Case "MultiBurst"
                Call Form1.MultiBurst(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height, 148.5, 55.6875, 37.125, 18.56, 9.28, 128, 128, 128, 128, 127, 127, 127, 127)
            Case "Czp"
                Call Form1.Czp(ps, PictureBox1.Image.Size.Width, PictureBox1.Image.Size.Height)
            ' On an unknown name only a message is shown. The HDC is still released below, and
            ' setLabel still runs.
            Case Else
                MsgBox("Invalid Testpattern")
        End Select

        ' The HDC must be released before the Graphics is disposed. While it is held, GDI+ cannot
        ' use that Graphics or the bitmap.
        g.ReleaseHdc(ps)
        g.Dispose()
        ' The drawing went straight into the Image, so the box does not know it changed until it
        ' is invalidated and repainted.
        PictureBox1.Invalidate()
        Call setLabel()
    End Sub

    ''' <summary>
    ''' Maximizing also removes the border, so the pattern fills the screen. Clicking the picture
    ''' undoes this.
    ''' </summary>
    Private Sub Form4_Resize(sender As System.Object, e As System.EventArgs) Handles MyBase.Resize
        If WindowState = FormWindowState.Maximized Then
            FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If
    End Sub

    ''' <summary>
    ''' Restores the normal window and sizable border, but only when the border was removed by
    ''' maximizing. Otherwise a click does nothing.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        If FormBorderStyle = Windows.Forms.FormBorderStyle.None Then
            WindowState = FormWindowState.Normal
            FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        End If
    End Sub


    ''' <summary>
    ''' Any exception from the overlay is caught and ignored, so the pattern still paints without
    ''' the crosshair.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        Try
            If Form1.ScopEn Then
                drawScope(PictureBox1.Width, PictureBox1.Height, e)
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Draws four lines running from the box edges toward the point, each stopping at a circle of
    ''' radius mps_r, plus the circle itself. The y position is counted from the bottom. For
    ''' example, with a height of 1088 and mps_ypos of 100, the centre is drawn at y 988.
    ''' </summary>
    Private Sub drawScope(ByVal width As Integer, ByVal height As Integer, ByVal e As System.Windows.Forms.PaintEventArgs)
        ' The colour chosen below replaces this pen's colour, alpha included, so only the 2-pixel
        ' width is kept from here.
        Dim PaintPen As New Pen(Color.FromArgb(200, Color.Black), 2)

        Dim xPoint As Integer = Form1.mps_xpos
        Dim yPoint As Integer = height - Form1.mps_ypos
        Dim centerSize As Integer = Form1.mps_r
        ' Ticks reach 1% of the height on each side of the axis. For a height of 1088 that is
        ' CInt(10.88) = 11 pixels.
        Dim crossSize As Integer = CInt(height * 1 / 100)
        Dim crossSpace As Integer = 50
        ' An unknown or empty lineCol falls back to gray.
        Select Case Form1.lineCol
            Case "Gray"
                PaintPen.Color = Color.Gray
            Case "White"
                PaintPen.Color = Color.White
            Case "Black"
                PaintPen.Color = Color.Black
            Case Else
                PaintPen.Color = Color.Gray
        End Select

        e.Graphics.DrawLine(PaintPen, 0, yPoint, xPoint - centerSize, yPoint)
        e.Graphics.DrawLine(PaintPen, xPoint, 0, xPoint, yPoint - centerSize)
        e.Graphics.DrawLine(PaintPen, xPoint + centerSize, yPoint, width, yPoint)
        e.Graphics.DrawLine(PaintPen, xPoint, yPoint + centerSize, xPoint, height)
        e.Graphics.DrawEllipse(PaintPen, xPoint - centerSize, yPoint - centerSize, 2 * centerSize, 2 * centerSize)

        ' Ticks are placed every 50 pixels, from 100 to 500 pixels out along each axis, and only
        ' outside the circle. With a radius of 120, m = 2 (100 px) is skipped and ticks are drawn
        ' from 150 to 500.
        For m As Integer = 2 To 10
            If centerSize < crossSpace * m Then
                e.Graphics.DrawLine(PaintPen, xPoint + crossSpace * m, yPoint - crossSize, xPoint + crossSpace * m, yPoint + crossSize)
                e.Graphics.DrawLine(PaintPen, xPoint - crossSpace * m, yPoint - crossSize, xPoint - crossSpace * m, yPoint + crossSize)
                e.Graphics.DrawLine(PaintPen, xPoint - crossSize, yPoint + crossSpace * m, xPoint + crossSize, yPoint + crossSpace * m)
                e.Graphics.DrawLine(PaintPen, xPoint - crossSize, yPoint - crossSpace * m, xPoint + crossSize, yPoint - crossSpace * m)
            End If
        Next
        PaintPen.Dispose()
    End Sub


    ''' <summary>
    ''' For the two check patterns, the six labels are made children of PictureBox1 so they draw
    ''' over the bitmap. They sit at 90% of the box height and centre on six equal columns, with
    ''' each left edge at (2k-1)/12 of the width minus 1.5%. For a box at 0,0 that is 1928 wide,
    ''' Label1's left edge is CInt(160.67 - 28.92) = 132.
    ''' </summary>
    Sub setLabel()
        If Form1.TpTyp = "BrtCk" Or Form1.TpTyp = "CntCk" Then
            Label1.Visible = True
            Label2.Visible = True
            Label3.Visible = True
            Label4.Visible = True
            Label5.Visible = True
            Label6.Visible = True

            PictureBox1.Controls.Add(Label1)
            PictureBox1.Controls.Add(Label2)
            PictureBox1.Controls.Add(Label3)
            PictureBox1.Controls.Add(Label4)
            PictureBox1.Controls.Add(Label5)
            PictureBox1.Controls.Add(Label6)
            Label1.Top = CInt(PictureBox1.Top + PictureBox1.Height * 0.9)
            Label2.Top = CInt(PictureBox1.Top + PictureBox1.Height * 0.9)
            Label3.Top = CInt(PictureBox1.Top + PictureBox1.Height * 0.9)
            Label4.Top = CInt(PictureBox1.Top + PictureBox1.Height * 0.9)
            Label5.Top = CInt(PictureBox1.Top + PictureBox1.Height * 0.9)
            Label6.Top = CInt(PictureBox1.Top + PictureBox1.Height * 0.9)
            Label1.Left = CInt(PictureBox1.Left + PictureBox1.Width * 1 / 12 - PictureBox1.Width * 0.015)
            Label2.Left = CInt(PictureBox1.Left + PictureBox1.Width * 3 / 12 - PictureBox1.Width * 0.015)
            Label3.Left = CInt(PictureBox1.Left + PictureBox1.Width * 5 / 12 - PictureBox1.Width * 0.015)
            Label4.Left = CInt(PictureBox1.Left + PictureBox1.Width * 7 / 12 - PictureBox1.Width * 0.015)
            Label5.Left = CInt(PictureBox1.Left + PictureBox1.Width * 9 / 12 - PictureBox1.Width * 0.015)
            Label6.Left = CInt(PictureBox1.Left + PictureBox1.Width * 11 / 12 - PictureBox1.Width * 0.015)
        End If

        ' BrtCk gets white labels 0 to 10 and CntCk gets black labels 90 to 100, both in steps of
        ' 2. Other patterns leave the text as it was, but those labels stay hidden.
        If Form1.TpTyp = "BrtCk" Then
            Label1.ForeColor = Color.White
            Label2.ForeColor = Color.White
            Label3.ForeColor = Color.White
            Label4.ForeColor = Color.White
            Label5.ForeColor = Color.White
            Label6.ForeColor = Color.White
            Label1.Text = "0"
            Label2.Text = "2"
            Label3.Text = "4"
            Label4.Text = "6"
            Label5.Text = "8"
            Label6.Text = "10"
        ElseIf Form1.TpTyp = "CntCk" Then
            Label1.ForeColor = Color.Black
            Label2.ForeColor = Color.Black
            Label3.ForeColor = Color.Black
            Label4.ForeColor = Color.Black
            Label5.ForeColor = Color.Black
            Label6.ForeColor = Color.Black
            Label1.Text = "90"
            Label2.Text = "92"
            Label3.Text = "94"
            Label4.Text = "96"
            Label5.Text = "98"
            Label6.Text = "100"
        End If
    End Sub

    ''' <summary>
    ''' Only hides the labels. They remain in PictureBox1's controls, and setLabel adds them again
    ''' when needed.
    ''' </summary>
    Sub delLabel()
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Label6.Visible = False
    End Sub


End Class
