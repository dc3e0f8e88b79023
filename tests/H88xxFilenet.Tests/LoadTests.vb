''' <summary>Loading recorder files: listing, header information, time offset and decoding.</summary>
Public Class LoadTests

    <Fact>
    Public Sub BrowseListsByTimeAndShowsTheChosenFile()
        Dim Folder As String = Record("3 60 24-01-15 10:00:00 8835 " & TwoWattmeter)
        ' The earliest recording now has the last name.
        IO.File.Move(IO.Path.Combine(Folder, "WAVE0001.MEM"), IO.Path.Combine(Folder, "ZZZ.MEM"))
        Open(Folder)
        Assert.Equal(CStr(#1/15/2024 10:00:00 AM#), F1.Label36(0).Text)
        Assert.Equal(CStr(#1/15/2024 12:00:00 PM#), F1.Label36(1).Text)
        Assert.Equal("3", F1.Label36(2).Text)
        ' The first file shown is the earliest recording, though after the rename its name sorts
        ' last in the folder.
        Assert.Equal("ZZZ.MEM", F1.InFileName.Text)
        ' These header labels come from the file that is shown, so they describe ZZZ.MEM, the
        ' 10:00 recording.
        Assert.Equal({"8835", "24-01-15", "10:00", "10ms", "10"}, {F1.Label28(0).Text, F1.Label15(0).Text, F1.Label15(1).Text, F1.Label15(2).Text, F1.Label15(3).Text})
        Assert.Equal({"10", "1000", "2", "100", "100", "160"}, {F1.Label21.Text, F1.LabASn.Text, F1.Label26(0).Text, F1.Label26(1).Text, F1.T_Div.Text, F1.V_Div.Text})
        Assert.Equal({"50V", "50V", "0.5V", "0.5V"}, {F1.Label14(0).Text, F1.Label14(1).Text, F1.Label14(2).Text, F1.Label14(3).Text})
        Assert.True(F1.Label14(3).Enabled)
        ' With four channels recorded, the fifth range label stays disabled. Its neighbour
        ' Label14(3) matches Vl(3), 0.5 V.
        Assert.False(F1.Label14(4).Enabled)
        Assert.Equal(0.5!, Vl(3))
        Assert.Equal(35S, Tip)
        Assert.Equal(4S, ChN)
        ' Choosing the third recording reloads the header, so the start time moves two hours on,
        ' to 12:00.
        F1.File1.SelectedItem = "WAVE0003.MEM"
        Assert.Equal("12:00", F1.Label15(1).Text)
        ' Another folder is listed anew.
        Open(Record("2 10 24-03-01 08:00:00 MR8880 " & TwoWattmeter))
        ' F1 is already visible here, so Open only re-points Dir1. The file count, model and Tip
        ' must still follow the new folder and not keep the old one.
        Assert.Equal("2", F1.Label36(2).Text)
        Assert.Equal("MR8880", F1.Label28(0).Text)
        Assert.Equal(80S, Tip)
    End Sub

    <Fact>
    Public Sub AFileThatIsNoRecorderFileIsLeftUnread()
        Dim Folder As String = Record("1 60 24-01-15 11:00:00 8835 " & TwoWattmeter)
        IO.File.WriteAllText(IO.Path.Combine(Folder, "JUNK.MEM"), New String("x"c, 600))
        Open(Folder)
        F1.File1.SelectedItem = "WAVE0001.MEM"
        ' Loading JUNK.MEM is not accepted: its name is shown, but the header labels keep the
        ' values of WAVE0001.MEM.
        F1.File1.SelectedItem = "JUNK.MEM"
        Assert.Equal("JUNK.MEM", F1.InFileName.Text)
        Assert.Equal("11:00", F1.Label15(1).Text)
        Assert.Equal("8835", F1.Label28(0).Text)
    End Sub

    <Fact>
    Public Sub Check4ListsAndLoadsWavFiles()
        Dim Folder As String = Record("1 60 24-01-15 10:00:00 8835 " & TwoWattmeter)
        Dim Wav As String = Record("1 60 24-01-15 10:00:00 8835 " & TwoWattmeter & " --wav")
        ' The .wav copy sits in the same folder as the .MEM file, so one folder holds both kinds.
        IO.File.Copy(IO.Path.Combine(Wav, "WAVE0001.wav"), IO.Path.Combine(Folder, "WAVE0001.wav"))
        Open(Folder)
        ' The forms are shared default instances, so Fdt is copied before the switch, while it
        ' still holds the .MEM decoding.
        Dim FromMem(,) As Short = CType(Fdt.Clone(), Short(,))
        Try
            F1.Check4.CheckState = CheckState.Checked
            Assert.Equal({"WAVE0001.wav"}, F1.File1.Items.Cast(Of String).ToArray())
            Assert.Equal("WAVE0001.wav", F1.InFileName.Text)
            Assert.Equal(8S, ChN)
            Assert.False(F1.Label14(4).Enabled)
            ' All 1000 samples of the four recorded channels must decode the same from either
            ' format, even though ChN now reads 8.
            For n As Integer = 0 To 999
                For c As Integer = 0 To 3
                    Assert.Equal(FromMem(n, c), Fdt(n, c))
                Next c
            Next n
        Finally
            ' Unchecking must bring the .MEM listing back, because later tests reuse this same F1.
            F1.Check4.CheckState = CheckState.Unchecked
            Assert.Equal("WAVE0001.MEM", F1.InFileName.Text)
        End Try
    End Sub

    <Fact>
    Public Sub TimeOffsetShiftsAcrossMidnightAndMonthEnd()
        Open(Record("1 60 24-01-31 23:30:00 8835 " & TwoWattmeter))
        Try
            ' The offset is applied in hours: 23:30 plus 9 h is 08:30, on the next day, and 31
            ' January rolls over to 1 February.
            F1.Text4.Text = "9"
            Assert.Equal("24-02-01", F1.Label15(0).Text)
            Assert.Equal("08:30", F1.Label15(1).Text)
            ' 2024 is a leap year: the day after 28 February is 29 February.
            Open(Record("1 60 24-02-28 23:30:00 8835 " & TwoWattmeter))
            Assert.Equal("24-02-29", F1.Label15(0).Text)
            Assert.Equal("08:30", F1.Label15(1).Text)
        Finally
            F1.Text4.Text = "0"
        End Try
        ' With the offset back at 0, the date is worked out again from the header rather than by
        ' undoing the earlier shift.
        Assert.Equal("24-02-28", F1.Label15(0).Text)
    End Sub

    <Fact>
    Public Sub DecodingRemovesTheOffsetAndAppliesInversionsAndSwap()
        Open(Record("1 60 24-01-15 10:00:00 8835 " & TwoWattmeter))
        ' A quarter cycle in: 100 V rms and its fifth, √2 × 105 V at 50 V per DIV of 160 counts.
        Assert.Equal(475S, Fdt(50, 0))
        ' 100 samples at 10 kHz is half a 50 Hz cycle. The fundamental and its fifth both change
        ' sign there, so 475 becomes -475.
        Assert.Equal(-475S, Fdt(150, 0))
        ' Plain keeps the decoding with no box checked, for the comparisons below.
        Dim Plain(,) As Short = CType(Fdt.Clone(), Short(,))
        Try
            F1._Check1_0.CheckState = CheckState.Checked
            Assert.True(F1._Check1_14.Checked)
            ' The file is decoded again so the boxes take effect. Ch3 and ch4 then come back
            ' negated, and ch1 is unchanged.
            F1.InFileName_Change()
            Assert.Equal({-Plain(40, 2), -Plain(40, 3), Plain(40, 0)}, {Fdt(40, 2), Fdt(40, 3), Fdt(40, 0)})
            F1._Check1_0.CheckState = CheckState.Unchecked
            ' No explicit decode follows this box: checking it is enough for ch1 to come back
            ' negated.
            F1._Check6_0.CheckState = CheckState.Checked
            Assert.Equal({-Plain(40, 0), Plain(40, 1), Plain(40, 2)}, {Fdt(40, 0), Fdt(40, 1), Fdt(40, 2)})
            F1._Check6_0.CheckState = CheckState.Unchecked
            F1.Check2.CheckState = CheckState.Checked
            ' After a new decode, Check2 makes ch1 and ch2 trade places.
            F1.InFileName_Change()
            Assert.Equal({Plain(40, 1), Plain(40, 0)}, {Fdt(40, 0), Fdt(40, 1)})
            F1.Check2.CheckState = CheckState.Unchecked
            ' Past 32767 samples the inversion still reaches the last one.
            F1._Check6_0.CheckState = CheckState.Checked
            Open(Record("1 60 24-01-15 10:00:00 8835 " & TwoWattmeter.Replace("10 1000", "10 40000")))
            ' The period is 200 samples. 39950 is 150 past a whole number of periods, where the
            ' plain value is -475, so it reads 475 once inverted. 39850 is 50 past one, so it
            ' reads -475.
            Assert.Equal({475S, -475S}, {Fdt(39950, 0), Fdt(39850, 0)})
        Finally
            ' Every box is cleared and the file decoded again, so the shared form is left as the
            ' other tests expect.
            F1._Check1_0.CheckState = CheckState.Unchecked
            F1._Check6_0.CheckState = CheckState.Unchecked
            F1.Check2.CheckState = CheckState.Unchecked
            F1.InFileName_Change()
        End Try
    End Sub
End Class
