''' <summary>
''' Edits the measurement-point overlay (a crosshair with a circle and tick marks) whose settings
''' live in shared fields on Form1 and which is drawn over Form4's picture, with a scaled preview in
''' this form's PictureBox1. Load takes a snapshot of the current settings, then turns the overlay
''' on. Every trackbar, combo or mouse-drag change goes through setTrack, which copies the control
''' values into Form1 and repaints both pictures. Button6 restores the snapshot before closing.
''' Closing by any route switches the overlay off.
''' </summary>
Public Class Form18

    ''' <summary>
    ''' Stays False until Load finishes, so setTrack ignores change events raised while Load is
    ''' still assigning controls.
    ''' </summary>
    Dim formloard As Boolean
    ''' <summary>
    ''' Snapshot restored by Button6; pre_r is stored in pixels (TrackBar3.Value * 50), the same
    ''' unit as Form1.mps_r.
    ''' </summary>
    Dim pre_x, pre_y, pre_r As Integer
    Dim pre_col As String

    Private Sub Form18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The overlay is drawn on Form4, so without it there is nothing to position.
        If Form4.Visible = False Then
            MsgBox("Camera Position is effective when the PC test pattern is outputted.")
            Me.Close()
            Exit Sub
        End If
        If Form1.CameraPositionMove Then
            TrackBar1.Visible = True
            TrackBar2.Visible = True
            Label1.Visible = True
            Label2.Visible = True
        End If
        If Form1.MeasurePointScope = False Then
            TrackBar1.Value = Form4.PictureBox1.Width / 2
            TrackBar2.Value = Form4.PictureBox1.Height / 2
            TrackBar3.Value = 4
        Else
            TrackBar1.Value = Form1.mps_xpos
            TrackBar2.Value = Form1.mps_ypos
            ' The radius trackbar counts steps of 50 pixels, so an mps_r of 200 maps to a value of
            ' 4.
            TrackBar3.Value = Form1.mps_r / 50
            ComboBox1.Text = Form1.lineCol
        End If
        pre_x = TrackBar1.Value
        pre_y = TrackBar2.Value
        pre_r = TrackBar3.Value * 50
        pre_col = ComboBox1.Text

        Form1.MeasurePointScope = True
        Form1.ScopEn = True
        ' Setting Checked here raises CheckedChanged, but that call to setTrack exits early
        ' because formloard is still False.
        CheckBox1.Checked = True
        ComboBox1.Text = "Gray"
        formloard = True
        If Form1.CameraPositionMove Then
            setTrack()
        Else
            resetTrack()
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Form1.ScopEn = True
            setTrack()
        Else
            Form1.ScopEn = False
            setTrack()
        End If
    End Sub

    Public Sub setTrack()
        If formloard = False Then Exit Sub
        ' The maxima follow Form4's current picture size, so the position range always covers that
        ' picture in pixels.
        TrackBar1.Maximum = Form4.PictureBox1.Width
        TrackBar2.Maximum = Form4.PictureBox1.Height
        Form1.mps_xpos = TrackBar1.Value
        Form1.mps_ypos = TrackBar2.Value
        Form1.mps_r = TrackBar3.Value * 50
        Form1.lineCol = ComboBox1.Text
        Form4.Refresh()
        PictureBox1.Refresh()
    End Sub

    Private Sub resetTrack()
        TrackBar1.Value = Form4.PictureBox1.Width / 2
        TrackBar2.Value = Form4.PictureBox1.Height / 2
        TrackBar3.Value = 4
        ComboBox1.Text = "Gray"

        setTrack()
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        setTrack()
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        setTrack()
    End Sub

    Private Sub TrackBar3_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar3.Scroll
        setTrack()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        setTrack()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        resetTrack()
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        Try
            If Form1.ScopEn Then drawScope(PictureBox1.Width, PictureBox1.Height, e)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub drawScope(ByVal width As Integer, ByVal height As Integer, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim pn As New Pen(System.Drawing.Color.FromArgb(200, System.Drawing.Color.Black), 1)

        Dim kx As Integer = CInt((width * Form1.mps_xpos) / Form4.PictureBox1.Width)
        ' The Y value counts up from the bottom of Form4's picture, so it is flipped for screen
        ' drawing. For example, with a 108-pixel preview, a 1080-pixel Form4 height and ypos 540,
        ' ky = 108 - 54 = 54.
        Dim ky As Integer = CInt(height - (height * Form1.mps_ypos) / Form4.PictureBox1.Height)
        Dim kr As Integer = CInt((width * Form1.mps_r) / Form4.PictureBox1.Width)
        ' The tick half-length is 1% of the preview height, so a 108-pixel preview gives
        ' CInt(1.08) = 1.
        Dim ka As Integer = CInt((height * 1) / 100)
        ' nr is a 50-pixel step of Form4 scaled to the preview, so a 192/1920 ratio gives 5.
        Dim nr As Integer = CInt((width * 50) / Form4.PictureBox1.Width)

        Select Case Form1.lineCol
            Case "Gray"
                pn.Color = Drawing.Color.Gray
            Case "White"
                pn.Color = Drawing.Color.White
            Case "Black"
                pn.Color = Drawing.Color.Black
            Case Else
                pn.Color = Drawing.Color.Gray
        End Select

        ' The four arms stop at the circle's edge, leaving its inside clear.
        e.Graphics.DrawLine(pn, 0, ky, kx - kr, ky)
        e.Graphics.DrawLine(pn, kx, 0, kx, ky - kr)
        e.Graphics.DrawLine(pn, kx + kr, ky, width, ky)
        e.Graphics.DrawLine(pn, kx, ky + kr, kx, height)
        e.Graphics.DrawEllipse(pn, kx - kr, ky - kr, 2 * kr, 2 * kr)

        Dim o As Integer
        For o = 2 To 10
            ' Only ticks outside the circle are drawn. With kr 20 and nr 5, multiples 5 to 10
            ' pass, giving ticks at 25 through 50 pixels from the centre.
            If kr < (nr * o) Then
                e.Graphics.DrawLine(pn, kx + nr * o, ky - ka, kx + nr * o, ky + ka)
                e.Graphics.DrawLine(pn, kx - nr * o, ky - ka, kx - nr * o, ky + ka)
                e.Graphics.DrawLine(pn, kx - ka, ky + nr * o, kx + ka, ky + nr * o)
                e.Graphics.DrawLine(pn, kx - ka, ky - nr * o, kx + ka, ky - nr * o)
            End If
        Next
        pn.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Cancel puts back the values captured in Load before closing. Button2 closes and keeps
        ' the current values.
        Form1.mps_xpos = pre_x
        Form1.mps_ypos = pre_y
        Form1.mps_r = pre_r
        Form1.lineCol = pre_col
        Me.Close()
    End Sub

    Private Sub setScop(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            ' This is the inverse of the mapping in drawScope. A click at preview point (96, 54)
            ' in a 192x108 box over 1920x1080 gives X 960 and Y (108-54)*10 = 540. Any exception,
            ' such as a value outside a trackbar's range, is swallowed and leaves the position
            ' unchanged.
            TrackBar1.Value = (e.X * Form4.PictureBox1.Width) / PictureBox1.Width
            TrackBar2.Value = ((PictureBox1.Height - e.Y) * Form4.PictureBox1.Height) / PictureBox1.Height
            setTrack()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The two flags let a drag continue only while the button is held and the pointer is inside
    ''' the preview.
    ''' </summary>
    Dim mouse_Down As Boolean
    Dim mouse_Enter As Boolean
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Clicking and dragging move the point only when Form1 allows camera-position moves, which
        ' is the same condition that shows the X/Y trackbars.
        If Form1.CameraPositionMove = True Then
            If mouse_Enter = True Then
                mouse_Down = True
                setScop(e)
            Else
                mouse_Down = False
            End If
        End If
    End Sub

    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        mouse_Enter = True
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        mouse_Enter = False
        ' Leaving the preview ends any drag, so re-entering with the button still down does not
        ' move the point.
        mouse_Down = False
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        mouse_Down = False
    End Sub
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If mouse_Down And mouse_Enter Then setScop(e)
    End Sub

    Private Sub Form18_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' This runs on every close, including Cancel, so Form4 stops drawing the overlay once the
        ' dialog is gone.
        Form1.ScopEn = False
        Form4.Refresh()
        PictureBox1.Refresh()
    End Sub

End Class
