Imports Projector_Calibration_Pro

Public Class StatusTests

    <Fact>
    Public Sub ReconnectReadsModelInputAndSettingsFromTheProjector()
        ' These primed items must show up in the controls after the reconnect; &H10 appears as
        ' TrackBar3's 42.
        Ui.Projector.Items(&H10) = 42
        Ui.Projector.Items(&H22) = 4
        Run(Sub()
                Dim f As Form1 = Ui.Main()
                Assert.Equal("127.0.0.1", f.IpAdrLabel.Text)
                f.ReconnectToolStripMenuItem.PerformClick()
                Assert.Equal("VPL-GTZ280", f.ModelLabelBox.Text)
                Assert.Equal("Display Port1", f.ComboBox9.Text)
                Assert.Equal("Cinema Film 1", f.ComboBox1.Text)
                Assert.Equal(42, f.TrackBar3.Value)
                Assert.Equal("2.2", f.ComboBox18.Text)
                Assert.Contains("Connected", f.TextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReconnectWithoutProjectorShowsTheFailureAndSendsNothing()
        Run(Sub()
                Dim f As Form1 = Ui.Main()
                f.IpAdrLabel.Text = "127.0.0.2"
                Try
                    f.ReconnectToolStripMenuItem.PerformClick()
                    Assert.Contains("Cannot connect", f.TextBox1.Text)
                    f.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 10 00")
                    Assert.Equal("", f.sdcpGetData)
                Finally
                    ' The address is put back because the default Form1 is shared with later
                    ' tests.
                    f.IpAdrLabel.Text = "127.0.0.1"
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub RepliesAreUpperCaseHexWithTheHeaderAndSetsReachTheProjector()
        Run(Sub()
                Dim f As Form1 = Ui.Main()
                Assert.True(f.connectCk())
                f.SDCPsendPJ(f.getSDCPcmd("Contrast", f.cHex(-30)) & " ")
                ' The reply to a set is the bare header ending in 00, in upper case.
                Assert.Equal("02 0A 53 4F 4E 59 01 00 10 00", f.sdcpGetData)
                ' The get is sent in lower case, but its reply still comes back in upper case.
                f.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 10 00")
                ' The get answers with the length 02 and then FF E2, the -30 just set, and
                ' getDataLength2 picks out the last byte.
                Assert.Equal("02 0A 53 4F 4E 59 01 00 10 02 FF E2", f.sdcpGetData)
                Assert.Equal("E2", f.getDataLength2())
                ' While demoMode is on nothing is sent, so no reply is stored.
                f.demoMode = True
                f.SDCPsendPJ("02 0a 53 4f 4e 59 01 00 10 00")
                f.demoMode = False
                Assert.Equal("", f.sdcpGetData)
            End Sub)
        ' The Contrast set reached item &H10 as &HFFE2, which is -30 in 16 bits.
        Assert.Equal(&HFFE2, Ui.Projector.Items(&H10))
    End Sub

    <Fact>
    Public Sub CHexGivesTwoBytesInTwosComplement()
        Dim f As Form1 = Run(Function() Ui.Main())
        ' Two bytes, high byte first: 30 is 00 1E, 1023 is 03 FF, and -30 becomes 65536 - 30 =
        ' 65506, which is FF E2.
        Assert.Equal("00 1E", f.cHex(30))
        Assert.Equal("03 FF", f.cHex(1023))
        Assert.Equal("FF E2", f.cHex(-30))
    End Sub

    ''' <summary>
    ''' Each row gives a model name and the expected GTLType, PhoenixType and ValType results; one
    ''' row expects all three to be False.
    ''' </summary>
    <Theory>
    <InlineData("VPL-GTZ280", True, False, False)>
    <InlineData("VPL-VW695ES", True, False, False)>
    <InlineData("VPL-GT100", False, True, False)>
    <InlineData("VPL-VW1100ES", False, False, False)>
    <InlineData("VPL-VW500ES", False, False, True)>
    <InlineData("VPL-GTZ1", False, False, True)>
    Public Sub ModelNameDecidesTheModelFamily(ByVal model As String, ByVal gtl As Boolean, ByVal phoenix As Boolean, ByVal val As Boolean)
        Ui.Projector.ModelName = model
        Try
            Run(Sub()
                    ' A new Form1 is used so that no model flags are left over from earlier tests
                    ' on the default instance.
                    Using f As New Form1()
                        f.IpAdrLabel.Text = "127.0.0.1"
                        Assert.True(f.connectCk())
                        Assert.Equal(model, f.getModelName())
                        Assert.Contains(model, f.ModelLabelBox.Items.Cast(Of String)())
                        ' The name read is selected in ModelLabelBox before the family checks are
                        ' made.
                        f.ModelLabelBox.Text = model
                        Assert.Equal(gtl, f.GTLType())
                        Assert.Equal(phoenix, f.PhoenixType())
                        Assert.Equal(val, f.ValType())
                    End Using
                End Sub)
        Finally
            Ui.Projector.ModelName = "VPL-GTZ280"
        End Try
    End Sub

    <Fact>
    Public Sub EachModelSeenIsListedUnderItsOwnName()
        Try
            Run(Sub()
                    Using f As New Form1()
                        f.IpAdrLabel.Text = "127.0.0.1"
                        ' One form connects twice, and each model read is added to ModelLabelBox
                        ' in the order seen, with no other entries.
                        For Each model As String In {"VPL-VW558", "VPL-HW48"}
                            Ui.Projector.ModelName = model
                            Assert.True(f.connectCk())
                            f.getModelName()
                        Next
                        Assert.Equal({"VPL-VW558", "VPL-HW48"}, f.ModelLabelBox.Items.Cast(Of String)())
                    End Using
                End Sub)
        Finally
            Ui.Projector.ModelName = "VPL-GTZ280"
        End Try
    End Sub

    <Fact>
    Public Sub ReconnectOnAValTypeModelKeepsTheProjectorsMotionflow()
        Ui.Projector.ModelName = "VPL-VW558"
        Ui.Projector.Items(&H58) = 0
        Ui.Projector.Items(&H59) = 4
        Try
            Run(Sub()
                    Using f As New Form1()
                        f.IpAdrLabel.Text = "127.0.0.1"
                        f.ReconnectToolStripMenuItem.PerformClick()
                        Assert.Equal("Combination", f.ComboBox6.Text)
                    End Using
                End Sub)
            ' Item &H59 must still hold 4 after the reconnect on this model.
            Assert.Equal(4, Ui.Projector.Items(&H59))
        Finally
            Ui.Projector.ModelName = "VPL-GTZ280"
        End Try
    End Sub

    <Fact>
    Public Sub SettingsFileIsReadAtStartAndWrittenBack()
        ' SettingFile is shared, so the test works on a temporary copy and, in the Finally, puts
        ' the path back and deletes the copy.
        Dim original As String = Form1.SettingFile
        Dim copy As String = IO.Path.GetTempFileName()
        IO.File.Copy(original, copy, True)
        Form1.SettingFile = copy
        Try
            Run(Sub()
                    Using f As New Form1()
                        f.Show()
                        ' Item 13 of ListBox1 is filled from the file when the form is shown.
                        Assert.Equal("1080p", f.ListBox1.Items(13))
                        Assert.True(f.OnToolStripMenuItem1.Checked)
                        f.OffToolStripMenuItem1.PerformClick()
                    End Using
                    ' By the end of the Using the click has been written to the file, whose
                    ' sixteenth line, at index 15, then reads Off.
                    Assert.Equal("Off", IO.File.ReadAllLines(copy)(15))
                    ' A second form that reads the same file starts with Off checked and On
                    ' unchecked.
                    Using f As New Form1()
                        f.Show()
                        Assert.True(f.OffToolStripMenuItem1.Checked)
                        Assert.False(f.OnToolStripMenuItem1.Checked)
                    End Using
                End Sub)
        Finally
            Form1.SettingFile = original
            IO.File.Delete(copy)
        End Try
    End Sub

End Class
