Imports Projector_Calibration_Pro

Public Class PanelAlignmentTests

    ''' <summary>An RCMS file: every shift 0 but those of white's last column, which are shift.</summary>
    Private Shared Function RcmsFile(ByVal shift As Integer) As String
        ' Builds 8 groups of 9 rows of 17 comma-separated integers, 72 lines in all. Only column
        ' 16 of groups 0 and 4 gets the shift, so a shift of 0 gives an all-zero file.
        Dim path As String = IO.Path.GetTempFileName()
        Dim rows As New List(Of String)
        For g As Integer = 0 To 7
            For j As Integer = 0 To 8
                rows.Add(String.Join(",", Enumerable.Range(0, 17).Select(Function(i) If((g = 0 Or g = 4) And i = 16, shift, 0))))
            Next
        Next
        IO.File.WriteAllLines(path, rows)
        Return path
    End Function

    <Fact>
    Public Sub ImportShowsTheGridsSendsThemAndExportWritesThemBack()
        Dim file As String = RcmsFile(-3)
        Dim back As String = IO.Path.GetTempFileName()
        Run(Sub()
                Assert.True(Ui.Main().connectCk())
                Dim w As Form22 = Ui.Forms().Form22
                w.Show()
                Try
                    Assert.True(w.openRegi(file))
                    ' Cell (16, 8) is column 16 of the ninth row, the last row of group 0; its
                    ' neighbour in column 15 stays 0.
                    Assert.Equal(-3, CInt(w.DataGridView1(16, 8).Value))
                    Assert.Equal(0, CInt(w.DataGridView1(15, 8).Value))
                    w.saveRegi(back)
                Finally
                    w.Close()
                End Try
            End Sub)
        ' The exported file must match the imported one line for line.
        Assert.Equal(IO.File.ReadAllLines(file), IO.File.ReadAllLines(back))
        ' Row 8 of the zone starts at byte 8 * 17 = 136, so its column 16 is byte 152, and &HFD is
        ' -3 as a signed byte.
        Dim zone As Byte() = Ui.Projector.Zones("0 3 0")
        Assert.Equal(CByte(&HFD), zone(8 * 17 + 16))
        Assert.Equal(CByte(0), zone(8 * 17 + 15))
        ' The other shifted group's -3 reaches byte 16 of zone "0 3 1".
        Assert.Equal(CByte(&HFD), Ui.Projector.Zones("0 3 1")(16))
    End Sub

    <Fact>
    Public Sub ABadFileIsRefusedAndLeavesTheGrids()
        Dim file As String = RcmsFile(5)
        Dim bad As String = IO.Path.GetTempFileName()
        ' Keeps 70 of the 72 rows and ends with a short row that holds a non-number.
        IO.File.WriteAllLines(bad, IO.File.ReadAllLines(file).Take(70).Concat({"1,2,x"}))
        Run(Sub()
                Dim w As Form22 = Ui.Forms().Form22
                w.Show()
                Try
                    Assert.True(w.openRegi(file))
                    ' The refused file must leave the grid as the good file set it, with 5 in
                    ' column 16 of the first row.
                    Assert.False(w.openRegi(bad))
                    Assert.Equal(5, CInt(w.DataGridView1(16, 0).Value))
                    ' OFF and ON act as a pair of exclusive checks. Exit leaves the window not
                    ' visible, and the Finally still closes it.
                    w.OFFToolStripMenuItem.PerformClick()
                    Assert.False(w.ONToolStripMenuItem.Checked)
                    Assert.True(w.OFFToolStripMenuItem.Checked)
                    w.ExitToolStripMenuItem.PerformClick()
                    Assert.False(w.Visible)
                Finally
                    w.Close()
                End Try
            End Sub)
    End Sub

    ''' <summary>The x of the white lines that cross row y of the white grid as painted.</summary>
    Private Shared Function LinesAt(ByVal box As PictureBox, ByVal y As Integer) As List(Of Integer)
        Using bmp As New Bitmap(box.Width, box.Height), g As Graphics = Graphics.FromImage(bmp)
            ' OnPaint is protected, so it is called by reflection with a Graphics over the bitmap,
            ' which puts the grid's drawing into pixels the test can read.
            GetType(Control).GetMethod("OnPaint", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, New Object() {New PaintEventArgs(g, box.ClientRectangle)})
            ' Every white pixel in row y counts, so each line must be one pixel wide where it
            ' crosses that row for the count to match the columns.
            Return Enumerable.Range(0, bmp.Width).Where(Function(x) bmp.GetPixel(x, y).ToArgb() = Color.White.ToArgb()).ToList()
        End Using
    End Function

    <Fact>
    Public Sub TheWhiteGridIsPaintedWhereTheShiftsPutIt()
        Run(Sub()
                Dim w As Form22 = Ui.Forms().Form22
                w.Show()
                Try
                    Assert.True(w.openRegi(RcmsFile(0)))
                    Dim straight As List(Of Integer) = LinesAt(w.PictureBox1, 60)
                    Assert.True(w.openRegi(RcmsFile(30)))
                    Dim shifted As List(Of Integer) = LinesAt(w.PictureBox1, 60)
                    ' 17 lines for 17 columns. With a shift of 30 only the last line moves, and it
                    ' moves to the right.
                    Assert.Equal(17, straight.Count)
                    Assert.Equal(straight.Take(16), shifted.Take(16))
                    Assert.True(shifted(16) > straight(16))
                Finally
                    w.Close()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub ACalibratorNameWrittenIsReadBackAndAnEmptyOneIsRefused()
        Run(Sub()
                Assert.True(Ui.Main().connectCk())
                Dim w As Form23 = Ui.Forms().Form23
                w.Show()
                w.TextBox1.Text = "Studio 7"
                ' Button1 writes the name, and Button2 reads it back after the box has been
                ' emptied, so the box showing the name again proves the round trip.
                w.Button1.PerformClick()
                w.TextBox1.Text = ""
                w.Button2.PerformClick()
                Assert.Equal("Studio 7", w.TextBox1.Text)
                w.Button3.PerformClick()
            End Sub)
        Assert.Equal("", Ui.Projector.CalibratorName)
        ' Messages closes each message box so the UI thread is not held, and an empty name must
        ' give exactly one box.
        Dim said As List(Of String) = Ui.Messages(Sub()
                                                      Dim w As Form23 = Ui.Forms().Form23
                                                      w.TextBox1.Text = ""
                                                      w.Button1.PerformClick()
                                                      w.Close()
                                                  End Sub)
        Assert.Single(said)
    End Sub

End Class
