Imports Projector_Calibration_Pro

''' <summary>
''' Checks that Form1's pattern commands draw into Form4, the pattern window, and keep Form1's
''' pattern state in step. Pattern returns the default Form4 instance, which belongs to the UI
''' thread, so it is only called inside Run. Each test closes Form4 in a Finally so the next one
''' starts with the window closed.
''' </summary>
Public Class PatternTests

    Private Shared Function Pattern() As Form4
        Return Projector_Calibration_Pro.My.MyProject.Forms.Form4
    End Function

    <Fact>
    Public Sub MenuPatternsOpenThePatternWindowAndDrawThroughTheLibrary()
        Run(Sub()
                Dim f As Form1 = Ui.Main()
                Try
                    f.ContrastCheckerToolStripMenuItem.PerformClick()
                    Assert.True(Pattern().Visible)
                    Assert.Equal(New Size(1928, 1088), Pattern().PictureBox1.Image.Size)
                    Assert.Equal("90", Pattern().Label1.Text)
                    Assert.True(Pattern().Label1.Visible)
                    ' Label1 shows the 90 of the contrast checker and is hidden once Checker1
                    ' replaces that pattern, as TpTyp confirms.
                    f.Checker1ToolStripMenuItem.PerformClick()
                    Assert.Equal("DrangeChecker1", f.TpTyp)
                    Assert.False(Pattern().Label1.Visible)
                Finally
                    Pattern().Close()
                End Try
                ' Closing Form4 also clears TpFlag on Form1.
                Assert.False(f.TpFlag)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnUnknownResolutionIsReportedAndThePatternIsStillDrawn()
        ' Form1 is fetched in its own Run so that Messages can later run TpDrow on the UI thread
        ' and close the box it raises.
        Dim f As Form1 = Run(Function() Ui.Main())
        ' Item 13 of ListBox1 holds the resolution, and "4K" is a value the test expects to be
        ' reported.
        Run(Sub() f.ListBox1.Items(13) = "4K")
        Try
            Assert.Single(Ui.Messages(Sub() f.TpDrow("ColorBar")))
            Run(Sub() Assert.NotNull(Pattern().PictureBox1.Image))
        Finally
            Run(Sub()
                    ' Item 13 goes back to 1080p because later tests share this Form1.
                    f.ListBox1.Items(13) = "1080p"
                    Pattern().Close()
                End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub FlatLevelsAndSamplePhotosFillThePatternWindow()
        Run(Sub()
                Dim f As Form1 = Ui.Main()
                Try
                    ' TpLev gives a flat level through BackColor, here 51 for each channel.
                    f.TpLev("W20", 51, 51, 51, False)
                    Assert.Equal(Color.FromArgb(51, 51, 51), Pattern().PictureBox1.BackColor)
                    f.SamplePhoto3ToolStripMenuItem.PerformClick()
                    ' Sample photo 3 is opaque black at (100, 100).
                    Assert.Equal(Color.FromArgb(255, 0, 0, 0), CType(Pattern().PictureBox1.Image, Bitmap).GetPixel(100, 100))
                    f.TpLev("W80", 205, 205, 205, False)
                    ' A later TpLev leaves that pixel fully transparent, so the flat 205 level
                    ' shows instead of the photo.
                    Assert.Equal(0, CType(Pattern().PictureBox1.Image, Bitmap).GetPixel(100, 100).A)
                    Assert.Equal(Color.FromArgb(205, 205, 205), Pattern().PictureBox1.BackColor)
                Finally
                    Pattern().Close()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub CameraPositionMovesTheOverlayOfThePatternWindow()
        Run(Sub()
                Dim f As Form1 = Ui.Main()
                Dim camera As Form18 = Projector_Calibration_Pro.My.MyProject.Forms.Form18
                Try
                    ' A pattern is drawn first so that the scope overlay has a window to sit on.
                    f.TpDrow("Ramp")
                    f.MeasurementPointScorpToolStripMenuItem.PerformClick()
                    Assert.True(f.ScopEn)
                    ' The overlay starts centred across the pattern's width.
                    Assert.Equal(Pattern().PictureBox1.Width \ 2, f.mps_xpos)
                    ' Moving the camera window's TrackBar3 to 6 sets mps_r to 300.
                    Ui.Slide(camera.TrackBar3, 6)
                    Assert.Equal(300, f.mps_r)
                    camera.CheckBox1.Checked = False
                    Assert.False(f.ScopEn)
                Finally
                    Pattern().Close()
                End Try
            End Sub)
    End Sub

End Class
