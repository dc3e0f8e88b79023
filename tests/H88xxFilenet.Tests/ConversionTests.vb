''' <summary>The wiring check, the conversion and the rules that the conversion rests on.</summary>
Public Class ConversionTests

    ''' <summary>Reads record k of a result file: its date and time, and per order from 1 the
    ''' voltages and, after them, the first feeder's currents.</summary>
    Private Shared Function Result(ByVal Name As String, ByVal k As Integer, ByRef Stamp As String) As Single()
        Using Reader As New IO.BinaryReader(IO.File.OpenRead(Name))
            Reader.BaseStream.Position = k * 3078
            Stamp = Reader.ReadSingle() & " " & Reader.ReadInt16()
            Return Enumerable.Range(0, 512).Select(Function(i) Reader.ReadSingle()).ToArray()
        End Using
    End Function

    Private Shared Function Convert(ByVal Folder As String, ByVal Extra As String, Optional ByRef Printed As String = Nothing) As String
        Dim Output As String = IO.Path.Combine(Folder, "result")
        Dim Code As Integer = -1
        Printed = Run(Reflection.Assembly.GetExecutingAssembly().Location, "convert " & Folder & " " & Output & Extra, Code)
        Assert.Equal(0, Code)
        Assert.DoesNotContain("not ended", Printed)
        Return Output
    End Function

    Private Shared Output As String

    ''' <summary>Form01 in a folder of stand-in files, its wiring check done and cancelled, and
    ''' Form03 loaded on an output file, as the conversion starts. The program keeps the output
    ''' open as its file 2, which only the program can close, so this is done once.</summary>
    Private Shared Sub Prepare()
        If Output IsNot Nothing Then Return
        Dim Folder As String = Record("1 60 24-01-15 10:00:00 8835 " & TwoWattmeter)
        Open(Folder)
        F2.Show()
        F2._Command1_0.PerformClick()
        Output = IO.Path.Combine(Folder, "out.hn1")
        F1.Label7.Text = Output
        Raise(F3, "OnLoad")
    End Sub

    <Fact>
    Public Sub WiringCheckShowsTheFundamentalAndCancelReturns()
        Open(Record("1 60 24-01-15 10:00:00 8835 " & TwoWattmeter))
        F2.Show()
        Assert.Equal("基本波周波数 50.00Hz", F2.Label4.Text)
        Assert.StartsWith("入力電圧,Vr-s= 600", F2.Label2.Text)
        Assert.True(F2.Label2.Text.Contains("入力電流,I1r= 3.0A ,I1t= 3.0A"), F2.Label2.Text)
        F2._Command1_0.PerformClick()
        Assert.False(F2.Visible)
        Assert.Equal(0S, fom03go)
        ' 単相２線 takes feeder 1's current from ch2, with ch2's range.
        Open(Record("1 60 24-01-15 10:00:00 8835 10 1000 2 160 50,50,100,0,5,5,0 0.5,50,0.3,-30,5,10,0"))
        Try
            F1._Option2_0.Checked = True
            F2.Show()
            Assert.True(F2.Label2.Text.Contains("入力電流,I1r= 3.0A"), F2.Label2.Text)
            F2._Command1_0.PerformClick()
        Finally
            F1._Option2_2.Checked = True
            F1._Option5_2.Checked = True
        End Try
    End Sub

    <Fact>
    Public Sub ConversionWritesARecordPerFile()
        Dim Output As String = Convert(Record("3 60 24-01-15 10:00:00 8835 " & TwoWattmeter), "")
        Assert.Equal(3 * 3078, New IO.FileInfo(Output & ".hn1").Length)
        Dim Stamp As String = ""
        Dim Values As Single() = Result(Output & ".hn1", 2, Stamp)
        Assert.Equal("240115 1200", Stamp)
        ' 100 V rms times the PT ratio 60, with its 5 % fifth; 3 A with its 10 % fifth.
        Assert.InRange(Values(0), 5970, 6030)
        Assert.InRange(Values(4) / Values(0), 0.049, 0.051)
        Assert.InRange(Values(2) / Values(0), 0, 0.002)
        Assert.InRange(Values(256), 2.97, 3.03)
        Assert.InRange(Values(260) / Values(256), 0.098, 0.102)
        Output = Convert(Record("1 60 24-01-15 10:00:00 8835 10 1000 2 160 50,50,100,0,5,5,0 0.5,50,0.3,-30,5,10,0"), " 0")
        Assert.InRange(Result(Output & ".hn1", 0, Stamp)(256), 2.97, 3.03)
    End Sub

    <Fact>
    Public Sub EachFeederIsWorkedOutOnItsOwn()
        ' Feeder 2, wired the other way round and set 反転, is feeder 1 with its fifth-order currents a
        ' quarter turn on.
        Dim Folder As String = Record("1 60 24-01-15 10:00:00 8835 " & TwoWattmeter & " 0.5,50,0.3,150,5,10,270 0.5,50,0.3,270,5,10,150")
        Dim Printed As String = Nothing
        Dim Saved As String = Convert(Folder, " 2 2 2", Printed)
        Dim Angle As Short() = Printed.Split({"rht "}, StringSplitOptions.None)(1).Split(" "c).Select(Function(a) CShort(a)).ToArray()
        Assert.InRange(Math.Abs(Math.Abs(Angle(1) - Angle(0)) - 180), 88, 92)
        ' Feeder 2's currents follow the voltages and feeder 1's currents and angles in the record.
        Dim Bytes As Byte() = IO.File.ReadAllBytes(Saved & ".hn2")
        Assert.InRange(BitConverter.ToSingle(Bytes, 6 + 1024 + 1536), 2.97!, 3.03!)
    End Sub

    <Fact>
    Public Sub ThreePhase3MWritesEachPhaseToItsOwnFile()
        Dim Output As String = Convert(Record("2 60 24-01-15 13:45:00 8835 " & TwoWattmeter), " 4")
        For Each Name As String In {Output & ".hn1", Output & "2.hn1", Output & "3.hn1"}
            Assert.Equal(2 * 3078, New IO.FileInfo(Name).Length)
            Dim Stamp As String = ""
            Dim Values As Single() = Result(Name, 1, Stamp)
            Assert.Equal("240115 1445", Stamp)
            ' Each phase voltage is the line voltage over √3.
            Assert.InRange(Values(0), 3440, 3490)
            Assert.InRange(Values(4) / Values(0), 0.049, 0.051)
        Next
    End Sub

    <Fact>
    Public Sub ZeroCrossingIsFoundOrMissed()
        Dim f0 As Short = 5
        ReDim Fdt(1000, 3)
        Assert.Equal(-1.0!, x_clos(f0, 1S, 1000.0!))
        For n As Integer = 0 To 1000
            Fdt(n, 0) = CShort(1000 * Math.Sin(2 * Math.PI * (n - 37.25) / 200))
        Next n
        f0 = 5
        Assert.InRange(x_clos(f0, 1S, 1000.0!), 37.1!, 37.4!)
        f0 = 150
        Assert.InRange(x_clos(f0, 1S, 1000.0!), 237.1!, 237.4!)
        f0 = 950
        Assert.Equal(-1.0!, x_clos(f0, 1S, 1000.0!))
    End Sub

    <Fact>
    Public Sub FftWithForm03sTablesGivesEachOrdersSineAndCosine()
        Prepare()
        For n As Integer = 0 To P
            Dat(0, n) = CSng(100 * Math.Sin(2 * Math.PI * 3 * n / P) + 40 * Math.Cos(2 * Math.PI * n / P))
        Next n
        Dim Row As Short = 0
        ReDim fti(P), r(P)
        FFT(br, P, l0, fti, r, Row)
        Assert.InRange(fti(P - 3) - fti(3), 99.9!, 100.1!)
        Assert.InRange(r(3) + r(P - 3), -0.1!, 0.1!)
        Assert.InRange(r(1) + r(P - 1), 39.9!, 40.1!)
        Assert.InRange(fti(P - 1) - fti(1), -0.1!, 0.1!)
    End Sub

    <Fact>
    Public Sub DatSaveSkipsARepeatedTimestampUnlessCheck3()
        Prepare()
        Dim acunt As Short
        Try
            F1.Label15(0).Text = "24-02-03"
            F1.Label15(1).Text = "04:05"
            F1.Check3.CheckState = CheckState.Unchecked
            ' A written record clears the sums and the count; a skipped one keeps them.
            vta(1) = 5 : acunt = 1 : DatSave(acunt)
            Assert.Equal({0S, 0.0!}, {acunt, vta(1)})
            vta(1) = 5 : acunt = 1 : DatSave(acunt)
            Assert.Equal({1S, 5.0!}, {acunt, vta(1)})
            F1.Check3.CheckState = CheckState.Checked
            DatSave(acunt)
            Assert.Equal({0S, 0.0!}, {acunt, vta(1)})
        Finally
            F1.Check3.CheckState = CheckState.Checked
        End Try
    End Sub

    <Fact>
    Public Sub DataPrintTablesPutOddOrdersLeftAndTotalsLast()
        Prepare()
        vt(1) = 6000 : vt(2) = 60 : vt(3) = 120 : vh(3) = 2 : vht = 134.2
        VDt(3, 1) = 118
        Data_Print(2)
        Assert.Equal({"1次", "6000.0V"}, {F3.Grid01.Item(0, 0).Value, F3.Grid01.Item(1, 0).Value})
        Assert.Equal({"3次", "120.0V", "2.0%"}, {F3.Grid01.Item(0, 1).Value, F3.Grid01.Item(1, 1).Value, F3.Grid01.Item(2, 1).Value})
        Assert.Equal({"2次", "60.0V"}, {F3.Grid02.Item(0, 0).Value, F3.Grid02.Item(1, 0).Value})
        Dim Last As Integer = CInt(hr) \ 2
        Assert.Equal({"総合", "134.2V", "2.2%"}, {F3.Grid02.Item(0, Last).Value, F3.Grid02.Item(1, Last).Value, F3.Grid02.Item(2, Last).Value})
        Assert.Equal("実効値", F3.Grid01.Item(0, Last + 1).Value)
        Assert.Equal("全歪", F3.Grid02.Item(0, Last + 1).Value)
        Data_Print(3)
        Assert.Equal({"3次", "118.0V"}, {F3.Grid01.Item(0, 1).Value, F3.Grid01.Item(2, 1).Value})
    End Sub
End Class
