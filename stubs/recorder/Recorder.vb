' Stand-in for the memory waveform recorder (a device, not rebuilt): writes the .MEM files, or
' with --wav the .wav files, that the program reads, in the layout that README.md gives, with
' samples computed from the waveforms asked for.
'
' recorder FOLDER FILES MINUTES yy-mm-dd hh:mm:ss MODEL kHz SAMPLES PRETRIGGER% COUNTS/DIV CHANNEL... [--wav]
' CHANNEL: range/DIV (V),fundamental (Hz),rms (V),phase (deg)[,order,percent,phase (deg)]...
Module Recorder
    Const SamplesPerDiv As Integer = 100

    Sub Main(ByVal Args() As String)
        Dim Wav As Boolean = Array.IndexOf(Args, "--wav") >= 0
        Args = Array.FindAll(Args, Function(a) a <> "--wav")
        If Args.Length < 11 Then
            Console.Error.WriteLine("recorder FOLDER FILES MINUTES yy-mm-dd hh:mm:ss MODEL kHz SAMPLES PRETRIGGER% COUNTS/DIV CHANNEL... [--wav]")
            Environment.Exit(2)
        End If
        Dim Start As Date = Date.ParseExact(Args(3) & " " & Args(4), "yy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        Dim Channels As String() = Args.Skip(10).ToArray()
        IO.Directory.CreateDirectory(Args(0))
        For f As Integer = 0 To CInt(Args(1)) - 1
            Dim Name As String = IO.Path.Combine(Args(0), String.Format("WAVE{0:0000}{1}", f + 1, If(Wav, ".wav", ".MEM")))
            IO.File.WriteAllBytes(Name, Record(Start.AddMinutes(f * CDbl(Args(2))), Args(5), CDbl(Args(6)), CInt(Args(7)), Args(8), CDbl(Args(9)), Channels, Wav))
        Next f
    End Sub

    ''' <summary>One file: the header block, then the samples in counts.</summary>
    Function Record(ByVal Taken As Date, ByVal Model As String, ByVal kHz As Double, ByVal Samples As Integer, ByVal Pretrigger As String, ByVal CountsPerDiv As Double, ByVal Channels As String(), ByVal Wav As Boolean) As Byte()
        ' A 512-byte block for .MEM; for .wav 1024 bytes and the word that the reader passes over.
        Dim Header As Byte() = Enumerable.Repeat(CByte(32), If(Wav, 1026, 512)).ToArray()
        Put(Header, 1, "HW")
        Put(Header, 25, Model)
        Put(Header, 85, Taken.ToString("yy-MM-dd", Globalization.CultureInfo.InvariantCulture))
        Put(Header, 97, Taken.ToString("HH:mm:ss", Globalization.CultureInfo.InvariantCulture))
        Put(Header, 113, CStr(If(Wav, 8, Channels.Length)))
        Put(Header, 121, CStr(kHz))
        Put(Header, 129, CStr(Samples))
        Put(Header, 137, Pretrigger)
        Put(Header, 145, CStr(SamplesPerDiv))
        Put(Header, 153, CStr(CountsPerDiv))
        Dim Counts(Channels.Length - 1, Samples - 1) As Integer
        For c As Integer = 0 To Channels.Length - 1
            Dim v As Double() = Array.ConvertAll(Channels(c).Split(","c), Function(x) CDbl(x))
            Put(Header, 161 + c * 8, CStr(v(0)))
            For n As Integer = 0 To Samples - 1
                Dim t As Double = n / (kHz * 1000)
                ' The fundamental, then each harmonic as a percentage of it.
                Dim Volts As Double = v(2) * Math.Sqrt(2) * Math.Sin(2 * Math.PI * v(1) * t + v(3) * Math.PI / 180)
                For h As Integer = 4 To v.Length - 3 Step 3
                    Volts += v(2) * v(h + 1) / 100 * Math.Sqrt(2) * Math.Sin(2 * Math.PI * v(1) * v(h) * t + v(h + 2) * Math.PI / 180)
                Next h
                Counts(c, n) = CInt(Math.Round(Volts / v(0) * CountsPerDiv))
            Next n
        Next c
        Dim Data As New IO.MemoryStream
        Data.Write(Header, 0, Header.Length)
        If Wav Then
            ' A block per channel; a sample is two little-endian words: its high byte plus 8, its low byte.
            For c As Integer = 0 To Channels.Length - 1
                For n As Integer = 0 To Samples - 1
                    Dim High As Integer = CInt(Math.Floor(Counts(c, n) / 256))
                    Data.Write(BitConverter.GetBytes(CShort(High + 8)), 0, 2)
                    Data.Write(BitConverter.GetBytes(CShort(Counts(c, n) - High * 256)), 0, 2)
                Next n
            Next c
        Else
            ' Channels interleaved, each sample a big-endian word with 8192 as zero.
            For n As Integer = 0 To Samples - 1
                For c As Integer = 0 To Channels.Length - 1
                    Data.WriteByte(CByte((Counts(c, n) + 8192) \ 256))
                    Data.WriteByte(CByte((Counts(c, n) + 8192) Mod 256))
                Next c
            Next n
        End If
        Return Data.ToArray()
    End Function

    ''' <summary>Writes Text in ASCII from the 1-based position Pos.</summary>
    Sub Put(ByVal Header As Byte(), ByVal Pos As Integer, ByVal Text As String)
        Text.Select(Function(ch) CByte(AscW(ch))).ToArray().CopyTo(Header, Pos - 1)
    End Sub
End Module
