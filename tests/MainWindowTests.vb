Imports Projector_Calibration_Pro

Public Class MainWindowTests

    <Fact>
    Public Sub ComboAndSliderChangesReachTheProjectorAndReadBack()
        Ui.Projector.Items(&H25) = 0
        Ui.Projector.Items(&H74) = 0
        Ui.Projector.Items(&H59) = 4
        Run(Sub()
                Dim f As Form1 = Ui.Main()
                f.ReconnectToolStripMenuItem.PerformClick()
                Assert.Equal("Combination", f.ComboBox6.Text)
                f.ComboBox8.Text = "Middle"
                ' Slide raises Scroll too, and -5 is stored as the 16-bit two's complement &HFFFB.
                Ui.Slide(f.TrackBar18, -5)
                ' Setting Value directly raises no Scroll, so nothing is sent and the reconnect
                ' must bring back -5.
                f.TrackBar18.Value = 0
                f.ReconnectToolStripMenuItem.PerformClick()
                Assert.Equal("Middle", f.ComboBox8.Text)
                Assert.Equal(-5, f.TrackBar18.Value)
            End Sub)
        Assert.Equal(2, Ui.Projector.Items(&H25))
        Assert.Equal(&HFFFB, Ui.Projector.Items(&H74))
    End Sub

    <Fact>
    Public Sub TheChosenColourDecidesWhichItemsTheSlidersReadAndSet()
        Ui.Projector.Items(&H91) = &HFFEC
        Ui.Projector.Items(&H7A) = 7
        Run(Sub()
                Dim f As Form1 = Ui.Main()
                f.ReconnectToolStripMenuItem.PerformClick()
                f.ComboBox12.Text = "Cyan"
                ' &HFFEC is -20, so choosing Cyan makes TrackBar16 read item &H91, and
                ' TrackBar17's -30 lands in &H92 as &HFFE2.
                Assert.Equal(-20, f.TrackBar16.Value)
                Ui.Slide(f.TrackBar17, -30)
                f.ComboBox11.Text = "Blue"
                Assert.Equal(7, f.TrackBar19.Value)
                Ui.Slide(f.TrackBar20, 12)
                f.RadioButton8.Checked = True
            End Sub)
        Assert.Equal(&HFFE2, Ui.Projector.Items(&H92))
        Assert.Equal(12, Ui.Projector.Items(&H7B))
        Assert.Equal(1, Ui.Projector.Items(&H86))
    End Sub

End Class
