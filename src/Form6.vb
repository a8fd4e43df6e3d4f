''' <summary>
''' Provides an interactive editor for a 64-point tone curve per colour channel (Red, Green, Blue
''' and a combined ALL curve) drawn in PictureBox1, and exchanges those curves with a device through
''' Form1.SDCPsendPJ. Mouse and arrow-key input edit the working array Y_gam in one of three modes
''' chosen by Form16's radio buttons: nine draggable handles joined by straight segments,
''' single-point nudging, or a cubic curve through one dragged point. Each repaint copies Y_gam into
''' the channel array named in Form16.ComboBox2, so edits reach Y_gam_R/G/B/W only after PictureBox1
''' is refreshed, and Transmit must follow that refresh. Transmit, Receive, saveGcms and openGcms
''' convert between pixel Y and 0–1023 values, and send or parse checksummed frames built from
''' space-separated hex bytes.
''' </summary>
Public Class Form6

    Private backLineNum As Integer = 19
    ''' <summary>
    ''' Last point index: curves use points 0 to 63, 64 values that the device exchanges as four
    ''' blocks of 16.
    ''' </summary>
    Private Point_num As Integer = 63
    Private Point_num_d As Double = 63.0#
    ''' <summary>
    ''' X pixel position of each point, fixed after Draw_GAMMA_Init. Y_gam is the working curve
    ''' being edited, in pixel Y where 0 is the top (highest output) and PictureBox1.Height is the
    ''' bottom.
    ''' </summary>
    Private X_gam(64) As Integer
    Private Y_gam(64) As Integer
    ''' <summary>
    ''' Stored curve per channel in the same pixel units, with W holding the ALL curve. Gamma_Paint
    ''' writes Y_gam into the selected channel on each repaint, and Transmit and saveGcms read these
    ''' arrays.
    ''' </summary>
    Public Y_gam_R(64) As Integer
    Public Y_gam_G(64) As Integer
    Public Y_gam_B(64) As Integer
    Public Y_gam_W(64) As Integer
    ''' <summary>
    ''' Four-digit "HH LL" hex text per point, built by nrmData.
    ''' </summary>
    Private Y_gam_data(64) As String
    ''' <summary>
    ''' mouseEnt tracks whether the pointer is over PictureBox1. mouseClik is true from a MouseDown
    ''' inside it until the next MouseUp, and makes MouseMove keep editing.
    ''' </summary>
    Private mouseEnt As Boolean
    Private mouseClik As Boolean
    ''' <summary>
    ''' Point indices of the 11 handles used in handle mode. Entries 0 and 10 are the fixed ends;
    ''' only 1 to 9 can be selected or dragged.
    ''' </summary>
    Private pt10() As Integer = {0, 6, 12, 19, 25, 31, 38, 44, 50, 57, 63}
    ''' <summary>
    ''' Selected handle (handle mode, 1 to 9) or selected point (point mode, 1 to 62). A value of 0
    ''' means nothing is selected and blocks edits.
    ''' </summary>
    Public pt_i As Integer
    ''' <summary>
    ''' Last selection set by hovering in handle mode or by the arrow keys. Left and Right step from
    ''' this value rather than from pt_i, which hovering can reset to 0.
    ''' </summary>
    Public pre_pt_i As Integer
    ''' <summary>
    ''' Polyline rebuilt by Gamma_Paint immediately before each DrawLines call.
    ''' </summary>
    Private ps_curve() As Point
    ''' <summary>
    ''' Channel whose data Y_gam holds as far as Gamma_Paint knows. When ComboBox2 shows a different
    ''' name, the next paint reloads Y_gam.
    ''' </summary>
    Public preCol As String = "Red"
    ''' <summary>
    ''' Frame prefix placed before every command sent from this form.
    ''' </summary>
    Public SDCP_H_C As String
    ''' <summary>
    ''' Result of the last SDCP_Check_Sum call, two hex digits. Callers read it right after
    ''' computing it, so each frame gets its own checksum.
    ''' </summary>
    Public SDCP_chech_sum As String
    ''' <summary>
    ''' Raw 0–1023 values of one channel. getGamData fills them 16 at a time and copyData2gam
    ''' consumes them.
    ''' </summary>
    Private rData(64) As Integer
    ''' <summary>
    ''' Four space-separated strings of 16 "HH LL" values each: wData(k) covers points 16k to
    ''' 16k+15.
    ''' </summary>
    Private wData(4) As String
    ''' <summary>
    ''' When non-zero, this is the only handle that hovering or Up/Down can select in handle mode,
    ''' and it is also drawn orange.
    ''' </summary>
    Public adjPoint As Integer

    Private Sub Form6_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The prefix must be set before anything is sent, since every frame builder concatenates
        ' it.
        SDCP_H_C = "02 0a 53 4f 4e 59"
        Draw_GAMMA_Init()
    End Sub

    ''' <summary>
    ''' Resets X_gam, Y_gam and all four channel arrays to a straight diagonal from bottom-left to
    ''' top-right. In a 630×630 box, point 1 is at (10, 620) and point 63 at (630, 0).
    ''' </summary>
    Sub Draw_GAMMA_Init()
        Dim w, h As Integer
        w = PictureBox1.Width
        h = PictureBox1.Height


        For i = 0 To Point_num
            X_gam(i) = w / Point_num_d * i
            Y_gam(i) = h - i / Point_num_d * h
            Y_gam_W(i) = Y_gam(i)
            Y_gam_R(i) = Y_gam(i)
            Y_gam_G(i) = Y_gam(i)
            Y_gam_B(i) = Y_gam(i)
        Next
    End Sub


    ''' <summary>
    ''' Draws the grid as thin lines at i × width / 20, then draws every fifth one again with a
    ''' 2-pixel pen. For a width of 600 the spacing is 30, and the heavy lines fall at 0, 150, 300
    ''' and 450.
    ''' </summary>
    Private Sub drawGamBack(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim posiW As Integer
        Dim w As Integer
        Dim h As Integer
        Dim myPen As New Pen(Color.DimGray, 2)
        Dim myPen2 As New Pen(Color.DimGray, 1)
        w = PictureBox1.Width
        h = PictureBox1.Height
        For i = 0 To backLineNum
            posiW = i * w / (backLineNum + 1)
            e.Graphics.DrawLine(myPen2, 0, posiW, w, posiW)
            e.Graphics.DrawLine(myPen2, posiW, 0, posiW, h)
        Next

        For i = 0 To backLineNum Step 5
            posiW = i * w / (backLineNum + 1)
            e.Graphics.DrawLine(myPen, 0, posiW, w, posiW)
            e.Graphics.DrawLine(myPen, posiW, 0, posiW, h)
        Next
        myPen.Dispose()
        myPen2.Dispose()
    End Sub

    ''' <summary>
    ''' Picks the pen colour from the name, white for ALL or any other text. Gamma_Paint then
    ''' rebuilds ps_curve for that channel before it is drawn.
    ''' </summary>
    Private Sub drawGam(ByVal col As String, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim myPen As New Pen(Color.White, 2)

        Select Case col
            Case "Red"
                myPen.Color = Color.Red
            Case "Green"
                myPen.Color = Color.Green
            Case "Blue"
                myPen.Color = Color.Blue
        End Select

        Gamma_Paint(col)

        e.Graphics.DrawLines(myPen, ps_curve)
        myPen.Dispose()
    End Sub


    ''' <summary>
    ''' Marks editable points as short horizontal strokes starting at each point. Handle mode marks
    ''' handles pt10(1..9) with an 8-pixel pen, point mode marks points 1 to 62 with a 4-pixel pen,
    ''' and the third mode marks nothing. The hovered point and adjPoint are orange. The marks use
    ''' Y_gam, so they follow the channel loaded by the preceding drawGam calls.
    ''' </summary>
    Private Sub drawDot(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim myPen As Pen
        Dim w As Integer = 8
        myPen = New Pen(Color.White, w)

        If Form16.RadioButton2.Checked Then
            For i = 1 To 9
                If i = pt_i Or i = adjPoint Then
                    myPen.Color = Color.Orange
                Else
                    myPen.Color = Color.White
                End If
                e.Graphics.DrawLine(myPen, X_gam(pt10(i)), Y_gam(pt10(i)), X_gam(pt10(i)) + w, Y_gam(pt10(i)))
            Next
        ElseIf Form16.RadioButton3.Checked Then
            myPen.Width = 4
            w = myPen.Width

            For i = 1 To Point_num - 1
                If i = pt_i Then
                    myPen.Color = Color.Orange
                Else
                    myPen.Color = Color.White
                End If
                e.Graphics.DrawLine(myPen, X_gam(i), Y_gam(i), X_gam(i) + w, Y_gam(i))
            Next
        Else
            ' nothing
        End If
        myPen.Dispose()
    End Sub

    ''' <summary>
    ''' Each paint also commits edits, because drawing the channel named in ComboBox2 copies Y_gam
    ''' into that channel's array. The three channels are drawn first, and the selected one again
    ''' last so it ends up on top. In ALL mode only the white curve is drawn. While
    ''' Form1.GamControlEn is false, only the grid is drawn.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        drawGamBack(e)
        If Form1.GamControlEn = True Then
            If Form16.ComboBox2.Text = "ALL" Then
                drawGam("ALL", e)
            Else
                drawGam("Blue", e)
                drawGam("Green", e)
                drawGam("Red", e)
                drawGam(Form16.ComboBox2.Text, e)

            End If
            drawDot(e)
        End If
    End Sub

    ''' <summary>
    ''' For the channel selected in ComboBox2, writes Y_gam back into its array; ALL overwrites W,
    ''' R, G and B together. Other channels are only read. The points for DrawLines always come from
    ''' a copy of the chosen channel's array.
    ''' </summary>
    Private Sub Gamma_Paint(ByVal col As String)
        Dim tempY_gam(64) As Integer

        ' After a channel switch, Y_gam is reloaded on each call until the call for the selected
        ' channel records preCol. Example, switching Red to Green: the Blue call loads Blue into
        ' Y_gam, the Green call reloads Green and sets preCol, and the later Red call leaves Y_gam
        ' alone.
        If preCol <> Form16.ComboBox2.Text Then
            Select Case col
                Case "Red"
                    Y_gam = Y_gam_R.Clone
                Case "Green"
                    Y_gam = Y_gam_G.Clone
                Case "Blue"
                    Y_gam = Y_gam_B.Clone
                Case Else
                    Y_gam = Y_gam_W.Clone
            End Select
            If col = Form16.ComboBox2.Text Then
                preCol = Form16.ComboBox2.Text
            End If
        End If
        If col = Form16.ComboBox2.Text Then
            Select Case col
                Case "Red"
                    Y_gam_R = Y_gam.Clone
                    tempY_gam = Y_gam_R.Clone
                Case "Green"
                    Y_gam_G = Y_gam.Clone
                    tempY_gam = Y_gam_G.Clone
                Case "Blue"
                    Y_gam_B = Y_gam.Clone
                    tempY_gam = Y_gam_B.Clone
                ' ALL writes the combined curve into every channel, replacing separate R, G and B
                ' curves.
                Case Else
                    Y_gam_W = Y_gam.Clone
                    Y_gam_R = Y_gam.Clone
                    Y_gam_G = Y_gam.Clone
                    Y_gam_B = Y_gam.Clone
                    tempY_gam = Y_gam_W.Clone
            End Select
        Else
            Select Case col
                Case "Red"
                    tempY_gam = Y_gam_R.Clone
                Case "Green"
                    tempY_gam = Y_gam_G.Clone
                Case "Blue"
                    tempY_gam = Y_gam_B.Clone
                Case Else
                    tempY_gam = Y_gam_W.Clone
            End Select
        End If

        ' One point per index 0 to 63, pairing the fixed X with the chosen channel's Y.
        ps_curve = New Point() {New Point(X_gam(0), tempY_gam(0)), New Point(X_gam(1), tempY_gam(1)), _
    New Point(X_gam(2), tempY_gam(2)), New Point(X_gam(3), tempY_gam(3)), _
    New Point(X_gam(4), tempY_gam(4)), New Point(X_gam(5), tempY_gam(5)), _
    New Point(X_gam(6), tempY_gam(6)), New Point(X_gam(7), tempY_gam(7)), _
    New Point(X_gam(8), tempY_gam(8)), New Point(X_gam(9), tempY_gam(9)), _
    New Point(X_gam(10), tempY_gam(10)), New Point(X_gam(11), tempY_gam(11)), _
    New Point(X_gam(12), tempY_gam(12)), New Point(X_gam(13), tempY_gam(13)), _
    New Point(X_gam(14), tempY_gam(14)), New Point(X_gam(15), tempY_gam(15)), _
    New Point(X_gam(16), tempY_gam(16)), New Point(X_gam(17), tempY_gam(17)), _
    New Point(X_gam(18), tempY_gam(18)), New Point(X_gam(19), tempY_gam(19)), _
    New Point(X_gam(20), tempY_gam(20)), New Point(X_gam(21), tempY_gam(21)), _
    New Point(X_gam(22), tempY_gam(22)), New Point(X_gam(23), tempY_gam(23)), _
    New Point(X_gam(24), tempY_gam(24)), New Point(X_gam(25), tempY_gam(25)), _
    New Point(X_gam(26), tempY_gam(26)), New Point(X_gam(27), tempY_gam(27)), _
    New Point(X_gam(28), tempY_gam(28)), New Point(X_gam(29), tempY_gam(29)), _
    New Point(X_gam(30), tempY_gam(30)), New Point(X_gam(31), tempY_gam(31)), _
    New Point(X_gam(32), tempY_gam(32)), New Point(X_gam(33), tempY_gam(33)), _
    New Point(X_gam(34), tempY_gam(34)), New Point(X_gam(35), tempY_gam(35)), _
    New Point(X_gam(36), tempY_gam(36)), New Point(X_gam(37), tempY_gam(37)), _
    New Point(X_gam(38), tempY_gam(38)), New Point(X_gam(39), tempY_gam(39)), _
    New Point(X_gam(40), tempY_gam(40)), New Point(X_gam(41), tempY_gam(41)), _
    New Point(X_gam(42), tempY_gam(42)), New Point(X_gam(43), tempY_gam(43)), _
    New Point(X_gam(44), tempY_gam(44)), New Point(X_gam(45), tempY_gam(45)), _
    New Point(X_gam(46), tempY_gam(46)), New Point(X_gam(47), tempY_gam(47)), _
    New Point(X_gam(48), tempY_gam(48)), New Point(X_gam(49), tempY_gam(49)), _
    New Point(X_gam(50), tempY_gam(50)), New Point(X_gam(51), tempY_gam(51)), _
    New Point(X_gam(52), tempY_gam(52)), New Point(X_gam(53), tempY_gam(53)), _
    New Point(X_gam(54), tempY_gam(54)), New Point(X_gam(55), tempY_gam(55)), _
    New Point(X_gam(56), tempY_gam(56)), New Point(X_gam(57), tempY_gam(57)), _
    New Point(X_gam(58), tempY_gam(58)), New Point(X_gam(59), tempY_gam(59)), _
    New Point(X_gam(60), tempY_gam(60)), New Point(X_gam(61), tempY_gam(61)), _
    New Point(X_gam(62), tempY_gam(62)), New Point(X_gam(63), tempY_gam(63))}
    End Sub

    ''' <summary>
    ''' Third mode: reshapes the whole curve as two cubic pieces through (0,0), point gam_j at the
    ''' clamped pointer height, and (1,1). Coordinates are normalised to the box, with Y flipped so
    ''' 0 is the bottom. e_y is first limited to a band that depends on the point's X position d0.
    ''' The cubics are then evaluated at every point and written into Y_gam in pixels, clamped to
    ''' 0..h.
    ''' </summary>
    Private Sub Interpolate_Curve3(ByVal e_x As Integer, ByVal e_y As Integer, ByVal gam_j As Integer)
        Dim w, h As Integer
        Dim d0 As Integer
        Dim d1 As Double
        Dim x0, y0 As Double
        Dim x1, y1 As Double
        Dim xm1, ym1 As Double
        Dim a02, a12 As Double
        Dim a01, a11 As Double
        Dim a00, a10 As Double
        Dim a11m, a01m As Double
        Dim a, b As Double
        Dim c As Double
        Dim h10, h21 As Double
        w = PictureBox1.Width
        h = PictureBox1.Height

        ' The band for e_y is between h − 2·d0 and h − 0.5·d0 in the first third, between 0.5·h −
        ' 0.5·d0 and h − 0.5·d0 in the middle third, and between 0.5·h − 0.5·d0 and 2·h − 2·d0 in
        ' the last third. Example with h = 630 and d0 = 100: e_y is kept between 430 and 580.
        d0 = gam_j * w / Point_num
        If d0 <= w / 3 Then
            If e_y >= -0.5 * d0 + h Then
                e_y = -0.5 * d0 + h
            ElseIf e_y <= -2 * d0 + h Then
                e_y = -2 * d0 + h
            End If
        ElseIf d0 <= 2 * w / 3 Then
            If e_y >= -0.5 * d0 + h Then
                e_y = -0.5 * d0 + h
            ElseIf e_y <= -0.5 * d0 + 0.5 * h Then
                e_y = -0.5 * d0 + 0.5 * h
            End If
        Else
            If e_y >= -2 * d0 + 2 * h Then
                e_y = -2 * d0 + 2 * h
            ElseIf e_y <= -0.5 * d0 + 0.5 * h Then
                e_y = -0.5 * d0 + 0.5 * h
            End If
        End If

        ' Index 0 is the fixed origin, so there is nothing to reshape. setDrawGam passes 0 when
        ' the pointer is left of point 1 or past point 63.
        If gam_j = 0 Then
            Return
        End If

        xm1 = 0
        ym1 = 0
        x0 = X_gam(gam_j) / w
        y0 = (h - e_y) / h
        x1 = 1.0
        y1 = 1.0

        h10 = x0 - xm1
        h21 = x1 - x0

        ' Guards the slope divisions against a zero-width segment.
        If h10 = 0 Then
            h10 = 0.00001
        End If
        If h21 = 0 Then
            h21 = 0.00001
        End If

        ' c acts as the second derivative at the dragged point, and both pieces fall to 0 there at
        ' their outer ends. Example: x0 = 0.5, y0 = 0.5 gives b = 0 and c = 0, a straight
        ' diagonal. y0 = 0.75 gives b = 6·(0.5 − 1.5) = −6, a = 1.75 and c ≈ −3.43, which bows the
        ' curve above the diagonal.
        b = 6.0 * ((y1 - y0) / h21 - (y0 - ym1) / h10)
        a = 4.0 * (h10 + h21) * h21 - h21 ^ 2
        c = 2.0 * h21 * b / a

        ' The right piece, in powers of (x − x0), starts at y0 with slope a11. Its second
        ' derivative falls linearly from c to 0 at x1.
        a12 = -c / 6.0 / (x1 - x0)
        a02 = c / 2.0
        a11 = ((y1 - y0) / (x1 - x0)) - ((x1 - x0) * 2.0 * c / 6.0)
        a01 = y0

        ' The left piece, in powers of x, is 0 at the origin and reaches y0 at x0. Its second
        ' derivative rises linearly from 0 to c at x0.
        a10 = c / 6.0 / (x0 - xm1)
        a00 = 0
        a11m = ((y0 - ym1) / (x0 - xm1)) - ((x0 - xm1) * c / 6.0)
        a01m = ym1

        ' Points from gam_j to 63 use the right piece, so the dragged point itself takes the
        ' clamped height.
        For i = gam_j To Point_num
            d1 = a12 * ((X_gam(i) / w - x0) ^ 3) + a02 * ((X_gam(i) / w - x0) ^ 2) + a11 * ((X_gam(i) / w - x0) ^ 1) + a01
            Y_gam(i) = h - h * d1
            If Y_gam(i) <= 0 Then
                Y_gam(i) = 0
            ElseIf Y_gam(i) >= h Then
                Y_gam(i) = h
            End If
        Next

        For i = 0 To gam_j - 1
            d1 = a10 * ((X_gam(i) / w - xm1) ^ 3) + a00 * ((X_gam(i) / w - xm1) ^ 2) + a11m * ((X_gam(i) / w - xm1) ^ 1) + a01m
            Y_gam(i) = h - h * d1
            If Y_gam(i) <= 0 Then
                Y_gam(i) = 0
            ElseIf Y_gam(i) >= h Then
                Y_gam(i) = h
            End If
        Next

    End Sub

    ''' <summary>
    ''' Handle mode: moves handle pt_i to pixel height e_y, kept between its neighbouring handles'
    ''' heights. The points between those neighbours are redrawn as two straight lines meeting at
    ''' the handle; the neighbours themselves are unchanged. pt_i must be 1 to 9. Example, 630-pixel
    ''' box on the initial diagonal with pt_i = 1: the neighbours are point 0 (0, 630) and point 12
    ''' (120, 510). Dragging to 560 sets point 6 to 560 and point 3 (x 30) to 630 − 70·30/60 = 595.
    ''' </summary>
    Private Sub Interpolate_Linear_10IRE(ByVal e_x As Integer, ByVal e_y As Integer)
        Dim d0, d1, d2 As Integer
        Dim y2, x2 As Integer
        Dim y_10 As Integer

        d0 = X_gam(pt10(pt_i - 1))
        d1 = Y_gam(pt10(pt_i - 1))

        x2 = X_gam(pt10(pt_i))
        y2 = e_y

        d2 = X_gam(pt10(pt_i + 1))
        y_10 = Y_gam(pt10(pt_i + 1))

        ' A larger pixel Y means lower output, so the left neighbour bounds the handle from below
        ' and the right neighbour from above.
        If y2 >= Y_gam(pt10(pt_i - 1)) Then
            y2 = Y_gam(pt10(pt_i - 1))
        ElseIf y2 <= Y_gam(pt10(pt_i + 1)) Then
            y2 = Y_gam(pt10(pt_i + 1))
        End If

        For i = pt10(pt_i - 1) + 1 To pt10(pt_i)
            Y_gam(i) = (d1 - y2) * X_gam(i) / (d0 - x2) + d1 - (d1 - y2) * d0 / (d0 - x2)
        Next

        For i = pt10(pt_i) + 1 To pt10(pt_i + 1) - 1
            Y_gam(i) = (y2 - y_10) * X_gam(i) / (x2 - d2) + y2 - (y2 - y_10) * x2 / (x2 - d2)
        Next
    End Sub


    ''' <summary>
    ''' Starts a drag only while the pointer is inside the box, and edits immediately at the click
    ''' position.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        If mouseEnt Then
            mouseClik = True
            setDrawGam(e)
        Else
            mouseClik = False
        End If
    End Sub

    ''' <summary>
    ''' Sends a pointer position to the current mode. Handle mode moves the hovered handle and point
    ''' mode sets the hovered point, both using the pt_i chosen by MouseMove. The third mode finds
    ''' the segment under the pointer and reshapes the curve around its left point. The final
    ''' refresh commits the edit into the channel arrays.
    ''' </summary>
    Private Sub setDrawGam(ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim i As Integer
        If Form16.RadioButton2.Checked Then
            If pt_i <> 0 Then
                Interpolate_Linear_10IRE(e.X, e.Y)
            End If

        ElseIf Form16.RadioButton3.Checked Then

            If pt_i <> 0 Then
                i = pt_i
                setY_gam(i, e.Y)
            End If

        Else
            ' k is chosen where X_gam(k) < e.X ≤ X_gam(k+1). With points 10 pixels apart, e.X = 25
            ' selects k = 2.
            For k = 1 To Point_num - 1
                If e.X > X_gam(k) And e.X <= X_gam(k + 1) Then
                    i = k
                End If
            Next
            Interpolate_Curve3(e.X, e.Y, i)

        End If

        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Sets point i to y, clamped between its neighbours' heights. End points 0 and 63 are never
    ''' changed. Example: with the right neighbour at 500 and the left at 520, y = 530 becomes 520
    ''' and y = 490 becomes 500.
    ''' </summary>
    Private Sub setY_gam(ByVal i As Integer, ByVal y As Integer)
        If i <= 0 Or i >= Point_num Then
            Return
        End If

        If y <= Y_gam(i + 1) Then
            Y_gam(i) = Y_gam(i + 1)
        ElseIf y >= Y_gam(i - 1) Then
            Y_gam(i) = Y_gam(i - 1)
        Else
            Y_gam(i) = y
        End If
    End Sub

    ''' <summary>
    ''' Updates the hover selection, repaints, and continues a drag while the button is held. In
    ''' handle mode the hit radius is a twentieth of the width (32 pixels for 640), and with
    ''' adjPoint set only that handle is tested. In point mode the radius is width / 128 (5 pixels
    ''' for 640). The ln flag stops later misses from clearing an earlier hit, so when several
    ''' points are in range the last one wins.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        Dim dot_l As Integer
        Dim ln As Boolean
        If mouseEnt Then
            If Form16.RadioButton2.Checked Then
                dot_l = PictureBox1.Width / 20

                If adjPoint = 0 Then
                    For i = 1 To 9
                        If ((X_gam(pt10(i)) - e.X) ^ 2 + (Y_gam(pt10(i)) - e.Y) ^ 2) ^ 0.5 < dot_l Then
                            pt_i = i
                            pre_pt_i = pt_i
                            ln = True
                        ElseIf Not ln Then
                            pt_i = 0
                        End If
                    Next
                Else
                    If ((X_gam(pt10(adjPoint)) - e.X) ^ 2 + (Y_gam(pt10(adjPoint)) - e.Y) ^ 2) ^ 0.5 < dot_l Then
                        pt_i = adjPoint
                        pre_pt_i = pt_i
                        ln = True
                    ElseIf Not ln Then
                        pt_i = 0
                    End If
                End If

            ElseIf Form16.RadioButton3.Checked Then

                dot_l = PictureBox1.Width / 128

                For i = 1 To Point_num - 1
                    If ((X_gam(i) - e.X) ^ 2 + (Y_gam(i) - e.Y) ^ 2) ^ 0.5 < dot_l Then
                        pt_i = i
                        ln = True
                    ElseIf Not ln Then
                        pt_i = 0
                    End If
                Next
            Else

            End If

            PictureBox1.Refresh()

            If mouseClik Then
                setDrawGam(e)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sends the curves when CheckBox2 is checked. The repaint in setDrawGam has already copied
    ''' Y_gam into the channel arrays that Transmit reads.
    ''' </summary>
    Private Sub PictureBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        If mouseClik And Form16.CheckBox2.Checked Then
            Transmit()
        End If
        mouseClik = False
    End Sub

    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        mouseEnt = True
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        mouseEnt = False
    End Sub

    ''' <summary>
    ''' Closing this form also closes Form16, whose controls hold the mode and channel settings used
    ''' here.
    ''' </summary>
    Private Sub Form6_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form16.Close()
    End Sub


    ''' <summary>
    ''' Left and Right move the selection one step from pre_pt_i, limited to handles 1 to 9 or
    ''' points 1 to 62. Up and Down nudge the selected point through setDrawGam_key. With adjPoint
    ''' set, Left and Right are ignored, and Up and Down first select adjPoint. The final refresh
    ''' commits any nudge into the channel arrays.
    ''' </summary>
    Private Sub Form6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If Form16.RadioButton2.Checked Then
            If adjPoint = 0 Then
                Select Case e.KeyCode
                    Case Keys.Left
                        pt_i = pre_pt_i - 1
                        If pt_i <= 1 Then pt_i = 1
                        pre_pt_i = pt_i
                    Case Keys.Right
                        pt_i = pre_pt_i + 1
                        If pt_i >= 9 Then pt_i = 9
                        pre_pt_i = pt_i
                    Case Keys.Up

                        setDrawGam_key(e)
                    Case Keys.Down

                        setDrawGam_key(e)
                End Select
            Else
                Select Case e.KeyCode

                    Case Keys.Up
                        pt_i = adjPoint
                        pre_pt_i = pt_i
                        setDrawGam_key(e)
                    Case Keys.Down
                        pt_i = adjPoint
                        pre_pt_i = pt_i
                        setDrawGam_key(e)
                End Select
            End If
        ElseIf Form16.RadioButton3.Checked Then
            Select Case e.KeyCode
                Case Keys.Left
                    pt_i = pre_pt_i - 1
                    If pt_i <= 1 Then pt_i = 1
                    pre_pt_i = pt_i
                Case Keys.Right
                    pt_i = pre_pt_i + 1
                    If pt_i >= Point_num - 1 Then pt_i = Point_num - 1
                    pre_pt_i = pt_i
                Case Keys.Up
                    setDrawGam_key(e)
                Case Keys.Down
                    setDrawGam_key(e)
            End Select

        Else

        End If
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Up lowers pixel Y by s_y, raising the output. Transmit runs after a repaint has copied the edit
    ''' into the channel arrays.
    ''' </summary>
    Private Sub setDrawGam_key(ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim I_gam As Integer
        Dim e_x As Integer
        Dim e_y As Integer
        Dim s_y As Integer
        s_y = 1
        If e.KeyCode <> Keys.Up And e.KeyCode <> Keys.Down Then
            Return
        End If
        e_x = I_gam * PictureBox1.Width / Point_num
        If Form16.RadioButton2.Checked Then

            If e.KeyCode = Keys.Up Then
                e_y = Y_gam(pt10(pt_i)) - s_y
            ElseIf e.KeyCode = Keys.Down Then
                e_y = Y_gam(pt10(pt_i)) + s_y

            End If

            If pt_i <> 0 Then
                Interpolate_Linear_10IRE(e_x, e_y)
            End If

        ElseIf Form16.RadioButton3.Checked Then
            If e.KeyCode = Keys.Up Then
                e_y = Y_gam(pt_i) - s_y
            ElseIf e.KeyCode = Keys.Down Then
                e_y = Y_gam(pt_i) + s_y

            End If

            If pt_i <> 0 Then
                I_gam = pt_i
                setY_gam(I_gam, e_y)
            End If
        Else

        End If
        ' Without CheckBox2, nothing is sent, and the nudge stays in Y_gam until KeyDown's refresh
        ' copies it.
        If Form16.CheckBox2.Checked Then
            PictureBox1.Refresh()
            Transmit()
        End If
    End Sub

    ''' <summary>
    ''' Takes space-separated two-digit hex bytes and counts them as (length + 1) / 3. It XORs every
    ''' byte after the first and keeps the low two hex digits. Example: "A5 01 02" has length 8, so
    ''' 3 bytes; 01 XOR 02 = 03, DecToHex gives "00 03", and SDCP_chech_sum becomes "03". Other
    ''' spacing shifts the Substring positions, so the input must keep this format.
    ''' </summary>
    Private Sub SDCP_Check_Sum(ByVal Command As String)
        Dim hexCommand As String
        Dim sum As Integer = 0
        Dim hexLength As Integer
        Dim i As Integer
        Dim H_len As Integer

        hexCommand = Command.Trim
        hexLength = hexCommand.Length
        H_len = (hexLength + 1) / 3
        Dim byteCommand(H_len - 1) As Byte
        For i = 1 To H_len - 1
            byteCommand(i) = "&H" & hexCommand.Substring(i * 3, 2)

            sum = sum Xor byteCommand(i)
        Next

        SDCP_chech_sum = DecToHex(sum)

        SDCP_chech_sum = SDCP_chech_sum.Substring(SDCP_chech_sum.Length - 2, 2)

    End Sub

    ''' <summary>
    ''' Formats a value as two hex bytes "HH LL", padded to four digits: 5 gives "00 05", 1023 (3FF)
    ''' gives "03 FF", and 4660 (1234) gives "12 34".
    ''' </summary>
    Function DecToHex(ByVal DecV As String)
        Dim HexV As String
        Dim HexS As String

        HexS = Hex(DecV)

        If HexS.Length = 1 Then
            HexV = "00 0" & HexS
        ElseIf HexS.Length = 2 Then
            HexV = "00 " & HexS
        ElseIf HexS.Length = 3 Then
            HexV = "0" & HexS.Substring(0, 1) & " " & HexS.Substring(1, 2)
        Else
            HexV = HexS.Substring(0, 2) & " " & HexS.Substring(2, 2)
        End If

        Return HexV
    End Function

    ''' <summary>
    ''' Channel code used in the frames: 00 Red, 01 Green, 02 Blue, and 03 for ALL or any other
    ''' text.
    ''' </summary>
    Private Function GAM_Color_in() As String
        If Form16.ComboBox2.Text = "Red" Then
            GAM_Color_in = "00"
        ElseIf Form16.ComboBox2.Text = "Green" Then
            GAM_Color_in = "01"
        ElseIf Form16.ComboBox2.Text = "Blue" Then
            GAM_Color_in = "02"
        ElseIf Form16.ComboBox2.Text = "ALL" Then
            GAM_Color_in = "03"
        Else
            GAM_Color_in = "03"
        End If
    End Function

    ''' <summary>
    ''' Maps the gamma selection in Form16.ComboBox1 to a one-byte table number. "Off" and unknown
    ''' text give "00". Transmit and Receive accept only 01 to 06 unless Form1.gamDebug is set.
    ''' </summary>
    Private Function getTable_No() As String
        If Form16.ComboBox1.Text = "1.8" Then
            getTable_No = "01"
        ElseIf Form16.ComboBox1.Text = "2.0" Then
            getTable_No = "02"
        ElseIf Form16.ComboBox1.Text = "2.1" Then
            getTable_No = "03"
        ElseIf Form16.ComboBox1.Text = "2.2" Then
            getTable_No = "04"
        ElseIf Form16.ComboBox1.Text = "2.4" Then
            getTable_No = "05"
        ElseIf Form16.ComboBox1.Text = "2.6" Then
            getTable_No = "06"
        ElseIf Form16.ComboBox1.Text = "Gamma 7" Then
            getTable_No = "07"
        ElseIf Form16.ComboBox1.Text = "Gamma 8" Then
            getTable_No = "08"
        ElseIf Form16.ComboBox1.Text = "Gamma 9" Then
            getTable_No = "09"
        ElseIf Form16.ComboBox1.Text = "Gamma 10" Then
            getTable_No = "0a"
        Else
            getTable_No = "00"
        End If
    End Function

    ''' <summary>
    ''' Builds one frame: the checksum is computed over the body, then sent as body, checksum and
    ''' closing 5A after the prefix, a 00 byte, Set_Acce and a length byte. The length 19 hex = 25
    ''' matches the byte fields in send_commd: 20 fixed, then table, 00, Color, checksum and 5A. The
    ''' inner counts 08 and 06 likewise match the 8 and 6 bytes after them.
    ''' </summary>
    Private Sub Gamma_Request_Send(ByVal Color As String, ByVal Table_No As String)

        Dim send_commd As String
        Dim Set_Acce As String

        Set_Acce = "70 00"

        SDCP_Check_Sum("A5 01 00 01 00 01 05 00 01 00 01 8b 00 80 08 00 06 00 07 00 " & Table_No & " 00 " & Color)

        send_commd = "A5 01 00 01 00 01 05 00 01 00 01 8b 00 80 08 00 06 00 07 00 " & Table_No _
                    & " 00 " & Color _
                    & " " & SDCP_chech_sum _
                    & " 5A"

        Form1.SDCPsendPJ(SDCP_H_C & " 00 " & Set_Acce & " 19 " & send_commd)
    End Sub

    Sub setGamMenu()
        ' Sends the command Form1 builds for "Gamma Correction" with the current ComboBox1 text.
        Form1.SDCPsendPJ(Form1.getSDCPcmd("Gamma Correction", Form16.ComboBox1.Text))
    End Sub

    ''' <summary>
    ''' Queries the device and maps the reply code from Form1.getDataLength2 back to a ComboBox1
    ''' entry. This is the inverse of getTable_No, except that 00 is shown as "Off". Code 0A is
    ''' matched in upper case, and an unknown code leaves the selection unchanged.
    ''' </summary>
    Private Sub getGamSDCP()
        Form1.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 22 00")
        Select Case Form1.getDataLength2
            Case "00"
                Form16.ComboBox1.Text = "Off"
            Case "01"
                Form16.ComboBox1.Text = "1.8"
            Case "02"
                Form16.ComboBox1.Text = "2.0"
            Case "03"
                Form16.ComboBox1.Text = "2.1"
            Case "04"
                Form16.ComboBox1.Text = "2.2"
            Case "05"
                Form16.ComboBox1.Text = "2.4"
            Case "06"
                Form16.ComboBox1.Text = "2.6"
            Case "07"
                Form16.ComboBox1.Text = "Gamma 7"
            Case "08"
                Form16.ComboBox1.Text = "Gamma 8"
            Case "09"
                Form16.ComboBox1.Text = "Gamma 9"
            Case "0A"
                Form16.ComboBox1.Text = "Gamma 10"
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Sends the curves for the channel view in ComboBox2, then a request frame with 07, only for
    ''' tables 01 to 06 or when Form1.gamDebug is set; otherwise nothing is sent. Callers refresh
    ''' PictureBox1 first so the channel arrays hold the latest edits. The progress bar is reset
    ''' either way.
    ''' </summary>
    Sub Transmit()
        Dim Table_No As String
        Table_No = getTable_No()

        If Table_No = "01" Or Table_No = "02" Or Table_No = "03" Or Table_No = "04" Or Table_No = "05" Or Table_No = "06" Or Form1.gamDebug Then
            gamTrans(Form16.ComboBox2.Text, Table_No)
            Gamma_Request_Send("07", Table_No)
        End If
        Form16.ProgressBar1.Value = 0
    End Sub

    ''' <summary>
    ''' Converts one channel from pixel Y to device values with (1 − y / height) × 1023, so the top
    ''' of the box is 1023 and the bottom 0. With height 630, y = 315 gives 511.5 before hex
    ''' conversion. The 64 values are then grouped in point order into wData(0) to wData(3), 16
    ''' each. ALL and unknown names use the W curve.
    ''' </summary>
    Private Sub nrmData(ByVal col As String)
        Dim nrmGamma(64) As Integer
        Select Case col
            Case "Red"
                nrmGamma = Y_gam_R.Clone
            Case "Green"
                nrmGamma = Y_gam_G.Clone
            Case "Blue"
                nrmGamma = Y_gam_B.Clone
            Case Else
                nrmGamma = Y_gam_W.Clone
        End Select

        For i = 0 To Point_num
            Y_gam_data(i) = DecToHex((1 - nrmGamma(i) / PictureBox1.Height) * 1023)
        Next
        wData(0) = Y_gam_data(0)
        wData(1) = Y_gam_data(16)
        wData(2) = Y_gam_data(32)
        wData(3) = Y_gam_data(48)
        For i = 1 To 15
            wData(0) = wData(0) & " " & Y_gam_data(i)
            wData(1) = wData(1) & " " & Y_gam_data(i + 16)
            wData(2) = wData(2) & " " & Y_gam_data(i + 32)
            wData(3) = wData(3) & " " & Y_gam_data(i + 48)
        Next

    End Sub

    ''' <summary>
    ''' Writes four 16-point blocks per channel at the offsets in posi_add. For ALL, the W curve is
    ''' sent block by block to channels 00, 01 and 02; otherwise each channel sends its own curve.
    ''' The length 38 hex = 56 matches the fields after it: 17 fixed, table, channel, three address
    ''' bytes, 32 data bytes, checksum and 5A. The inner 27 and 25 (39 and 37) count the data bytes
    ''' after each.
    ''' </summary>
    Private Sub gamTrans(ByVal color As String, ByVal Table_No As String)
        Dim cmd, Set_Acce As String
        Dim posi_add(3) As String
        Set_Acce = "70 00"

        posi_add(0) = "00 00 10" ' address of datasheet
        posi_add(1) = "00 10 10"
        posi_add(2) = "00 20 10"
        posi_add(3) = "00 30 10"

        If color = "ALL" Then
            nrmData("ALL")
            For i = 0 To 3
                cmd = "A5 01 00 01 00 01 05 00 01 00 01 8C 00 80 27 00 25 " & Table_No & " 00 " & posi_add(i) & " " & wData(i)
                SDCP_Check_Sum(cmd)
                Form1.SDCPsendPJ(SDCP_H_C & " 00 " & Set_Acce & " 38 " & cmd & " " & SDCP_chech_sum & " 5A")
                cmd = "A5 01 00 01 00 01 05 00 01 00 01 8C 00 80 27 00 25 " & Table_No & " 01 " & posi_add(i) & " " & wData(i)
                SDCP_Check_Sum(cmd)
                Form1.SDCPsendPJ(SDCP_H_C & " 00 " & Set_Acce & " 38 " & cmd & " " & SDCP_chech_sum & " 5A")
                cmd = "A5 01 00 01 00 01 05 00 01 00 01 8C 00 80 27 00 25 " & Table_No & " 02 " & posi_add(i) & " " & wData(i)
                SDCP_Check_Sum(cmd)
                Form1.SDCPsendPJ(SDCP_H_C & " 00 " & Set_Acce & " 38 " & cmd & " " & SDCP_chech_sum & " 5A")
                ' For ALL, progress reads 10, 30, 50 and 70 after each block.
                Form16.ProgressBar1.Value = i * 20 + 10
            Next
        Else
            nrmData("Red")
            For i = 0 To 3
                cmd = "A5 01 00 01 00 01 05 00 01 00 01 8C 00 80 27 00 25 " & Table_No & " 00 " & posi_add(i) & " " & wData(i)
                SDCP_Check_Sum(cmd)
                Form1.SDCPsendPJ(SDCP_H_C & " 00 " & Set_Acce & " 38 " & cmd & " " & SDCP_chech_sum & " 5A")
            Next
            Form16.ProgressBar1.Value = 30
            nrmData("Green")
            For i = 0 To 3
                cmd = "A5 01 00 01 00 01 05 00 01 00 01 8C 00 80 27 00 25 " & Table_No & " 01 " & posi_add(i) & " " & wData(i)
                SDCP_Check_Sum(cmd)
                Form1.SDCPsendPJ(SDCP_H_C & " 00 " & Set_Acce & " 38 " & cmd & " " & SDCP_chech_sum & " 5A")
            Next
            Form16.ProgressBar1.Value = 60
            nrmData("Blue")
            For i = 0 To 3
                cmd = "A5 01 00 01 00 01 05 00 01 00 01 8C 00 80 27 00 25 " & Table_No & " 02 " & posi_add(i) & " " & wData(i)
                SDCP_Check_Sum(cmd)
                Form1.SDCPsendPJ(SDCP_H_C & " 00 " & Set_Acce & " 38 " & cmd & " " & SDCP_chech_sum & " 5A")
            Next
            Form16.ProgressBar1.Value = 90
        End If

    End Sub

    ''' <summary>
    ''' Does nothing in Form1.demoMode. Otherwise it refreshes ComboBox1 from the device, then reads
    ''' each channel as four blocks for tables 01 to 06, or any table in debug. Each Receive_Gamma
    ''' must be followed by getGamData before the next request, because the parser reads
    ''' Form1.sdcpGetData from the latest reply. All four blocks must be in rData before
    ''' copyData2gam. Green is also copied into W, so the ALL view starts from the green curve.
    ''' Finally the view switches to Red and repaints.
    ''' </summary>
    Sub Receive()
        Dim ctable As String
        Dim posi_add() As String = {"00 00", "00 10", "00 20", "00 30"}
        Dim shownColor As String
        If Form1.demoMode = False Then
            getGamSDCP()

            ctable = getTable_No()
            If ctable = "01" Or ctable = "02" Or ctable = "03" Or ctable = "04" Or ctable = "05" Or ctable = "06" Or Form1.gamDebug Then

                For i = 0 To 3
                    Receive_Gamma(ctable, "00", posi_add(i))
                    getGamData(i)
                Next
                copyData2gam("Red")
                Form16.ProgressBar1.Value = 30
                For i = 0 To 3
                    Receive_Gamma(ctable, "01", posi_add(i))
                    getGamData(i)
                Next
                copyData2gam("Green")
                copyData2gam("ALL")
                Form16.ProgressBar1.Value = 60
                For i = 0 To 3
                    Receive_Gamma(ctable, "02", posi_add(i))
                    getGamData(i)
                Next
                copyData2gam("Blue")
                Form16.ProgressBar1.Value = 90
                ' Debug path for table 07, taken when the model label matches one specific value.
                ' It shows ALL and moves handle 9 through Gamma_Exception. The ALL repaint copies
                ' that edit into all four channel arrays before the view switches to Red.
                If ctable = "07" And Form1.gamDebug Then
                    Form1.getDeviceStatus()
                    If Form1.ModelLabelBox.Text = "VPL-VW300ES" Then
                        shownColor = "ALL"
                        gamClone(shownColor)
                        Form16.ComboBox2.Text = shownColor
                        PictureBox1.Refresh()
                        Gamma_Exception(ctable)
                    End If
                End If

                shownColor = "Red"
                gamClone(shownColor)
                Form16.ComboBox2.Text = shownColor
                PictureBox1.Refresh()
            End If
            Form16.ProgressBar1.Value = 0
        End If

    End Sub

    ''' <summary>
    ''' Selects handle 9 and moves it to pixel height 40, clamped between handles 8 and 10, which
    ''' reshapes points 51 to 62. The refresh commits the change to the channel shown.
    ''' </summary>
    Sub Gamma_Exception(ByVal Table_No As String)

        pt_i = 9
        Interpolate_Linear_10IRE(900, 40)
        PictureBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Loads Y_gam from a channel; any name other than Red, Green or Blue loads the ALL curve.
    ''' Callers run it before setting ComboBox2, so the next paint writes the same data back.
    ''' </summary>
    Sub gamClone(ByVal col As String)
        Select Case col
            Case "Red"
                Y_gam = Y_gam_R.Clone
            Case "Green"
                Y_gam = Y_gam_G.Clone
            Case "Blue"
                Y_gam = Y_gam_B.Clone
            Case Else
                Y_gam = Y_gam_W.Clone
        End Select
    End Sub


    ''' <summary>
    ''' Requests one block for a table, channel and start offset. The length 18 hex = 24 counts the
    ''' byte fields of cmd, including checksum and 5A. The inner 07 and 05 count the bytes after
    ''' each.
    ''' </summary>
    Private Sub Receive_Gamma(ByVal table As String, ByVal color As String, ByVal Start_point As String)
        Dim Set_Acce As String
        Dim cmd As String

        Set_Acce = "70 00"

        SDCP_Check_Sum("A5 01 00 01 00 01 05 00 01 00 01 8c 01 80 07 00 05 " & table & " " & color & " " & Start_point & " 10")

        cmd = "A5 01 00 01 00 01 05 00 01 00 01 8c 01 80 07 00 05 " & table & " " & color & " " & Start_point & " 10" & " " & SDCP_chech_sum & " 5A"
        Form1.SDCPsendPJ(SDCP_H_C & " 00 " & Set_Acce & " 18 " & cmd)

    End Sub

    ''' <summary>
    ''' Reply values start at character 102, five characters "HH LL" every six; "03 FF" gives 3 *
    ''' 256 + 255 = 1023. A reply shorter than 203 characters yields zeros in block j, rData(16j) to
    ''' rData(16j + 15).
    ''' </summary>
    Private Sub getGamData(ByVal j As Integer)
        Dim valuePairs(16) As String
        If Form1.sdcpGetData.Length < 203 Then
            For i = 0 To 15
                rData(j * 16 + i) = 0
            Next
        Else
            For i = 0 To 15
                valuePairs(i) = Form1.sdcpGetData.Substring(102 + i * 6, 5)
                ' Block j fills rData(16j) to rData(16j + 15), so j = 3 covers points 48 to 63.
                rData(j * 16 + i) = CLng("&H" & valuePairs(i).Substring(0, 2)) * 256 + CLng("&H" & valuePairs(i).Substring(3, 2))
            Next
        End If

    End Sub

    ''' <summary>
    ''' Inverse of nrmData: value v becomes pixel y = height − height × v / 1023, so 1023 maps to
    ''' the top (0) and 0 to the bottom. With height 630, 512 gives about 314.7, stored as 315.
    ''' </summary>
    Private Sub copyData2gam(ByVal col As String)
        Select Case col
            Case "Red"
                For i = 0 To Point_num
                    Y_gam_R(i) = PictureBox1.Height - PictureBox1.Height * rData(i) / 1023
                Next
            Case "Green"
                For i = 0 To Point_num
                    Y_gam_G(i) = PictureBox1.Height - PictureBox1.Height * rData(i) / 1023
                Next
            Case "Blue"
                For i = 0 To Point_num
                    Y_gam_B(i) = PictureBox1.Height - PictureBox1.Height * rData(i) / 1023
                Next
            Case Else
                For i = 0 To Point_num
                    Y_gam_W(i) = PictureBox1.Height - PictureBox1.Height * rData(i) / 1023
                Next

        End Select
    End Sub

    ''' <summary>
    ''' Asks for a path and returns before anything is sent if the dialog is cancelled. It then
    ''' sends the curves via Transmit and overwrites the file with 192 lines: 64 Red, 64 Green and
    ''' 64 Blue values. Each value is (1 − y / height) × 1023, rounded. The ALL curve is not stored.
    ''' </summary>
    Sub saveGcms()
        Dim fpath As String
        Dim sfd As New SaveFileDialog

        sfd.InitialDirectory = Form1.stCurrentDir
        sfd.Filter = "GCMS file(*.gcms)|*.gcms"
        sfd.FilterIndex = 1

        If sfd.ShowDialog = DialogResult.OK Then
            fpath = sfd.FileName
        Else
            Return
        End If

        Form16.ProgressBar1.Value = 10

        Transmit()

        Dim sr As System.IO.StreamWriter

        sr = New System.IO.StreamWriter(fpath, False, System.Text.Encoding.Default)
        For i = 0 To Point_num
            sr.WriteLine(Math.Round((1 - Y_gam_R(i) / PictureBox1.Height) * 1023))
        Next
        For i = 0 To Point_num
            sr.WriteLine(Math.Round((1 - Y_gam_G(i) / PictureBox1.Height) * 1023))
        Next
        For i = 0 To Point_num
            sr.WriteLine(Math.Round((1 - Y_gam_B(i) / PictureBox1.Height) * 1023))
        Next
        sr.Close()

        MsgBox("GCMS file is exported.")

    End Sub

    Sub openGcms()
        Dim fpath As String
        Dim ofd As New OpenFileDialog
        Dim fLine As String
        Dim i As Integer
        Dim sr As System.IO.StreamReader
        ' This local hides the preCol field, so the field is not changed here.
        Dim preCol As String = "Red"

        ofd.InitialDirectory = Form1.stCurrentDir
        ofd.Filter = "GCMS file(*.gcms)|*.gcms"
        ofd.FilterIndex = 1


        If ofd.ShowDialog = DialogResult.OK Then
            fpath = ofd.FileName
        Else
            Return
        End If

        sr = New System.IO.StreamReader(fpath, System.Text.Encoding.Default)

        Try
            i = 0
            ' The first line is read outside the loop. The loop then reads one line per pass until
            ' ReadLine returns Nothing.
            fLine = sr.ReadLine
            Y_gam_R(i) = PictureBox1.Height - PictureBox1.Height * fLine / 1023
            i += 1
            Do While Not IsNothing(fLine)
                fLine = sr.ReadLine
                If i <= 63 Then
                    Y_gam_R(i) = PictureBox1.Height - PictureBox1.Height * fLine / 1023
                ElseIf i <= 127 Then
                    Y_gam_G(i - 64) = PictureBox1.Height - PictureBox1.Height * fLine / 1023
                Else
                    Y_gam_B(i - 128) = PictureBox1.Height - PictureBox1.Height * fLine / 1023
                End If
                i += 1
            Loop
            sr.Close()
            gamClone(preCol)
            Form16.ComboBox2.Text = preCol
            PictureBox1.Refresh()
            Transmit()
        Catch ex As Exception
            sr.Close()
            MsgBox("Invalid GCMS file", MsgBoxStyle.OkOnly, Nothing)
            Form16.ProgressBar1.Value = 0
        End Try
    End Sub

    ''' <summary>
    ''' Sends a frame with the same layout and length as Gamma_Request_Send, but with 06 in place of
    ''' 07 after the inner count and reset_type 07 as the last data byte. It then calls Receive to
    ''' reload all channels from the device into the editor.
    ''' </summary>
    Sub FactoryReset()
        Dim reset_type As String
        Dim Table_No As String
        Dim Set_Acce As String
        Dim send_commd As String


        Form16.ProgressBar1.Value = 10

        Table_No = getTable_No()
        reset_type = "07"
        Set_Acce = "70 00"

        SDCP_Check_Sum("A5 01 00 01 00 01 05 00 01 00 01 8b 00 80 08 00 06 00 06 00 " & Table_No & " 00 " & reset_type)

        send_commd = "A5 01 00 01 00 01 05 00 01 00 01 8b 00 80 08 00 06 00 06 00 " & Table_No _
                    & " 00 " & reset_type _
                    & " " & SDCP_chech_sum _
                    & " 5A"

        Form1.SDCPsendPJ(SDCP_H_C & " 00 " & Set_Acce & " 19 " & send_commd)
        Receive()
        Form16.ProgressBar1.Value = 0
    End Sub

End Class
