''' <summary>
''' Test helpers: folders of stand-in recorder files, and the program's own windows opened as
''' Sub Main opens them, with the modal windows answered as a user answers them.
''' </summary>
Module Driver
    ''' <summary>The default 三相２Ｍ wiring at 10 kHz, 1000 samples: line voltages of 100 V rms
    ''' with a 5 % fifth on ch1 and ch2, currents of 0.3 V rms (3 A at 0.1 Ω) with a 10 % fifth on
    ''' ch3 and ch4.</summary>
    Public Const TwoWattmeter As String = "10 1000 2 160 50,50,100,0,5,5,0 50,50,100,60,5,5,300 0.5,50,0.3,-30,5,10,0 0.5,50,0.3,90,5,10,240"

    Private WithEvents Answer As New Timer With {.Interval = 100}

    Public ReadOnly Property F1 As Form01
        Get
            Return H88xxFile_net.My.MyProject.Forms.Form01
        End Get
    End Property

    Public ReadOnly Property F2 As Form02
        Get
            Return H88xxFile_net.My.MyProject.Forms.Form02
        End Get
    End Property

    Public ReadOnly Property F3 As Form03
        Get
            Return H88xxFile_net.My.MyProject.Forms.Form03
        End Get
    End Property

    ''' <summary>A new folder with the stand-in recorder's files: its arguments after the folder.</summary>
    Public Function Record(ByVal Arguments As String) As String
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "h88" & Guid.NewGuid().ToString("N"))
        Run(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "recorder.exe"), Folder & " " & Arguments)
        Return Folder
    End Function

    ''' <summary>Runs a program of this folder under Mono and returns what it printed.</summary>
    Public Function Run(ByVal Program As String, ByVal Arguments As String, Optional ByRef ExitCode As Integer = 0) As String
        Dim Info As New Diagnostics.ProcessStartInfo("mono", """" & Program & """ " & Arguments)
        Info.UseShellExecute = False
        Info.RedirectStandardOutput = True
        Using p As Diagnostics.Process = Diagnostics.Process.Start(Info)
            Dim Output As String = p.StandardOutput.ReadToEnd()
            If Not p.WaitForExit(120000) Then p.Kill()
            ExitCode = p.ExitCode
            Return Output
        End Using
    End Function

    ''' <summary>Shows Form01 in Folder as Sub Main does, or points its folder list there.</summary>
    Public Function Open(ByVal Folder As String) As Form01
        Answer.Start()
        IO.Directory.SetCurrentDirectory(Folder)
        If F1.Visible Then F1.Dir1.Path = Folder Else F1.Show()
        Return F1
    End Function

    ''' <summary>The about box is closed; the wiring check is answered ＯＫ.</summary>
    Private Sub Answer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso TypeOf f Is Form02 Then
                CType(f, Form02)._Command1_1.PerformClick()
            ElseIf f.Modal Then
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Raises a control's event as the user's action does: Leave, Load.</summary>
    Public Sub Raise(ByVal Target As Control, ByVal Handler As String)
        Target.GetType().GetMethod(Handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub
End Module

''' <summary>
''' Runs the program in a process of its own for the runs that end with End: "exit FOLDER" clicks
''' 終了; "convert FOLDER OUTPUT [TYPE [FEEDERS [BOX...]]]" sets the output name, and with TYPE the
''' measurement type, FEEDERS the feeder count and each BOX a Check1 box to check, then starts the
''' conversion, answers the wiring check ＯＫ and prints each feeder's harmonic power angle rht as
''' Form03 closes.
''' </summary>
Module Program
    <STAThread()>
    Sub Main(ByVal Args() As String)
        Open(Args(1))
        If Args(0) = "exit" Then
            F1.Command5.PerformClick()
        Else
            If Args.Length > 3 Then F1.Option2(CShort(Args(3))).Checked = True
            If Args.Length > 4 Then F1.Combo1.SelectedIndex = CInt(Args(4)) - 1
            For Each Box As String In Args.Skip(5)
                F1.Check1(CShort(Box)).CheckState = CheckState.Checked
            Next
            AddHandler F3.FormClosing, Sub() Console.WriteLine("rht " & String.Join(" ", rht))
            F1.Label7.Text = Args(2)
            F1.Option8(3).Checked = True
            F1.Option8(4).Checked = True
            F1.Command4.PerformClick()
            Application.Run()
        End If
        Console.WriteLine("not ended")
    End Sub
End Module
