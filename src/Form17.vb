''' <summary>
''' Lets the user view and adjust hue, saturation and brightness correction for six color sectors
''' (red, yellow, green, cyan, blue, magenta) on a device reached through Form1's SDCP helpers. On
''' load it draws two HSV wheels into PictureBox1 and PictureBox2. It then records the correction
''' switch and all eighteen current values into the pre* fields, turns correction on, and reads the
''' values into TrackBar15-17. Choosing a sector, by radio button or by clicking a wheel, reads that
''' sector's three values back from the device. Moving a track bar sends its value for the checked
''' sector only. When CheckBox1 is checked, the Paint handlers outline the selected and hovered
''' sectors; Button6 writes the recorded values back and Button1 sets every value to zero.
''' </summary>
Public Class Form17

    ''' <summary>
    ''' PR, PG and PB hold H2R's result, each 0-255. H2R returns nothing, so drawHSV reads these
    ''' fields right after every call.
    ''' </summary>
    Private PR As Integer
    Private PG As Integer
    Private PB As Integer
    ''' <summary>
    ''' Math.PI narrowed to Single. Every degree/radian conversion in this form uses it, so all
    ''' angles carry Single precision.
    ''' </summary>
    Private PI As Single = Math.PI
    ''' <summary>
    ''' Correction switch as read at load, "On" or "Off". Button6 sends it back. A reply other than
    ''' "00" or "01" leaves it unset.
    ''' </summary>
    Private preColCor As String
    ''' <summary>
    ''' Hue (preH*), saturation (preS*) and brightness (preV*) per sector as read at load. The
    ''' suffix letters R, Y, G, C, B, M follow the address order in Load. Button6 sends all of them
    ''' back to undo changes made in this form.
    ''' </summary>
    Private preHR As Single
    Private preHY As Single
    Private preHG As Single
    Private preHC As Single
    Private preHB As Single
    Private preHM As Single
    Private preSR As Single
    Private preSY As Single
    Private preSG As Single
    Private preSC As Single
    Private preSB As Single
    Private preSM As Single
    Private preVR As Single
    Private preVY As Single
    Private preVG As Single
    Private preVC As Single
    Private preVB As Single
    Private preVM As Single
    ''' <summary>
    ''' Set at the end of Load even when loading failed. The radio button and check box handlers do
    ''' nothing until then, so Checked changes made during form setup send no device queries.
    ''' </summary>
    Private formLoad As Boolean
    ''' <summary>
    ''' True when any step of Load threw. Button6 and Button1 then skip their eighteen device
    ''' writes, so a partly filled record is never written back.
    ''' </summary>
    Private errOpen As Boolean

    ''' <summary>
    ''' Sector under the mouse pointer as 0-5, in the order R, Y, G, C, B, M, matching drawArea's
    ''' Select Case. The value 6 matches no case, so no hover outline is drawn.
    ''' </summary>
    Private ghostArea As Integer
    ''' <summary>
    ''' Sector value that last caused a repaint. setGhostArea compares against it so MouseMove
    ''' repaints only when the pointer crosses into a different sector.
    ''' </summary>
    Private preArea As Integer

    ''' <summary>
    ''' The wheels are drawn first, so they appear even if the device calls throw. The switch state
    ''' is read before "On" is sent, so preColCor holds the setting found on the device, not the
    ''' forced one.
    ''' </summary>
    Private Sub Form17_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try


            drawHSHV()

            ' Queries the correction switch. Reply "00" maps to Off and "01" to On.
            Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 86 00") '通信データ要求
            Dim dl As String = Form1.getDataLength2()
            Select Case dl
                Case "00"
                    preColCor = "Off"
                Case "01"
                    preColCor = "On"
            End Select
            '色度色相調整; On
            Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Correction", "On"))
            ' Each address is one sector's hue register. getColorCor reads it and the next two
            ' addresses (saturation, brightness) into Form1.ColCorHue/Sat/Brt, so the values must
            ' be copied out before the next call overwrites them.
            getColorCor("87")
            preHR = Form1.ColCorHue
            preSR = Form1.ColCorSat
            preVR = Form1.ColCorBrt
            getColorCor("8a")
            preHY = Form1.ColCorHue
            preSY = Form1.ColCorSat
            preVY = Form1.ColCorBrt
            getColorCor("8d")
            preHG = Form1.ColCorHue
            preSG = Form1.ColCorSat
            preVG = Form1.ColCorBrt
            getColorCor("90")
            preHC = Form1.ColCorHue
            preSC = Form1.ColCorSat
            preVC = Form1.ColCorBrt
            getColorCor("93")
            preHB = Form1.ColCorHue
            preSB = Form1.ColCorSat
            preVB = Form1.ColCorBrt
            getColorCor("96")
            preHM = Form1.ColCorHue
            preSM = Form1.ColCorSat
            preVM = Form1.ColCorBrt

            ' setHSV moves the bars to red's values and sends them through the Changed methods,
            ' for whichever radio button is checked.
            setHSV(preHR, preSR, preVR)

        Catch ex As Exception
            ' An exception stops the remaining reads. pre* fields not yet reached keep 0, and
            ' formLoad is still set below.
            errOpen = True
        End Try
        formLoad = True

    End Sub
    ''' <summary>
    ''' Setting Value in code does not raise Scroll, the only track bar event handled here. So each
    ''' bar is assigned and then its Changed method is called, which sends hue, saturation and
    ''' brightness for the checked sector. Single arguments convert to Integer with rounding, and a
    ''' value outside a bar's range throws.
    ''' </summary>
    Private Sub setHSV(ByRef h As Single, ByRef s As Single, ByVal v As Single)
        TrackBar15.Value = h
        TrackBar15_Changed()
        TrackBar16.Value = s
        TrackBar16_Changed()
        TrackBar17.Value = v
        TrackBar17_Changed()
    End Sub

    ''' <summary>
    ''' Reads one sector's hue, saturation and brightness from three consecutive addresses, starting
    ''' at adr (hex text). Each reply byte is a signed two's-complement value. Hue and saturation
    ''' accept 0-50 and 206-255 (-50 to -1); brightness accepts 0-30 and 226-255 (-30 to -1).
    ''' Example: reply "FB" = 251 is &gt;= 206, so it becomes 251 - 256 = -5. A reply in the gap
    ''' leaves the Form1 field at its previous value. Any exception ends the read silently, leaving
    ''' the remaining fields untouched.
    ''' </summary>
    Public Sub getColorCor(ByVal adr As String)
        Try
            '色相
            Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 " & adr & " 00")
            Dim dl As String = Form1.getDataLength2()
            If CLng("&H" & dl) <= 50 Then
                Form1.ColCorHue = CLng("&H" & dl)
            ElseIf CLng("&H" & dl) >= 206 Then
                Form1.ColCorHue = ("&H" & dl) - 256
            End If
            ' Setting Value here updates only the display; nothing is sent, because the Changed
            ' method is not called.
            TrackBar15.Value = Form1.ColCorHue
            TextBox16.Text = Form1.ColCorHue

            '彩度
            adr = Hex(CDbl("&H" & adr) + 1)
            Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 " & adr & " 00")
            dl = Form1.getDataLength2()
            If CLng("&H" & dl) <= 50 Then
                Form1.ColCorSat = CLng("&H" & dl)
            ElseIf CLng("&H" & dl) >= 206 Then
                Form1.ColCorSat = ("&H" & dl) - 256
            End If
            TrackBar16.Value = Form1.ColCorSat
            TextBox17.Text = Form1.ColCorSat
            '明度
            adr = Hex(CDbl("&H" & adr) + 1)
            Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 " & adr & " 00")
            dl = Form1.getDataLength2()
            ' Brightness has a narrower range than hue and saturation, so the positive and
            ' negative limits are 30 and 226 here.
            If CLng("&H" & dl) <= 30 Then
                Form1.ColCorBrt = CLng("&H" & dl)
            ElseIf CLng("&H" & dl) >= 226 Then
                Form1.ColCorBrt = ("&H" & dl) - 256
            End If
            TrackBar17.Value = Form1.ColCorBrt
            TextBox18.Text = Form1.ColCorBrt

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Called only from Load, so the wheels keep the picture box sizes they had at load time.
    ''' </summary>
    Private Sub drawHSHV()
        '色相 & 彩度
        drawHSV(True)
        '色相 & 明度
        drawHSV(False)
    End Sub
    ''' <summary>
    ''' Renders one HSV wheel into a new bitmap, pixel by pixel. The angle from the center gives the
    ''' hue. The distance gives saturation (SV True, PictureBox1, brightness 255) or brightness (SV
    ''' False, PictureBox2, saturation 255). Pixels beyond the radius are never written.
    ''' </summary>
    Private Sub drawHSV(SV As Boolean)
        Dim w As Integer
        Dim h As Integer
        Dim x As Integer
        Dim y As Integer
        Dim r As Integer
        Dim R2 As Integer
        Dim s As Integer
        Dim v As Integer
        Dim wx As Integer
        Dim wy As Integer


        If SV = True Then
            wx = PictureBox1.Width
            wy = PictureBox1.Height
        Else
            wx = PictureBox2.Width
            wy = PictureBox2.Height
        End If

        x = wx / 2
        y = wy / 2
        ' Keeps a 10-pixel margin and takes the radius from the width only. Integer assignment
        ' rounds half to even, so a width of 201 gives x = 100.
        r = wx / 2 - 10

        Dim bm As New System.Drawing.Bitmap(wx, wy)
        Dim g As Graphics = Graphics.FromImage(bm)

        For h = 0 To wy - 1
            For w = 0 To wx - 1
                '中心からの距離
                R2 = ((w - x) ^ 2 + (h - y) ^ 2) ^ 0.5
                '描画領域内か調査
                If R2 <= r Then
                    '色相は角度（0-360)
                    s = Math.Atan2(-(h - y), w - x) * (180 / PI)
                    If s < 0 Then s = s + 360
                    If SV = True Then
                        '彩度は半径に比例
                        v = (255 * R2) / r
                        '明度は255
                        H2R(s, v, 255)
                    Else
                        '彩度は255
                        v = 255
                        '明度は半径に比例
                        H2R(s, 255, (255 * R2) / r)
                    End If
                    '描画処理
                    Dim col As Color = Color.FromArgb(PR, PG, PB)
                    ' Pixels are written before the guide lines, so the gray overlay lands on top.
                    bm.SetPixel(w, h, col)

                End If
            Next
        Next

        ' Partly transparent gray guides. The horizontal line and the two diameters at 60/240 and
        ' 120/300 degrees pass through each sector's center hue. drawArea's sector borders lie
        ' halfway between them, at 30, 90, 150 and so on.
        Dim pen1 As New Pen(Color.FromArgb(150, Color.Gray), 1)
        g.DrawLine(pen1, 0, y, wx, y)


        Dim S1 As Single
        S1 = 60 * (PI / 180)
        Dim x1 As Integer = (r * Math.Cos(S1)) + x
        ' Uses the same negated-y convention as the hue calculation, so the guide end points match
        ' the painted hues.
        Dim y1 As Integer = (-1 * r * Math.Sin(S1)) + y
        Dim S2 As Single
        S2 = 240 * (PI / 180)
        Dim x2 As Integer = (r * Math.Cos(S2)) + x
        Dim y2 As Integer = (-1 * r * Math.Sin(S2)) + y
        g.DrawLine(pen1, x1, y1, x2, y2)

        S1 = 120 * (PI / 180)
        x1 = (r * Math.Cos(S1)) + x
        y1 = (-1 * r * Math.Sin(S1)) + y
        S2 = 300 * (PI / 180)
        x2 = (r * Math.Cos(S2)) + x
        y2 = (-1 * r * Math.Sin(S2)) + y
        g.DrawLine(pen1, x1, y1, x2, y2)

        ' Rings at a quarter, half and three quarters of the radius, i.e. 25, 50 and 75% of the
        ' saturation or brightness scale.
        Dim r1 As Integer
        r1 = r * 0.25
        g.DrawEllipse(pen1, x - r1, y - r1, r1 * 2, r1 * 2)
        r1 = r * 0.5
        g.DrawEllipse(pen1, x - r1, y - r1, r1 * 2, r1 * 2)
        r1 = r * 0.75
        g.DrawEllipse(pen1, x - r1, y - r1, r1 * 2, r1 * 2)

        ' The bitmap itself is kept and handed to the picture box; only the Graphics used to draw
        ' on it is released.
        g.Dispose()

        If SV = True Then
            PictureBox1.Image = bm
        Else
            PictureBox2.Image = bm
        End If

    End Sub

    Private Sub H2R(ByVal H As Integer, ByVal S As Integer, ByVal V As Integer)
        Dim I As Integer = Fix(H / 60)
        Dim F As Single = H / 60 - I
        Dim P As Integer = V * (1 - S / 255)
        Dim Q As Integer = V * (1 - F * S / 255)
        Dim T As Integer = V * (1 - (1 - F) * S / 255)

        Select Case I
            Case 0
                PR = V : PG = T : PB = P
            Case 1
                PR = Q : PG = V : PB = P
            Case 2
                PR = P : PG = V : PB = T
            Case 3
                PR = P : PG = Q : PB = V
            Case 4
                PR = T : PG = P : PB = V
            Case 5
                PR = V : PG = P : PB = Q
        End Select

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button losing the check and the one gaining it. Both
    ''' repaint the wheels, but only the newly checked one reads from the device. getColorCor loads
    ''' red's values, and setHSV then sends the same three values back through the Changed methods.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If formLoad = True Then
            p1p2Refresh()
            If RadioButton1.Checked = True Then
                getColorCor("87")
                setHSV(Form1.ColCorHue, Form1.ColCorSat, Form1.ColCorBrt)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as RadioButton1, for the yellow registers starting at 8a.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If formLoad = True Then
            p1p2Refresh()
            If RadioButton2.Checked = True Then
                getColorCor("8a")
                setHSV(Form1.ColCorHue, Form1.ColCorSat, Form1.ColCorBrt)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence, for the green registers starting at 8d.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If formLoad = True Then
            p1p2Refresh()
            If RadioButton3.Checked = True Then
                getColorCor("8d")
                setHSV(Form1.ColCorHue, Form1.ColCorSat, Form1.ColCorBrt)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence, for the cyan registers starting at 90.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If formLoad = True Then
            p1p2Refresh()
            If RadioButton4.Checked = True Then
                getColorCor("90")
                setHSV(Form1.ColCorHue, Form1.ColCorSat, Form1.ColCorBrt)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence, for the blue registers starting at 93.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If formLoad = True Then
            p1p2Refresh()
            If RadioButton5.Checked = True Then
                getColorCor("93")
                setHSV(Form1.ColCorHue, Form1.ColCorSat, Form1.ColCorBrt)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sequence, for the magenta registers starting at 96.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If formLoad = True Then
            p1p2Refresh()
            If RadioButton6.Checked = True Then
                getColorCor("96")
                setHSV(Form1.ColCorHue, Form1.ColCorSat, Form1.ColCorBrt)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Paint overlay for one wheel, drawn only while CheckBox1 is checked. It draws the hovered
    ''' sector (ghostArea) in faint dashed lines first, then the checked sector. The checked sector
    ''' gets dashed radii at its borders, a thick arrow-capped arc along its rim and an arrow from
    ''' its center hue to the wheel center. Center and radius repeat drawHSV's formula so the
    ''' overlay lines up with the painted wheel.
    ''' </summary>
    Private Sub drawArea(ByVal width As Integer, ByVal height As Integer, ByVal e As System.Windows.Forms.PaintEventArgs)
        If CheckBox1.Checked = True Then
            Dim r As Integer
            Dim wx As Integer = width
            Dim wy As Integer = height

            Dim x As Integer = wx / 2
            Dim y As Integer = wy / 2
            r = wx / 2 - 10
            Dim r0 As Single
            Dim x1 As Integer
            Dim y1 As Integer
            Dim pAreaFrame As New Pen(Color.FromArgb(255, Color.White), 2)
            pAreaFrame.DashStyle = Drawing2D.DashStyle.Dash

            Dim pAreaSelect As New Pen(Color.FromArgb(255, Color.White), 5)
            pAreaSelect.EndCap = Drawing2D.LineCap.ArrowAnchor
            pAreaSelect.StartCap = Drawing2D.LineCap.ArrowAnchor

            Dim pGhost As New Pen(Color.FromArgb(150, Color.White), 2)
            pGhost.DashStyle = Drawing2D.DashStyle.Dash
            ' Radii use math angles with y negated, but DrawArc measures clockwise on screen. So a
            ' sector spanning math 330 to 30 has arc start 330 and sweep 60, and yellow (30 to 90)
            ' starts at 360 - 90 = 270.
            Select Case ghostArea
                Case 0 'R
                    r0 = 30 * (PI / 180)
                    x1 = r * Math.Cos(r0) + x
                    y1 = -1 * r * Math.Sin(r0) + y
                    e.Graphics.DrawLine(pGhost, x1, y1, x, y)
                    r0 = 330 * (PI / 180)
                    x1 = r * Math.Cos(r0) + x
                    y1 = -1 * r * Math.Sin(r0) + y
                    e.Graphics.DrawLine(pGhost, x1, y1, x, y)
                    e.Graphics.DrawArc(pGhost, x - r, y - r, r * 2, r * 2, 330, 60)
                Case 1 'Y
                    r0 = 90 * (PI / 180)
                    x1 = r * Math.Cos(r0) + x
                    y1 = -1 * r * Math.Sin(r0) + y
                    e.Graphics.DrawLine(pGhost, x1, y1, x, y)
                    r0 = 30 * (PI / 180)
                    x1 = r * Math.Cos(r0) + x
                    y1 = -1 * r * Math.Sin(r0) + y
                    e.Graphics.DrawLine(pGhost, x1, y1, x, y)
                    e.Graphics.DrawArc(pGhost, x - r, y - r, r * 2, r * 2, 270, 60)
                Case 2 'G
                    r0 = 150 * (PI / 180)
                    x1 = r * Math.Cos(r0) + x
                    y1 = -1 * r * Math.Sin(r0) + y
                    e.Graphics.DrawLine(pGhost, x1, y1, x, y)
                    r0 = 90 * (PI / 180)
                    x1 = r * Math.Cos(r0) + x
                    y1 = -1 * r * Math.Sin(r0) + y
                    e.Graphics.DrawLine(pGhost, x1, y1, x, y)
                    e.Graphics.DrawArc(pGhost, x - r, y - r, r * 2, r * 2, 210, 60)
                Case 3 'C
                    r0 = 210 * (PI / 180)
                    x1 = r * Math.Cos(r0) + x
                    y1 = -1 * r * Math.Sin(r0) + y
                    e.Graphics.DrawLine(pGhost, x1, y1, x, y)
                    r0 = 150 * (PI / 180)
                    x1 = r * Math.Cos(r0) + x
                    y1 = -1 * r * Math.Sin(r0) + y
                    e.Graphics.DrawLine(pGhost, x1, y1, x, y)
                    e.Graphics.DrawArc(pGhost, x - r, y - r, r * 2, r * 2, 150, 60)
                Case 4 'B
                    r0 = 270 * (PI / 180)
                    x1 = r * Math.Cos(r0) + x
                    y1 = -1 * r * Math.Sin(r0) + y
                    e.Graphics.DrawLine(pGhost, x1, y1, x, y)
                    r0 = 210 * (PI / 180)
                    x1 = r * Math.Cos(r0) + x
                    y1 = -1 * r * Math.Sin(r0) + y
                    e.Graphics.DrawLine(pGhost, x1, y1, x, y)
                    e.Graphics.DrawArc(pGhost, x - r, y - r, r * 2, r * 2, 90, 60)
                Case 5 'M
                    r0 = 330 * (PI / 180)
                    x1 = r * Math.Cos(r0) + x
                    y1 = -1 * r * Math.Sin(r0) + y
                    e.Graphics.DrawLine(pGhost, x1, y1, x, y)
                    r0 = 270 * (PI / 180)
                    x1 = r * Math.Cos(r0) + x
                    y1 = -1 * r * Math.Sin(r0) + y
                    e.Graphics.DrawLine(pGhost, x1, y1, x, y)
                    e.Graphics.DrawArc(pGhost, x - r, y - r, r * 2, r * 2, 30, 60)
            End Select
            ' After the arrow is drawn, x1,y1 hold the rim point at the sector's center hue.
            ' Label1-4 are placed at fixed offsets from it: Label1 and Label3 relative to
            ' PictureBox1, Label2 and Label4 relative to PictureBox2. The size of whichever box is
            ' being painted sets that point.
            If RadioButton1.Checked = True Then
                r0 = 30 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaFrame, x1, y1, x, y)
                r0 = 330 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaFrame, x1, y1, x, y)
                e.Graphics.DrawArc(pAreaSelect, x - r, y - r, r * 2, r * 2, 330, 60)
                r0 = 0 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaSelect, x1, y1, x, y)
                Label1.Location = New System.Drawing.Point(PictureBox1.Location.X + x1, PictureBox1.Location.Y + y1 + 30)
                Label2.Location = New System.Drawing.Point(PictureBox2.Location.X + x1, PictureBox2.Location.Y + y1 + 30)
                Label3.Location = New System.Drawing.Point(PictureBox1.Location.X + x1 - 90, PictureBox1.Location.Y + y1 - 15)
                Label4.Location = New System.Drawing.Point(PictureBox2.Location.X + x1 - 90, PictureBox2.Location.Y + y1 - 15)
            ElseIf RadioButton2.Checked = True Then
                r0 = 90 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaFrame, x1, y1, x, y)
                r0 = 30 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaFrame, x1, y1, x, y)
                e.Graphics.DrawArc(pAreaSelect, x - r, y - r, r * 2, r * 2, 270, 60)
                r0 = 60 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaSelect, x1, y1, x, y)
                Label1.Location = New System.Drawing.Point(PictureBox1.Location.X + x1 + 30, PictureBox1.Location.Y + y1 + 10)
                Label2.Location = New System.Drawing.Point(PictureBox2.Location.X + x1 + 30, PictureBox2.Location.Y + y1 + 10)
                Label3.Location = New System.Drawing.Point(PictureBox1.Location.X + x1 - 30, PictureBox1.Location.Y + y1 + 60)
                Label4.Location = New System.Drawing.Point(PictureBox2.Location.X + x1 - 30, PictureBox2.Location.Y + y1 + 60)
            ElseIf RadioButton3.Checked = True Then
                r0 = 150 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaFrame, x1, y1, x, y)
                r0 = 90 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaFrame, x1, y1, x, y)
                e.Graphics.DrawArc(pAreaSelect, x - r, y - r, r * 2, r * 2, 210, 60)
                r0 = 120 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaSelect, x1, y1, x, y)
                Label1.Location = New System.Drawing.Point(PictureBox1.Location.X + x1 - 60, PictureBox1.Location.Y + y1 + 10)
                Label2.Location = New System.Drawing.Point(PictureBox2.Location.X + x1 - 60, PictureBox2.Location.Y + y1 + 10)
                Label3.Location = New System.Drawing.Point(PictureBox1.Location.X + x1 - 30, PictureBox1.Location.Y + y1 + 60)
                Label4.Location = New System.Drawing.Point(PictureBox2.Location.X + x1 - 30, PictureBox2.Location.Y + y1 + 60)
            ElseIf RadioButton4.Checked = True Then
                r0 = 210 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaFrame, x1, y1, x, y)
                r0 = 150 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaFrame, x1, y1, x, y)
                e.Graphics.DrawArc(pAreaSelect, x - r, y - r, r * 2, r * 2, 150, 60)
                r0 = 180 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaSelect, x1, y1, x, y)
                Label1.Location = New System.Drawing.Point(PictureBox1.Location.X + x1 - 30, PictureBox1.Location.Y + y1 + 30)
                Label2.Location = New System.Drawing.Point(PictureBox2.Location.X + x1 - 30, PictureBox2.Location.Y + y1 + 30)
                Label3.Location = New System.Drawing.Point(PictureBox1.Location.X + x1 + 30, PictureBox1.Location.Y + y1 - 15)
                Label4.Location = New System.Drawing.Point(PictureBox2.Location.X + x1 + 30, PictureBox2.Location.Y + y1 - 15)
            ElseIf RadioButton5.Checked = True Then
                r0 = 270 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaFrame, x1, y1, x, y)
                r0 = 210 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaFrame, x1, y1, x, y)
                e.Graphics.DrawArc(pAreaSelect, x - r, y - r, r * 2, r * 2, 90, 60)
                r0 = 240 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaSelect, x1, y1, x, y)
                Label1.Location = New System.Drawing.Point(PictureBox1.Location.X + x1 - 60, PictureBox1.Location.Y + y1 - 20)
                Label2.Location = New System.Drawing.Point(PictureBox2.Location.X + x1 - 60, PictureBox2.Location.Y + y1 - 20)
                Label3.Location = New System.Drawing.Point(PictureBox1.Location.X + x1 + 20, PictureBox1.Location.Y + y1 - 30)
                Label4.Location = New System.Drawing.Point(PictureBox2.Location.X + x1 + 20, PictureBox2.Location.Y + y1 - 30)
            ElseIf RadioButton6.Checked = True Then
                r0 = 330 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaFrame, x1, y1, x, y)
                r0 = 270 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaFrame, x1, y1, x, y)
                e.Graphics.DrawArc(pAreaSelect, x - r, y - r, r * 2, r * 2, 30, 60)
                r0 = 300 * (PI / 180)
                x1 = r * Math.Cos(r0) + x
                y1 = -1 * r * Math.Sin(r0) + y
                e.Graphics.DrawLine(pAreaSelect, x1, y1, x, y)
                Label1.Location = New System.Drawing.Point(PictureBox1.Location.X + x1 + 30, PictureBox1.Location.Y + y1 - 20)
                Label2.Location = New System.Drawing.Point(PictureBox2.Location.X + x1 + 30, PictureBox2.Location.Y + y1 - 20)
                Label3.Location = New System.Drawing.Point(PictureBox1.Location.X + x1 - 30, PictureBox1.Location.Y + y1 - 70)
                Label4.Location = New System.Drawing.Point(PictureBox2.Location.X + x1 - 30, PictureBox2.Location.Y + y1 - 70)
            End If
            ' Pens are created on every paint, so they are released before returning.
            pAreaFrame.Dispose()
            pAreaSelect.Dispose()
            pGhost.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Exceptions while painting are ignored, leaving the plain wheel bitmap visible.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        Try
            drawArea(PictureBox1.Width, PictureBox1.Height, e)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox2_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        Try
            drawArea(PictureBox2.Width, PictureBox2.Height, e)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Closes without writing anything back; values already sent stay on the device.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Scroll covers user drags only. Code that sets Value must call TrackBar15_Changed itself, as
    ''' setHSV does.
    ''' </summary>
    Private Sub TrackBar15_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar15.Scroll
        TrackBar15_Changed()
    End Sub
    ''' <summary>
    ''' Shows the hue in TextBox16 and sends it, formatted by Form1.cHex, for the checked sector
    ''' only. With no radio button checked, nothing is sent.
    ''' </summary>
    Public Sub TrackBar15_Changed()
        TextBox16.Text = TrackBar15.Value
        If RadioButton1.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Red Hue", Form1.cHex(TrackBar15.Value)))
        ElseIf RadioButton2.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Yellow Hue", Form1.cHex(TrackBar15.Value)))
        ElseIf RadioButton3.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Green Hue", Form1.cHex(TrackBar15.Value)))
        ElseIf RadioButton4.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Cyan Hue", Form1.cHex(TrackBar15.Value)))
        ElseIf RadioButton5.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Blue Hue", Form1.cHex(TrackBar15.Value)))
        ElseIf RadioButton6.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Magenta Hue", Form1.cHex(TrackBar15.Value)))
        End If
    End Sub

    Private Sub TrackBar16_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar16.Scroll
        TrackBar16_Changed()
    End Sub
    ''' <summary>
    ''' Same as TrackBar15_Changed, for saturation and TextBox17.
    ''' </summary>
    Public Sub TrackBar16_Changed()
        TextBox17.Text = TrackBar16.Value
        If RadioButton1.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Red Saturation", Form1.cHex(TrackBar16.Value)))
        ElseIf RadioButton2.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Yellow Saturation", Form1.cHex(TrackBar16.Value)))
        ElseIf RadioButton3.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Green Saturation", Form1.cHex(TrackBar16.Value)))
        ElseIf RadioButton4.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Cyan Saturation", Form1.cHex(TrackBar16.Value)))
        ElseIf RadioButton5.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Blue Saturation", Form1.cHex(TrackBar16.Value)))
        ElseIf RadioButton6.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Magenta Saturation", Form1.cHex(TrackBar16.Value)))
        End If
    End Sub

    Private Sub TrackBar17_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar17.Scroll
        TrackBar17_Changed()
    End Sub
    ''' <summary>
    ''' Same as TrackBar15_Changed, for brightness and TextBox18.
    ''' </summary>
    Public Sub TrackBar17_Changed()
        TextBox18.Text = TrackBar17.Value
        If RadioButton1.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Red Brightness", Form1.cHex(TrackBar17.Value)))
        ElseIf RadioButton2.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Yellow Brightness", Form1.cHex(TrackBar17.Value)))
        ElseIf RadioButton3.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Green Brightness", Form1.cHex(TrackBar17.Value)))
        ElseIf RadioButton4.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Cyan Brightness", Form1.cHex(TrackBar17.Value)))
        ElseIf RadioButton5.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Blue Brightness", Form1.cHex(TrackBar17.Value)))
        ElseIf RadioButton6.Checked = True Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Magenta Brightness", Form1.cHex(TrackBar17.Value)))
        End If
    End Sub


    ''' <summary>
    ''' When Load succeeded, writes back the switch state and all eighteen recorded values,
    ''' including sectors never touched, then closes in either case.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        If errOpen = False Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("Color Correction", preColCor))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Red Hue", Form1.cHex(preHR)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Yellow Hue", Form1.cHex(preHY)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Green Hue", Form1.cHex(preHG)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Cyan Hue", Form1.cHex(preHC)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Blue Hue", Form1.cHex(preHB)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Magenta Hue", Form1.cHex(preHM)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Red Saturation", Form1.cHex(preSR)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Yellow Saturation", Form1.cHex(preSY)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Green Saturation", Form1.cHex(preSG)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Cyan Saturation", Form1.cHex(preSC)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Blue Saturation", Form1.cHex(preSB)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Magenta Saturation", Form1.cHex(preSM)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Red Brightness", Form1.cHex(preVR)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Yellow Brightness", Form1.cHex(preVY)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Green Brightness", Form1.cHex(preVG)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Cyan Brightness", Form1.cHex(preVC)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Blue Brightness", Form1.cHex(preVB)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Magenta Brightness", Form1.cHex(preVM)))
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets all eighteen values to 0 but leaves the correction switch on. It then selects red and
    ''' calls setHSV(0,0,0) so the bars show zeros; that call sends red's three zeros again and runs
    ''' even when errOpen is set.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If errOpen = False Then
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Red Hue", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Yellow Hue", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Green Hue", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Cyan Hue", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Blue Hue", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Magenta Hue", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Red Saturation", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Yellow Saturation", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Green Saturation", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Cyan Saturation", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Blue Saturation", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Magenta Saturation", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Red Brightness", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Yellow Brightness", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Green Brightness", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Cyan Brightness", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Blue Brightness", Form1.cHex(0)))
            Form1.SDCPsendPJ(Form1.getSDCPcmd("ColCor Magenta Brightness", Form1.cHex(0)))
        End If
        p1p2Refresh()
        ' If red was not already checked, its handler first reads red back from the device before
        ' setHSV overwrites the display.
        RadioButton1.Checked = True
        setHSV(0, 0, 0)

    End Sub
    ''' <summary>
    ''' Refresh repaints immediately, re-running drawArea for both wheels through their Paint
    ''' handlers.
    ''' </summary>
    Private Sub p1p2Refresh()
        PictureBox1.Refresh()
        PictureBox2.Refresh()
    End Sub

    ''' <summary>
    ''' Label1-4 belong to the overlay, so they are shown only while it is on. The refresh adds or
    ''' removes the drawn overlay to match.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If formLoad = True Then
            p1p2Refresh()
            If CheckBox1.Checked = True Then
                Label1.Visible = True
                Label2.Visible = True
                Label3.Visible = True
                Label4.Visible = True
            Else
                Label1.Visible = False
                Label2.Visible = False
                Label3.Visible = False
                Label4.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Selects the sector whose angle range contains the click, using drawHSV's angle convention.
    ''' Only the angle counts, so a click outside the wheel's circle still selects. Example on a
    ''' 200x200 box: click (150,50) gives dx 50 and dy 50, an angle of 45, so yellow. Ranges after
    ''' rounding: R -30 to 29, Y 30-89, G 90-149, C 150-180 and -180 to -151, B -150 to -91, M -90
    ''' to -31.
    ''' </summary>
    Private Sub setMouse(width As Integer, height As Integer, e As System.Windows.Forms.MouseEventArgs)
        '座標の角度算出
        Dim r0 As Integer = Math.Atan2(-(e.Y - height / 2), e.X - width / 2) * (180 / PI)

        Dim pAreaFrame As New Pen(Color.FromArgb(255, Color.White), 2)
        pAreaFrame.DashStyle = Drawing2D.DashStyle.Dash

        Dim pAreaSelect As New Pen(Color.FromArgb(255, Color.White), 5)
        pAreaSelect.EndCap = Drawing2D.LineCap.ArrowAnchor
        pAreaSelect.StartCap = Drawing2D.LineCap.ArrowAnchor

        If (r0 >= 0 And r0 < 30) Or (r0 <= 0 And r0 >= -30) Then 'R
            ' Setting Checked raises CheckedChanged, which reads and displays the sector. Clicking
            ' the already selected sector raises nothing.
            RadioButton1.Checked = True
        ElseIf r0 >= 30 And r0 < 90 Then 'Y
            RadioButton2.Checked = True
        ElseIf r0 >= 90 And r0 < 150 Then 'G
            RadioButton3.Checked = True
        ElseIf (r0 >= 150 And r0 <= 180) Or (r0 < -150 And r0 >= -180) Then 'C
            RadioButton4.Checked = True
        ElseIf r0 >= -150 And r0 < -90 Then 'B
            RadioButton5.Checked = True
        ElseIf r0 >= -90 And r0 < -30 Then 'M
            RadioButton6.Checked = True
        End If

    End Sub
    ''' <summary>
    ''' Uses the same angle-to-sector map as setMouse but only records index 0-5 for the hover
    ''' outline; it changes no selection and sends nothing.
    ''' </summary>
    Private Sub setGhostArea(Width As Integer, Height As Integer, e As System.Windows.Forms.MouseEventArgs)
        '座標の角度算出
        Dim r0 As Integer = Math.Atan2(-(e.Y - Height / 2), e.X - Width / 2) * (180 / PI)

        If (r0 >= 0 And r0 < 30) Or (r0 <= 0 And r0 >= -30) Then 'R
            ghostArea = 0
        ElseIf r0 >= 30 And r0 < 90 Then 'Y
            ghostArea = 1
        ElseIf r0 >= 90 And r0 < 150 Then 'G
            ghostArea = 2
        ElseIf (r0 >= 150 And r0 <= 180) Or (r0 < -150 And r0 >= -180) Then 'C
            ghostArea = 3
        ElseIf r0 >= -150 And r0 < -90 Then 'B
            ghostArea = 4
        ElseIf r0 >= -90 And r0 < -30 Then 'M
            ghostArea = 5
        Else
            ghostArea = 0
        End If
        ' Repaints only when the pointer enters a different sector, not on every mouse move.
        If ghostArea <> preArea Then
            preArea = ghostArea
            p1p2Refresh()
        End If

    End Sub

    Private Sub PictureBox1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        setMouse(PictureBox1.Width, PictureBox1.Height, e)
    End Sub

    Private Sub PictureBox2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        setMouse(PictureBox2.Width, PictureBox2.Height, e)
    End Sub

    Private Sub PictureBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        setGhostArea(PictureBox1.Width, PictureBox1.Height, e)
    End Sub

    Private Sub PictureBox2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        setGhostArea(PictureBox2.Width, PictureBox2.Height, e)
    End Sub

    ''' <summary>
    ''' 6 removes the hover outline. Setting preArea to 6 as well means the next MouseMove into any
    ''' sector differs from it and repaints.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox1.MouseLeave
        ghostArea = 6
        preArea = 6
        p1p2Refresh()
    End Sub

    ''' <summary>
    ''' Same reset as PictureBox1_MouseLeave, so leaving either wheel clears the hover outline on
    ''' both.
    ''' </summary>
    Private Sub PictureBox2_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox2.MouseLeave
        ghostArea = 6
        preArea = 6
        p1p2Refresh()
    End Sub

End Class
