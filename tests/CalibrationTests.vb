Imports Projector_Calibration_Pro

Public Class CalibrationTests

    <Fact>
    Public Sub WhiteBalanceSendsItsSlidersCancelRestoresAndFinishMarksTheStep()
        ' These items start at 3 and 2 so that Cancel can be seen to put them back.
        Ui.Projector.Items(&H53) = 3
        Ui.Projector.Items(&H17) = 2
        Run(Sub()
                Ui.Main().ReconnectToolStripMenuItem.PerformClick()
                Dim w As Form10 = Ui.Forms().Form10
                w.Show()
                Ui.Slide(w.TrackBar12, -7)
                Assert.Equal(&HFFF9, Ui.Projector.Items(&H53))
                w.Button6.PerformClick()
                Assert.Equal(3, Ui.Projector.Items(&H53))
                Assert.Equal(2, Ui.Projector.Items(&H17))
                ' The form is looked up again after Cancel closed it. Its steps are then walked
                ' through to Finish.
                w = Ui.Forms().Form10
                w.Show()
                For i As Integer = 1 To 3
                    w.NextB.PerformClick()
                Next
                w.FinishB.PerformClick()
                Assert.True(Ui.Main().WhiteBalanceAdjustFinished)
                Ui.Forms().Form14.Show()
                ' After Finish sets the flag, Form14 shows Label9.
                Assert.True(Ui.Forms().Form14.Label9.Visible)
                Ui.Forms().Form14.Close()
                Ui.Forms().Form4.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub ContrastAndBrightnessSendsItsSlidersCancelRestoresAndFinishSetsItsFlag()
        ' 40 is at most 100, so Form8_Load moves TrackBar1 to it. The assertion below checks this.
        Ui.Projector.Items(&H10) = 40
        Run(Sub()
                Ui.Main()
                Assert.True(Ui.Main().connectCk())
                Dim w As Form8 = Ui.Forms().Form8
                w.Show()
                Assert.Equal(40, w.TrackBar1.Value)
                ' "CntCk" shows that Process drew the contrast pattern on load. That happens only
                ' while CheckBox1 is checked.
                Assert.Equal("CntCk", Ui.Main().TpTyp)
                Ui.Slide(w.TrackBar1, 60)
                ' Scrolling sends the new contrast at once, with no button click.
                Assert.Equal(60, Ui.Projector.Items(&H10))
                w.Button6.PerformClick()
                ' Cancel sends back the 40 that Form8_Load read.
                Assert.Equal(40, Ui.Projector.Items(&H10))
                w = Ui.Forms().Form8
                w.Show()
                ' Next moves to step 2, and Process redraws the pattern as "BrtCk".
                w.NextB.PerformClick()
                Assert.Equal("BrtCk", Ui.Main().TpTyp)
                w.FinishB.PerformClick()
                Assert.True(Ui.Main().ContrastBrightnessAdjustFinished)
                Ui.Forms().Form4.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub GammaSendsTheChosenGammaAndCancelRestoresIt()
        ' Per this test's assertions, item value 3 shows as "2.1" and choosing "2.4" sends 5.
        Ui.Projector.Items(&H22) = 3
        Run(Sub()
                Assert.True(Ui.Main().connectCk())
                Dim w As Form9 = Ui.Forms().Form9
                w.Show()
                Assert.Equal("2.1", w.ComboBox18.Text)
                ' Changing the text sends the gamma at once; Button6 must then restore 3.
                w.ComboBox18.Text = "2.4"
                Assert.Equal(5, Ui.Projector.Items(&H22))
                w.Button6.PerformClick()
                Assert.Equal(3, Ui.Projector.Items(&H22))
                w = Ui.Forms().Form9
                w.Show()
                w.NextB.PerformClick()
                w.FinishB.PerformClick()
                Assert.True(Ui.Main().GammaAdjustFinished)
                Ui.Forms().Form4.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub RealityCreationSendsResolutionCancelRestoresAndFinishMarksTheStep()
        Ui.Projector.Items(&H68) = 30
        Run(Sub()
                Assert.True(Ui.Main().connectCk())
                Dim w As Form13 = Ui.Forms().Form13
                w.Show()
                Ui.Slide(w.TrackBar1, 70)
                Assert.Equal(70, Ui.Projector.Items(&H68))
                w.Button6.PerformClick()
                Assert.Equal(30, Ui.Projector.Items(&H68))
                w = Ui.Forms().Form13
                w.Show()
                w.NextB.PerformClick()
                w.FinishB.PerformClick()
                Assert.True(Ui.Main().SuperResolutionSharpnessAdjustFinished)
                Ui.Forms().Form19.Show()
                Assert.True(Ui.Forms().Form19.Label10.Visible)
                Ui.Forms().Form19.Close()
                Ui.Forms().Form4.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub AdvancedWhiteBalanceCancelRestoresThePresetAndFinishSendsTheSliders()
        ' Both items start at 0. Opening Form12 sets &H17 to 5, and Cancel must bring it back to
        ' 0.
        Ui.Projector.Items(&H17) = 0
        Ui.Projector.Items(&H50) = 0
        Run(Sub()
                Assert.True(Ui.Main().connectCk())
                Dim w As Form12 = Ui.Forms().Form12
                w.Show()
                Assert.Equal(5, Ui.Projector.Items(&H17))
                w.Button6.PerformClick()
                Assert.Equal(0, Ui.Projector.Items(&H17))
                w = Ui.Forms().Form12
                w.Show()
                w.NextB.PerformClick()
                w.NextB.PerformClick()
                w.TrackBar9.Value = 4
                w.NextB.PerformClick()
                w.FinishB.PerformClick()
                Assert.True(Ui.Main().AdvWhiteBalanceAdjustFinished)
                Ui.Forms().Form4.Close()
            End Sub)
        ' This check runs after Run has returned. It shows that Finish sent TrackBar9's 4 to item
        ' &H50.
        Assert.Equal(4, Ui.Projector.Items(&H50))
    End Sub

    ''' <summary>
    ''' Each row gives a model and the white-point texts that Form12 is expected to show for it: x,
    ''' y, u and v.
    ''' </summary>
    <Theory>
    <InlineData("VPL-GTZ280", "0.3066", "0.3163", "0.198", "0.46")>
    <InlineData("VPL-VW1100ES", "0.313", "0.329", "0.198", "0.468")>
    Public Sub AdvancedWhiteBalanceShiftsTheWhitePointOfTheGtlFamily(ByVal model As String, ByVal x As String, ByVal y As String, ByVal u As String, ByVal v As String)
        Try
            Run(Sub()
                    Ui.MainFor(model)
                    Dim w As Form12 = Ui.Forms().Form12
                    w.Show()
                    Assert.Equal(x, w.Label11.Text)
                    Assert.Equal(y, w.Label12.Text)
                    Assert.Equal(u, w.Label20.Text)
                    Assert.Equal(v, w.Label21.Text)
                    w.Close()
                End Sub)
        Finally
            ' Finally switches back to the default model, so later tests start from it even when
            ' an assertion fails.
            Run(Sub() Ui.MainFor("VPL-GTZ280"))
        End Try
    End Sub

    <Fact>
    Public Sub DynamicRangeCheckSetsTheRangeOfTheInputInUse()
        ' Input item 1 is set to 2 so that the form shows Label34 and hides Label35 for that
        ' input. Range item &H6E starts at 0.
        Ui.Projector.Items(&H1) = 2
        Ui.Projector.Items(&H6E) = 0
        Try
            Run(Sub()
                    Ui.MainFor("VPL-VW1100ES")
                    Dim w As Form5 = Ui.Forms().Form5
                    w.Show()
                    Assert.True(w.Label34.Visible)
                    Assert.False(w.Label35.Visible)
                    ' Yes after Next writes 1. On the second pass, the first No writes 2, and a
                    ' further No with Finish leaves 0.
                    w.NextB.PerformClick()
                    w.YesB.PerformClick()
                    Assert.Equal(1, Ui.Projector.Items(&H6E))
                    w.Button6.PerformClick()
                    Assert.Equal(0, Ui.Projector.Items(&H6E))
                    w = Ui.Forms().Form5
                    w.Show()
                    w.NextB.PerformClick()
                    w.NoB.PerformClick()
                    Assert.Equal(2, Ui.Projector.Items(&H6E))
                    w.NoB.PerformClick()
                    w.FinishB.PerformClick()
                    Assert.Equal(0, Ui.Projector.Items(&H6E))
                    Assert.True(Ui.Main().DynamicRangeCheckFinished)
                    Ui.Forms().Form14.Show()
                    Assert.True(Ui.Forms().Form14.Label6.Visible)
                    Ui.Forms().Form14.Close()
                    Ui.Forms().Form4.Close()
                End Sub)
        Finally
            Run(Sub() Ui.MainFor("VPL-GTZ280"))
        End Try
    End Sub

    <Fact>
    Public Sub AGammaPointMovedByKeySendsTheCurveShown()
        Run(Sub()
                Assert.True(Ui.Main().connectCk())
                ' GamControlEn is switched on for this test and back off in Finally, even when an
                ' assertion fails.
                Ui.Main().GamControlEn = True
                Dim g As Form16 = Ui.Forms().Form16
                g.Show()
                g.ComboBox1.Text = "2.2"
                g.RadioButton3.Checked = True
                g.CheckBox2.Checked = True
                Dim w As Form6 = Ui.Forms().Form6
                w.Show()
                Try
                    ' OnKeyDown is protected, so it is reached by reflection. Invoking it on w
                    ' runs Form6's own handling of the key.
                    Dim key As Reflection.MethodInfo = GetType(Form).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    key.Invoke(w, New Object() {New KeyEventArgs(Keys.Right)})
                    key.Invoke(w, New Object() {New KeyEventArgs(Keys.Up)})
                    Assert.Equal(CInt((1 - w.Y_gam_R(1) / w.PictureBox1.Height) * 1023), Ui.Projector.GammaTable(4, 0)(1))
                Finally
                    w.Close()
                    Ui.Main().GamControlEn = False
                End Try
            End Sub)
    End Sub

End Class
