''' <summary>Form01, the settings window: its start, its settings rules and its exit.</summary>
Public Class SettingsTests

    <Fact>
    Public Sub StartShowsTheWindowAndListsTheCurrentFolder()
        Dim Folder As String = Record("3 60 24-01-15 10:00:00 8835 " & TwoWattmeter)
        ' Open sets the current directory and shows F1 for the first time, as the program's start
        ' does.
        Open(Folder)
        Assert.True(F1.Visible)
        ' The folder list is in name order, and the count label agrees with it.
        Assert.Equal({"WAVE0001.MEM", "WAVE0002.MEM", "WAVE0003.MEM"}, F1.File1.Items.Cast(Of String).ToArray())
        Assert.Equal("3", F1.Label36(2).Text)
        ' Feeders 1 to 7, each once, from MaxCh = 16 channels.
        Assert.Equal({1.0, 2.0, 3.0, 4.0, 5.0, 6.0, 7.0}, F1.Combo1.Items.Cast(Of String).Select(Function(c) Val(c)).ToArray())
    End Sub

    <Fact>
    Public Sub SaveFormatSetsTheOutputExtension()
        Open(Record("1 60 24-01-15 10:00:00 8835 " & TwoWattmeter))
        F1.Label7.Text = "/tmp/result"
        ' Label7 holds a bare name, and each save-format option appends its own extension.
        F1._Option8_0.Checked = True
        Assert.Equal("/tmp/result.hm1", F1.Label7.Text)
        F1._Option8_3.Checked = True
        ' Choosing another format replaces the extension instead of adding a second one.
        Assert.Equal("/tmp/result.hv1", F1.Label7.Text)
        Assert.True(F1.Command4.Enabled)
        F1._Option8_4.Checked = True
        Assert.Equal("/tmp/result.hn1", F1.Label7.Text)
        ' Only a "." in the file's own name starts its extension.
        F1.Label7.Text = "/tmp/h88.out/result"
        F1._Option8_3.Checked = True
        ' The dot in "h88.out" belongs to the folder, so ".hv1" is added after "result" and
        ' nothing is cut.
        Assert.Equal("/tmp/h88.out/result.hv1", F1.Label7.Text)
        F1._Option8_4.Checked = True
        ' The extension counts the feeders.
        F1.Combo1.SelectedIndex = 1
        ' Index 1 is two feeders, so the last digit of the extension becomes 2.
        Assert.Equal("/tmp/h88.out/result.hn2", F1.Label7.Text)
        F1.Combo1.SelectedIndex = 0
        ' With one feeder again, Option1_2 is selected and Option1_0 cannot be chosen.
        Assert.True(F1._Option1_2.Checked)
        Assert.False(F1._Option1_0.Enabled)
    End Sub

    <Fact>
    Public Sub MeasurementTypeEnablesItsGroups()
        Open(Record("1 60 24-01-15 10:00:00 8835 " & TwoWattmeter))
        F1._Option2_0.Checked = True
        ' Type 0 turns off all three groups and sets Q(2) to 0.
        Assert.False(F1.Frame4.Enabled)
        Assert.False(F1.Frame6.Enabled)
        Assert.False(F1.Frame9.Enabled)
        Assert.Equal(0, Q(2))
        F1._Option2_3.Checked = True
        ' Type 3 enables only Frame9.
        Assert.True(F1.Frame9.Enabled)
        Assert.False(F1.Frame4.Enabled)
        F1._Option2_2.Checked = True
        Assert.True(F1.Frame4.Enabled)
        Assert.True(F1.Frame6.Enabled)
        Assert.False(F1.Frame9.Enabled)
        ' Type 2 enables Frame4 and Frame6 and selects Option9_2.
        Assert.True(F1._Option9_2.Checked)
    End Sub

    <Fact>
    Public Sub ChannelChoicesSwapToStayDistinct()
        Open(Record("1 60 24-01-15 10:00:00 8835 " & TwoWattmeter))
        ' The four groups are first set to ch1 to ch4, so the test starts from a known state,
        ' whatever earlier tests left.
        F1._Option3_0.Checked = True
        F1._Option4_1.Checked = True
        F1._Option5_2.Checked = True
        F1._Option6_3.Checked = True
        ' Voltage 1 takes ch2: voltage 2, which held it, takes ch1.
        F1._Option3_1.Checked = True
        ' CH lists the chosen channel numbers for voltage 1, voltage 2, current 1 and current 2.
        Assert.Equal({2S, 1S, 3S, 4S}, CH.Take(4).ToArray())
        Assert.True(F1._Option4_0.Checked)
        ' Current 2 takes ch3 from current 1, which takes ch4.
        F1._Option6_2.Checked = True
        Assert.Equal({2S, 1S, 4S, 3S}, CH.Take(4).ToArray())
        Assert.True(F1._Option5_3.Checked)
        F1._Option3_0.Checked = True
        F1._Option5_2.Checked = True
        ' Re-choosing ch1 and ch3 swaps them back, restoring 1, 2, 3, 4 for other tests.
        Assert.Equal({1S, 2S, 3S, 4S}, CH.Take(4).ToArray())
    End Sub

    <Fact>
    Public Sub EntriesCopyOnLeaveAndFallBackWhenBlank()
        Open(Record("1 60 24-01-15 10:00:00 8835 " & TwoWattmeter))
        F1._Text10_1.Text = "5"
        ' Leave only fires on a change of focus, so its handler is called through reflection.
        Raise(F1._Text10_1, "OnLeave")
        ' The value is copied into Text10_8 and CT(8), while Text10_0 keeps its own value.
        Assert.Equal("5", F1._Text10_8.Text)
        Assert.Equal(5.0!, CT(8))
        Assert.Equal("1", F1._Text10_0.Text)
        F1._Text10_3.Text = "0"
        Raise(F1._Text10_3, "OnLeave")
        ' An entry of 0 is replaced by 1, and the 1 is also copied into Text10_4.
        Assert.Equal("1", F1._Text10_3.Text)
        Assert.Equal("1", F1._Text10_4.Text)
        F1._Text11_0.Text = ""
        Raise(F1._Text11_0, "OnLeave")
        ' A blank entry falls back to 0.1, which is copied into Text11_8 as well.
        Assert.Equal("0.1", F1._Text11_0.Text)
        Assert.Equal("0.1", F1._Text11_8.Text)
        Assert.Equal(2.0!, Ir(8))
        ' The shunt's two boxes stay reciprocal, with 0.2 as their product.
        F1._Text1_0.Text = "0.05"
        Raise(F1._Text1_0, "OnLeave")
        ' 0.05 × 4 = 0.2.
        Assert.Equal("4", F1._Text1_1.Text)
        F1._Text1_1.Text = ""
        Raise(F1._Text1_1, "OnLeave")
        Assert.Equal("0.01", F1._Text1_0.Text)
        Assert.Equal(0.01!, Ir(0))
        ' Back to the defaults for the other tests.
        F1._Text10_0.Text = "1" : Raise(F1._Text10_0, "OnLeave")
        F1._Text11_0.Text = "2" : Raise(F1._Text11_0, "OnLeave")
        F1._Text1_0.Text = "0.1" : Raise(F1._Text1_0, "OnLeave")
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim Folder As String = Record("1 60 24-01-15 10:00:00 8835 " & TwoWattmeter)
        Dim Code As Integer = -1
        ' The test assembly runs itself as a separate process, whose Main reads "exit FOLDER" and
        ' clicks Command5. Code starts at -1, so a run that never reports an exit code fails the
        ' test.
        Dim Output As String = Run(Reflection.Assembly.GetExecutingAssembly().Location, "exit " & Folder, Code)
        Assert.Equal(0, Code)
        ' "not ended" is printed only if the program returns from the click instead of ending
        ' there.
        Assert.DoesNotContain("not ended", Output)
    End Sub
End Class
