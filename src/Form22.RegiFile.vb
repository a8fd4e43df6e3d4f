Partial Class Form22
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets SDCP_chech_sum to the low byte of the sum of msg's hex bytes, as two hex digits:
    ''' "00 0B 01 01 00 02 00 62" gives "71".
    ''' </summary>
    Public Sub SDCP_Check_Sum_simplicity_variable(ByVal msg As String)
        Dim sum As Integer = 0
        For Each b As String In msg.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            sum = sum + Convert.ToInt32(b, 16)
        Next
        SDCP_chech_sum = (sum And &HFF).ToString("X2")
    End Sub

    ''' <summary>
    ''' Sets realTimeFlag and the Real_Time check box of every colour tab.
    ''' </summary>
    Private Sub Real_Time_check_Flag(ByVal flag As Boolean)
        realTimeFlag = flag
        CheckBox1.Checked = flag
        CheckBox2.Checked = flag
        CheckBox3.Checked = flag
        CheckBox4.Checked = flag
    End Sub

    ''' <summary>
    ''' Panel Alignment ON and OFF are a checked pair. The code builds no frame that switches the
    ''' alignment itself, so they send nothing.
    ''' </summary>
    Private Sub ONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ONToolStripMenuItem.Click
        ONToolStripMenuItem.Checked = True
        OFFToolStripMenuItem.Checked = False
    End Sub

    Private Sub OFFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OFFToolStripMenuItem.Click
        ONToolStripMenuItem.Checked = False
        OFFToolStripMenuItem.Checked = True
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The eight grids in file order: horizontal then vertical shifts, each for white, red, green
    ''' and blue.
    ''' </summary>
    Private Function regiGrids() As List(Of Integer(,))
        Return New List(Of Integer(,)) From {H_Grid_Regi_W, H_Grid_Regi_R, H_Grid_Regi_G, H_Grid_Regi_B, V_Grid_Regi_W, V_Grid_Regi_R, V_Grid_Regi_G, V_Grid_Regi_B}
    End Function

    Private Sub OpenRegiFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenRegiFileToolStripMenuItem.Click
        Dim ofd As New OpenFileDialog
        ofd.InitialDirectory = Form1.stCurrentDir
        ofd.Filter = "RCMS file(*.rcms)|*.rcms"
        If ofd.ShowDialog = DialogResult.OK Then
            If openRegi(ofd.FileName) = False Then MsgBox("This is not an RCMS file.")
        End If
    End Sub

    Private Sub SaveRegiFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveRegiFileToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog
        sfd.InitialDirectory = Form1.stCurrentDir
        sfd.Filter = "RCMS file(*.rcms)|*.rcms"
        If sfd.ShowDialog = DialogResult.OK Then
            saveRegi(sfd.FileName)
            MsgBox("RCMS file is exported.")
        End If
    End Sub

    ''' <summary>
    ''' An RCMS file is 72 lines: for each of the eight grids, its 9 rows of 17 comma-separated
    ''' shifts.
    ''' </summary>
    Sub saveRegi(ByVal fpath As String)
        Dim sw As New System.IO.StreamWriter(fpath, False, System.Text.Encoding.Default)
        For Each grid As Integer(,) In regiGrids()
            For j As Integer = 0 To Point_num_y
                sw.WriteLine(String.Join(",", Enumerable.Range(0, Point_num_x + 1).Select(Function(i) grid(i, j))))
            Next
        Next
        sw.Close()
    End Sub

    ''' <summary>
    ''' Reads an RCMS file into the eight grids, shows them and sends them to the projector. A file
    ''' that is not 72 rows of 17 whole numbers gives False and leaves the grids as they were.
    ''' </summary>
    Function openRegi(ByVal fpath As String) As Boolean
        Dim sr As New System.IO.StreamReader(fpath, System.Text.Encoding.Default)
        Dim rows As String() = sr.ReadToEnd().Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        sr.Close()
        Dim values As New List(Of Integer)
        For Each row As String In rows
            For Each v As String In row.Split(","c)
                Dim n As Integer
                If Integer.TryParse(v, n) = False Then Return False
                values.Add(n)
            Next
        Next
        If rows.Length <> 8 * (Point_num_y + 1) Or values.Count <> 8 * 153 Then Return False

        Dim k As Integer = 0
        For Each grid As Integer(,) In regiGrids()
            For j As Integer = 0 To Point_num_y
                For i As Integer = 0 To Point_num_x
                    grid(i, j) = values(k)
                    k = k + 1
                Next
            Next
        Next
        Dim views As DataGridView() = {DataGridView1, DataGridView2, DataGridView3, DataGridView4}
        Dim shown As List(Of Integer(,)) = regiGrids().GetRange(If(R_HV_DICT = H_Shift, 0, 4), 4)
        For c As Integer = 0 To 3
            For j As Integer = 0 To Point_num_y
                For i As Integer = 0 To Point_num_x
                    views(c)(i, j).Value = shown(c)(i, j)
                Next
            Next
        Next
        For Each color As String In {C_White, C_Red, C_Green, C_Blue}
            SDCP_Regi_Transmit_ZONE(color, "00", H_Shift)
            SDCP_Regi_Transmit_ZONE(color, "00", V_Shift)
        Next
        PictureBox1.Invalidate()
        Return True
    End Function

    ''' <summary>
    ''' Draws the white grid: its points are the nominal ones of New_Load_Command moved by the white
    ''' shifts, one shift step being XSize / 4096 (YSize / 4096) pixels as Form22_Load scales the
    ''' box; a vertical shift moves the point up.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        For j As Integer = 0 To Point_num_y
            For i As Integer = 0 To Point_num_x
                XY_X_Regi_W(i, j) = X_Regi_W(i) + CInt(H_Grid_Regi_W(i, j) * XSize / 4096)
                XY_Y_Regi_W(i, j) = Y_Regi_W(j) - CInt(V_Grid_Regi_W(i, j) * YSize / 4096)
            Next
        Next
        For j As Integer = 0 To Point_num_y
            Regi_Paint_Y(j, X_Regi_W, XY_Y_Regi_W)
            e.Graphics.DrawLines(Pens.White, Graphic_Regi)
        Next
        For i As Integer = 0 To Point_num_x
            Regi_Paint_X(i, Y_Regi_W, XY_X_Regi_W)
            e.Graphics.DrawLines(Pens.White, Graphic_Regi)
        Next
    End Sub

End Class
