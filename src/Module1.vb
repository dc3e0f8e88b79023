' Measures harmonics in sampled waveforms: up to three voltage phases plus three current phases
' per feeder, read one frame at a time. Each pass of Main_Loop or Main_Loop3M follows the same
' path. It finds one period with x_clos and DT_Ave, resamples that period into Dat through
' BDftinput and Dftstep, and transforms each Dat row with FFT. It then derives per-harmonic
' magnitudes, phase angles, power sums and distortion into the public arrays declared here.
' Data_Print draws charts, vectors or tables from those arrays. aver accumulates them across
' frames, and DatSave or DatSave3M write averaged records with FilePut and clear the sums. Because
' all state is shared through module globals, each frame needs this order: BDftinput, then FFT,
' then the harmonic math, then Data_Print, aver, and DatSave.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Module Module1
    Public CH(19) As Short
    Public Const sc As Single = 57.29578
    Public Const Pi As Single = 3.1415925

    Public ms As Short
    ''' <summary>
    ''' Settings array. In this module Q(2) picks how the third phase is derived, Q(14) picks the
    ''' averaging mode in aver, and Q(15) picks which optional blocks DatSave and DatSave3M write.
    ''' </summary>
    Public Q(18) As Short
    Public CT(8), Ir(8) As Single
    Public mm(12) As Short
    Public cr As String
    Public FidMax, PT, fc(25) As Short
    Public im, P As Single
    Public av0(2), bv0(2), V1r(2) As Single
    Public pr As String
    Public vm As Single, fom03go As Short
    Public rht(8) As Short
    Public Ihm(8), Whm(8), iht(8) As Single, in_dt As Short
    Public Vrms3(2), Irms3(8, 2) As Single
    Public Vrms(2), Irms(8, 2) As Single
    ''' <summary>
    ''' mxd(c) receives the peak absolute resampled value of slot c from BDftinput, and the main
    ''' loops test it for range-over. l0 is the FFT stage count; FFT's indexing covers exactly 2^l0
    ''' points, so P must equal 2^l0.
    ''' </summary>
    Public ymg(20) As Single, Vl(20) As Single, mxd(20) As Short, l0 As Short
    Public VTotal(2), ITotal(9, 2) As Single
    Public k2 As Short
    Public KikiTiP(1) As Single, KikiOpt(1, 15), VLMax(1, 15) As Short, VLMin(1, 15) As Single
    Public GPIBCh(19) As Short
    Public prout, in_ch As Short
    Public comg_er As Short
    Public k0, hr As Single
    ''' <summary>
    ''' br is the index table FFT uses to reorder samples on load. wr and wi are the twiddle
    ''' factors, indexed up to P/2-1. Pl holds the fractional sample positions from Dftstep, and fti
    ''' and r receive each transform's imaginary and real output.
    ''' </summary>
    Public icd, df, dd As String, hd, hf, ich As String, br() As Short, wr() As Single, wi() As Single, Pl() As Single, fti() As Single, r() As Single
    ''' <summary>
    ''' Dat rows 0-2 hold voltage phases and row 3+3*feeder+phase holds currents. AV/bV are (phase,
    ''' harmonic) and aI/bI are (feeder, phase, harmonic). In the 3M path, rows 3-5 of AV/bV and
    ''' phase slots 3-5 of aI/bI are running sums that DatSave3M reads and zeroes.
    ''' </summary>
    Public Dat(,) As Single, AV(,) As Single, bV(,) As Single, VDt(,) As Single, aI(,,) As Single, bI(,,) As Single, aI0(,) As Single, bI0(,) As Single, IDt(,,) As Single, vt() As Single, IT(,) As Single, WT(,) As Single, Rt(,) As Single, rt0() As Short, rt1(,) As Short, vrt(,) As Single, vh() As Single, Ih(,) As Single, Wh(,) As Single, wt0() As Single, va0() As Single, wt1(,) As Single, va1(,) As Single, e As Short, vhm, Hvhm As Single, pfdt As Short, vht As Single, vta() As Single, ita(,) As Single, wta(,) As Single, vrta(,) As Single, wtv() As Single, wti() As Single, vav() As Single, vai(,) As Single
    Public ic, sm, ICm As Short, StartDat, EndDat, ICDat, PrtDat As Date, FedCh, MaxCh, X_ClosMod As Short, GpSc, GP As Short, stsL As Integer, RcvData As String, FileName() As String, FileTime() As Date, FileN_Max As Short, Fdt(,) As Short, P3F As Short, ChN As Short, LoodFG As Short, Tip As Short
    Public P1HS, P1WS As Single, Q8 As Short, F03_Col, F03_Ds As Short
''' <summary>
''' Running sums for averaging. Each frame's harmonic results are either added to the *a
''' accumulators, with acunt counting the frames added, or the accumulators restart from the current
''' frame with acunt = 1. DatSave later divides by acunt.
''' </summary>
Public Sub aver(ByRef acunt As Short)
    'ﾃﾞｰﾀの平均処理
    Dim x As Single
    Dim nstep, n, l, r As Short
    ' With Option8(4) checked, harmonics 1-256 are all kept. Otherwise only odd harmonics 1, 3, …,
    ' 49 are kept (step 2). DatSave and DatSave3M use the same choice, so the two must stay in
    ' step.
    If Form01.Option8(4).Checked = True Then
        r = 256
        nstep = 1
    Else
        r = 49
        nstep = 2
    End If
    ' Q(14) = 0 restarts the sums with this frame. Values 2 and 3 restart or leave without adding,
    ' depending on a comparison with vht or iht(0). Any other value adds this frame.
    If Q(14) = 0 Then GoTo bTypeAveContinue
    If Q(14) = 2 Then If x < vht Then GoTo bTypeAveContinue Else Return
    If Q(14) = 3 Then If x < iht(0) Then GoTo bTypeAveContinue Else Return
    For l = 1 To r Step nstep
        vta(l) += vt(l)
        wtv(l) += wt0(l)
        vav(l) += va0(l)
        For n = 0 To FidMax
            ita(n, l) += IT(n, l)
            wta(n, l) += WT(n, l)
            ' wti collects, per harmonic, the sum of wt1 over every feeder, not a per-feeder
            ' value.
            wti(l) += wt1(n, l)
            vrta(n, l) += vrt(n, l)
            vai(n, l) += va1(n, l)
        Next n
    Next l
    For n = 0 To 2
        Vrms3(n) += Vrms(n)
    Next n
    For n = 0 To FidMax
        For l = 0 To 2
            Irms3(n, l) += Irms(n, l)
        Next l
    Next n
    ' acunt is ByRef, so the caller's count grows by one for each frame added. DatSave resets it
    ' to 0 after writing.
    acunt += 1
    Exit Sub
' The restart branch copies harmonics 1..hr, not 1..r. wti is cleared before its feeder sum so
' that no earlier total carries over.
bTypeAveContinue:
    For l = 1 To hr Step nstep
        vta(l) = vt(l)
        wtv(l) = wt0(l)
        vav(l) = va0(l)
        wti(l) = 0
        For n = 0 To FidMax
            ita(n, l) = IT(n, l)
            wta(n, l) = WT(n, l)
            wti(l) += wt1(n, l)
            vrta(n, l) = vrt(n, l)
            vai(n, l) = va1(n, l)
        Next n
    Next l
    For n = 0 To 2
        Vrms3(n) = Vrms(n)
    Next n
    For n = 0 To FidMax
        For l = 0 To 2
            Irms3(n, l) = Irms(n, l)
        Next l
    Next n
    acunt = 1
End Sub
''' <summary>
''' Draws text at the logical position (X, Y), scaled to Picture1 pixels by P1WS and P1HS, in colour
''' QBColor(Col).
''' </summary>
Public Sub cha(ByVal Col As Short, ByRef X As Short, ByRef Y As Short, ByRef pr As String)
    '文字表示ﾙｰﾁﾝ
    Using g As Drawing.Graphics = Form03.AutoGraphics(Form03.Picture1), myBrush As New Drawing.SolidBrush(ColorTranslator.FromOle(QBColor(Col)))
        g.DrawString(pr, Form03.Font, myBrush, X * P1WS, Y * P1HS)
    End Using
End Sub
''' <summary>
''' fqd selects the view. 2-5 fill the two grids with tables. 6, 7 and 8 draw raw waveforms,
''' harmonic-residual waveforms, or both. 9 draws harmonic vector diagrams. Any other value draws
''' the distortion and phase bar charts.
''' </summary>
Public Sub Data_Print(ByRef fqd As Short)
    'ﾃﾞｰﾀの表示
    Static PrintCount As Short
    Dim db2(5), sb2(5), xnull As Single
    Dim dy2 As Single
    Dim mg, l2, ll As Short
    Dim dy1, kx1, xm As Single, uc As String
    Dim lm, lj As Short
    Dim n1, n4 As Short
    Dim kx, vecLen As Short
    Dim x1, t, i As Short
    Dim db, dx1 As Single
    PrintCount += 1
    ' Replaces the picture with a blank bitmap of its size, so each call starts from an empty
    ' drawing.
    Form03.Picture1.Image = New Bitmap(Form03.Picture1.Width, Form03.Picture1.Height)
    If fqd > 1 And fqd < 6 Then GoTo table_save
    Form03.Grid01.Visible = False
    Form03.Grid02.Visible = False
    If fqd = 6 Then Call fkpr(ymg) : Exit Sub
    If fqd = 7 Then Call fhpr(ymg) : Exit Sub
    If fqd = 8 Then Call fkpr(ymg) : Call fhpr(ymg) : Exit Sub
    ' n1 gives ll = 2, 6, 12, 18, and lm picks ll-1 or ll+1. The eight diagrams therefore show
    ' harmonics 1, 3, 5, 7, 11, 13, 17, 19. Even db2/sb2 slots hold voltage per phase and odd
    ' slots hold the current of feeder FedCh.
    If fqd = 9 Then
        vecLen = 50
        F03_Col = 3
        For n1 = 0 To 3
            If n1 = 0 Then ll = 2 Else ll = n1 * 6
            For lm = 0 To 1
                If lm = 0 Then lj = ll - 1 Else lj = ll + 1
                For n4 = 0 To k0
                    ' With Q(2) = 4, each voltage is taken relative to phase 2 by subtracting
                    ' AV(2) and bV(2) before plotting.
                    If Q(2) = 4 Then
                        db2(n4 * 2) = AV(n4, lj) - AV(2, lj)
                        sb2(n4 * 2) = bV(n4, lj) - bV(2, lj)
                    Else
                        db2(n4 * 2) = AV(n4, lj)
                        sb2(n4 * 2) = bV(n4, lj)
                    End If
                    db2(n4 * 2 + 1) = aI(FedCh, n4, lj)
                    sb2(n4 * 2 + 1) = bI(FedCh, n4, lj)
                Next n4
                ' Columns sit 128 apart starting at x = 110. lm = 0 uses t = 250 and lm = 1 uses t
                ' = 100; Vectol flips y as 400 - y, so the lower harmonic of each pair is drawn
                ' higher.
                x1 = n1 * 128 + 110 : t = lm * -150 + 250
                Call Vectol(db2, sb2, xnull, k0, x1, t, Q, vecLen)
                F03_Col = 0

                Call cha(F03_Col, (n1 * 16 + 10) * 8, (12 + lm * 10) * 15, Str(lj) & "次")
            Next lm
        Next
        ' Legend colours 10-13 match the arrow colours Vectol uses for V1, I1, V2 and I2. Colours
        ' 8 and 6 match its V3 line and I3 arrow, which it draws only for Q(2) 2 or 4.
        F03_Col = 10
        Call cha(F03_Col, 584, 256, "V1")
        F03_Col = 11
        Call cha(F03_Col, 608, 256, "I1")
        If k0 > 0 Then
            F03_Col = 12
            Call cha(F03_Col, 584, 272, "V2")
            F03_Col = 13
            Call cha(F03_Col, 608, 272, "I2")
        End If
        If Q(2) = 2 Or Q(2) = 4 Then
            F03_Col = 8
            Call cha(F03_Col, 584, 288, "V3")
            F03_Col = 6
            Call cha(F03_Col, 608, 288, "I3")
        End If
        Form03.Picture1.Refresh()
        Exit Sub
    End If
    ' Bar-chart view. Top left is voltage distortion for harmonics 2-49 (Grprint). Below it is
    ' distortion for harmonics 50-99. The right column shows current distortion and per-harmonic
    ' phase angle.
    F03_Col = 0
    dx1 = 50 : dy1 = 165
    uc = "電圧歪み率(%)"
    Grprint(dx1, dy1, uc, vhm, vh)
    dx1 = 50 : dy1 = 165 + 175
    F03_Col = 0
    Call cha(F03_Col, dx1 + 100, dy1 - 155, "高次電圧歪み率(%)")
    Call Form03.F3_Lin(dx1, dy1, 250, -130, F03_Ds, F03_Col, "B")
    ' Axis maximum xm and grid step dy2 for the high-order chart come from Hvhm. For example, Hvhm
    ' = 0.3 starts at xm = 10, dy2 = 2, then falls through the <5, <1 and <0.5 cases to xm = 0.5,
    ' dy2 = 0.1, giving six grid lines.
    xm = (Hvhm \ 10 + 1) * 10
    If xm = 10 Then dy2 = 2 Else dy2 = 10
    If Hvhm < 5 Then dy2 = 1 : xm = 5
    If Hvhm < 1 Then dy2 = 0.2 : xm = 1
    If Hvhm < 0.5 Then dy2 = 0.1 : xm = 0.5
    If Hvhm < 0.2 Then dy2 = 0.05 : xm = 0.2
    If Hvhm < 0.1 Then dy2 = 0.02 : xm = 0.1
    If Hvhm < 0.05 Then dy2 = 0.01 : xm = 0.05

    F03_Ds = 2
    For db = 0 To xm Step dy2
        t = db / xm * -130 + dy1
        Call cha(F03_Col, dx1 - 40, t - 15, Str(db))
        Call Form03.F3_Lin(dx1, t, dx1 + 250, t, F03_Ds, 8, "")
    Next
    F03_Ds = 0
    ' Each of harmonics 50-99 takes a 5-unit slot, with bar height scaled so xm maps to 130. Even
    ' orders get a 2-wide bar in colour 12 and odd orders a 4-wide bar in colour 1.
    For db = 50 To 99
        t = vh(db) / xm * -130
        If (db Mod 2) = 0 Then mg = 0 : kx = 2 : F03_Col = 12 Else mg = 1 : kx = 4 : F03_Col = 1
        Call Form03.F3_Lin(dx1 + (db - 49) * 5 - kx / 2, dy1, kx, t, F03_Ds, F03_Col, "BF")
        ' A dashed vertical grid line and an order label are drawn where db+1 is a multiple of 6
        ' (53, 59, …).
        If (db + 1) Mod 6 = 0 Then
            F03_Col = 0
            F03_Ds = 2
            Call Form03.F3_Lin(dx1 + (db - 49) * 5, dy1, dx1 + (db - 49) * 5, dy1 - 130, F03_Ds, 8, "")
            F03_Ds = 0
            If i = 0 Then
                Call cha(F03_Col, dx1 + (db - 49) * 5 - 6, dy1 - 10, Mid(Str(db), 2))
            End If
        End If
    Next
    ' When total current harmonics exceed five times the fundamental, the current and phase charts
    ' are not drawn. The 1e-20 term stops a zero fundamental from dividing by zero.
    If iht(FedCh) / (IT(FedCh, 1) + 10 ^ -20) > 5 Then Exit Sub
    F03_Col = 0
    dx1 = 370 : dy1 = 165
    uc = "電流歪み率(%)"
    GrIprint(dx1, dy1, uc, Ihm(FedCh))
    dx1 = 370 : dy1 = 165 + 175
    F03_Col = 0
    Call cha(F03_Col, dx1 + 100, dy1 - 155, "位　相　角(ﾟ)")
    Call Form03.F3_Lin(dx1, dy1, 250, -130, F03_Ds, F03_Col, "B")
    ' The phase chart spans 360 degrees over 130 units. Labels run -180 to 180 in steps of 90, and
    ' zero sits at mid-height dy1-65.
    xm = 360
    F03_Ds = 2
    For db = 0 To xm Step 90
        t = db / xm * -130 + dy1
        Call cha(F03_Col, dx1 - 50, t - 15, Str(db - 180))
        Call Form03.F3_Lin(dx1, t, dx1 + 250, t, F03_Ds, 8, "")
    Next
    F03_Ds = 0
    For db = 1 To 49
        ' Bars grow from mid-height: up for positive angles (t < 0) and down for negative ones.
        ' Angles above 45 or below -135 degrees get colour 12.
        t = Rt(FedCh, db) / 360 * -130
        If Rt(FedCh, db) > 45 Or Rt(FedCh, db) < -135 Then
            F03_Col = 12
        Else
            F03_Col = 1
        End If
        If t < 0 Then
            kx1 = dy1 - 65 + t
        Else
            kx1 = dy1 - 65
        End If
        ' Odd orders get offset 2/1 and width 4. Even orders get offset 2/7 and width 4/7, so even
        ' bars draw as thin lines.
        Call Form03.F3_Lin(dx1 + db * 5 - 2 / (7 - (db Mod 2) * 6), kx1, 2 * (2 / (7 - (db Mod 2) * 6)), Math.Abs(t), F03_Ds, F03_Col, "BF")
        If (db + 1) Mod 6 = 0 Then
            F03_Col = 0
            F03_Ds = 2
            Call Form03.F3_Lin(dx1 + db * 5, dy1, dx1 + db * 5, dy1 - 130, F03_Ds, 8, "")
            F03_Ds = 0
            If i = 0 Then
                Call cha(F03_Col, dx1 + db * 5 - 6, dy1 - 10, Mid(Str(db), 2))
            End If
        End If
    Next
    Form03.Picture1.Refresh()
    i = 0
    Exit Sub
' Table views. Odd harmonics go to Grid01 and even harmonics to Grid02. Both grids are hidden
' while being filled and shown at the end.
table_save:
    ' Setting the fundamental's distortion to 100 makes the first row read 100%.
    vh(1) = 100
    Ih(FedCh, 1) = 100
    '
    Form03.Grid01.Visible = False
    Form03.Grid02.Visible = False
    ' ColumnCount = 1 keeps a single unnamed first column for the order label, and the five added
    ' columns follow it. This gives six columns, which the alignment loop below indexes 0-5.
    If fqd = 5 Then
        Form03.Grid01.ColumnCount = 1
        Form03.Grid01.Columns.Add("T1", "電圧")
        Form03.Grid01.Columns.Add("T2", "位相角")
        Form03.Grid01.Columns.Add("T3", "電流")
        Form03.Grid01.Columns.Add("T4", "位相角")
        Form03.Grid01.Columns.Add("T5", "位相差")
        Form03.Grid02.ColumnCount = 1
        Form03.Grid02.Columns.Add("T1", "電圧")
        Form03.Grid02.Columns.Add("T2", "位相角")
        Form03.Grid02.Columns.Add("T3", "電流")
        Form03.Grid02.Columns.Add("T4", "位相角")
        Form03.Grid02.Columns.Add("T5", "位相差")
        For n4 = 0 To 5
            Form03.Grid01.Columns(n4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Form03.Grid02.Columns(n4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        '
    ElseIf fqd = 2 Then
        Form03.Grid01.ColumnCount = 1
        Form03.Grid01.Columns.Add("T1", "電圧")
        Form03.Grid01.Columns.Add("T2", "歪み率")
        Form03.Grid01.Columns.Add("T3", "電流")
        Form03.Grid01.Columns.Add("T4", "歪み率")
        Form03.Grid01.Columns.Add("T5", "位相差")
        Form03.Grid02.ColumnCount = 1
        Form03.Grid02.Columns.Add("T1", "電圧")
        Form03.Grid02.Columns.Add("T2", "歪み率")
        Form03.Grid02.Columns.Add("T3", "電流")
        Form03.Grid02.Columns.Add("T4", "歪み率")
        Form03.Grid02.Columns.Add("T5", "位相差")
        For n4 = 0 To 5
            Form03.Grid01.Columns(n4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Form03.Grid02.Columns(n4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        '
    ElseIf fqd = 3 Then
        Form03.Grid01.ColumnCount = 1
        Form03.Grid01.Columns.Add("T1", "電圧１")
        Form03.Grid01.Columns.Add("T2", "電圧２")
        Form03.Grid01.Columns.Add("T3", "電圧３")
        Form03.Grid02.ColumnCount = 1
        Form03.Grid02.Columns.Add("T1", "電圧１")
        Form03.Grid02.Columns.Add("T2", "電圧２")
        Form03.Grid02.Columns.Add("T3", "電圧３")
        For n4 = 0 To 3
            Form03.Grid01.Columns(n4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Form03.Grid02.Columns(n4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        '
    ElseIf fqd = 4 Then
        Form03.Grid01.ColumnCount = 1
        Form03.Grid01.Columns.Add("T1", "電流１")
        Form03.Grid01.Columns.Add("T2", "電流２")
        Form03.Grid01.Columns.Add("T3", "電流３")
        Form03.Grid02.ColumnCount = 1
        Form03.Grid02.Columns.Add("T1", "電流１")
        Form03.Grid02.Columns.Add("T2", "電流２")
        Form03.Grid02.Columns.Add("T3", "電流３")
        For n4 = 0 To 3
            Form03.Grid01.Columns(n4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Form03.Grid02.Columns(n4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
    End If
    '
    Form03.Grid01.RowCount = hr \ 2 + 1
    Form03.Grid02.RowCount = hr \ 2 + 1
    For mg = 1 To hr
        ' Orders 1 and 2 both map to row 0, 3 and 4 to row 1, and so on.
        l2 = (mg + 1) \ 2 - 1
        If mg Mod 2 = 0 Then
            Form03.Grid02.Item(0, l2).Value = VB6.Format(mg, "##次")
            If fqd = 2 Then
                Form03.Grid02.Item(1, l2).Value = VB6.Format(vt(mg), "####0.0V")
                ' The % format multiplies by 100, so percentages stored as 0-100 are divided by
                ' 100 first.
                Form03.Grid02.Item(2, l2).Value = VB6.Format(vh(mg) / 100, "#0.0%")
                Form03.Grid02.Item(3, l2).Value = VB6.Format(IT(FedCh, mg), "####0.0A")
                Form03.Grid02.Item(4, l2).Value = VB6.Format(Ih(FedCh, mg) / 100, "##0.0%")
                Form03.Grid02.Item(5, l2).Value = VB6.Format(Rt(FedCh, mg), "##0ﾟ")
            ElseIf fqd = 3 Then
                For n4 = 0 To 2
                    Form03.Grid02.Item(n4 + 1, l2).Value = VB6.Format(VDt(mg, n4), "####0.0V")
                Next
            ElseIf fqd = 4 Then
                For n4 = 0 To 2
                    Form03.Grid02.Item(n4 + 1, l2).Value = VB6.Format(IDt(FedCh, mg, n4), "####0.0A")
                Next
            ElseIf fqd = 5 Then
                Form03.Grid02.Item(1, l2).Value = VB6.Format(vt(mg), "####0.0V")
                Form03.Grid02.Item(2, l2).Value = VB6.Format(rt0(mg), "##0ﾟ")
                Form03.Grid02.Item(3, l2).Value = VB6.Format(IT(FedCh, mg), "####0.0A")
                Form03.Grid02.Item(4, l2).Value = VB6.Format(rt1(FedCh, mg), "##0ﾟ")
                Form03.Grid02.Item(5, l2).Value = VB6.Format(Rt(FedCh, mg), "##0ﾟ")
            End If
        Else
            Form03.Grid01.Item(0, l2).Value = VB6.Format(mg, "##次")
            If fqd = 2 Then
                Form03.Grid01.Item(1, l2).Value = VB6.Format(vt(mg), "####0.0V")
                Form03.Grid01.Item(2, l2).Value = VB6.Format(vh(mg) / 100, "#0.0%")
                Form03.Grid01.Item(3, l2).Value = VB6.Format(IT(FedCh, mg), "####0.0A")
                Form03.Grid01.Item(4, l2).Value = VB6.Format(Ih(FedCh, mg) / 100, "##0.0%")
                Form03.Grid01.Item(5, l2).Value = VB6.Format(Rt(FedCh, mg), "##0ﾟ")
            ElseIf fqd = 3 Then
                For n4 = 0 To 2
                    Form03.Grid01.Item(n4 + 1, l2).Value = VB6.Format(VDt(mg, n4), "####0.0V")
                Next
            ElseIf fqd = 4 Then
                For n4 = 0 To 2
                    Form03.Grid01.Item(n4 + 1, l2).Value = VB6.Format(IDt(FedCh, mg, n4), "####0.0A")
                Next
            ElseIf fqd = 5 Then
                Form03.Grid01.Item(1, l2).Value = VB6.Format(vt(mg), "####0.0V")
                Form03.Grid01.Item(2, l2).Value = VB6.Format(rt0(mg), "##0ﾟ")
                Form03.Grid01.Item(3, l2).Value = VB6.Format(IT(FedCh, mg), "####0.0A")
                Form03.Grid01.Item(4, l2).Value = VB6.Format(rt1(FedCh, mg), "##0ﾟ")
                Form03.Grid01.Item(5, l2).Value = VB6.Format(Rt(FedCh, mg), "##0ﾟ")
            End If
        End If
    Next mg

    ' For views 2-4 the spare Grid02 row receives the harmonic totals (vht, iht, rht, VTotal,
    ' ITotal). View 5 clears that row instead.
    If fqd >= 2 And fqd <= 4 Then
        l2 = hr \ 2
        Form03.Grid02.Item(0, l2).Value = "総合"

        If fqd = 2 Then
            Form03.Grid02.Item(1, l2).Value = VB6.Format(vht, "####0.0V")
            Form03.Grid02.Item(2, l2).Value = VB6.Format(vht / vt(1), "#0.0%")
            Form03.Grid02.Item(3, l2).Value = VB6.Format(iht(FedCh), "####0.0A")
            Form03.Grid02.Item(4, l2).Value = VB6.Format(iht(FedCh) / IT(FedCh, 1), "##0.0%")
            Form03.Grid02.Item(5, l2).Value = VB6.Format(rht(FedCh), "##0ﾟ")
        ElseIf fqd = 3 Then
            For n4 = 0 To 2
                Form03.Grid02.Item(n4 + 1, l2).Value = VB6.Format(VTotal(n4), "####0.0V")
            Next
        ElseIf fqd = 4 Then
            For n4 = 0 To 2
                Form03.Grid02.Item(n4 + 1, l2).Value = VB6.Format(ITotal(FedCh, n4), "####0.0A")
            Next
        End If
    Else
        For n4 = 0 To 3
            l2 = hr \ 2
            Form03.Grid02.Item(n4, l2).Value = ""
        Next
    End If
    ' Views 2-4 add one more Grid01 row holding RMS values. View 2 shows the mean of the three
    ' phases.
    If fqd >= 2 And fqd <= 4 Then
        Form03.Grid01.RowCount = hr \ 2 + 2
        l2 = hr \ 2 + 1
        Form03.Grid01.Item(0, l2).Value = "実効値"
        l2 = hr \ 2 + 1
        If fqd = 2 Then
            Form03.Grid01.Item(1, l2).Value = VB6.Format((Vrms(0) + Vrms(1) + Vrms(2)) / 3, "####0.0V")
            Form03.Grid01.Item(2, l2).Value = ""
            Form03.Grid01.Item(3, l2).Value = VB6.Format((Irms(FedCh, 0) + Irms(FedCh, 1) + Irms(FedCh, 2)) / 3, "####0.0A")
            Form03.Grid01.Item(4, l2).Value = ""
            Form03.Grid01.Item(5, l2).Value = ""
        ElseIf fqd = 3 Then
            For n4 = 0 To 2
                Form03.Grid01.Item(n4 + 1, l2).Value = VB6.Format(Vrms(n4), "####0.0V")
            Next
        ElseIf fqd = 4 Then
            For n4 = 0 To 2
                Form03.Grid01.Item(n4 + 1, l2).Value = VB6.Format(Irms(FedCh, n4), "####0.0A")
            Next
        End If
    Else
        Form03.Grid01.RowCount = hr \ 2 + 1
    End If

    ' Grid02 gains a matching row of total distortion. For views 3 and 4 this is the RMS with the
    ' fundamental removed.
    If fqd >= 2 And fqd <= 4 Then
        Form03.Grid02.RowCount = hr \ 2 + 2
        l2 = hr \ 2 + 1
        Form03.Grid02.Item(0, l2).Value = "全歪"
        l2 = hr \ 2 + 1
        If fqd = 2 Then
            Form03.Grid02.Item(1, l2).Value = ""
            Form03.Grid02.Item(2, l2).Value = ""
            Form03.Grid02.Item(3, l2).Value = ""
            Form03.Grid02.Item(4, l2).Value = ""
            Form03.Grid02.Item(5, l2).Value = ""
        ElseIf fqd = 3 Then
            For n4 = 0 To 2
                ' In VB a true comparison is -1, so the factor is 0 when the RMS is below the
                ' fundamental and 1 otherwise. This keeps the square-root argument from going
                ' negative. Example: Vrms 100, fundamental 99 gives sqrt(10000-9801) ≈ 14.1.
                Form03.Grid02.Item(n4 + 1, l2).Value = VB6.Format(Math.Sqrt(Vrms(n4) ^ 2 - VDt(1, n4) ^ 2 * ((Vrms(n4) - VDt(1, n4) < 0) + 1)), "####0.0V")
            Next
        ElseIf fqd = 4 Then
            For n4 = 0 To 2
                Form03.Grid02.Item(n4 + 1, l2).Value = VB6.Format(Math.Sqrt(Irms(FedCh, n4) ^ 2 - IDt(FedCh, 1, n4) ^ 2 * ((Irms(FedCh, n4) - IDt(FedCh, 1, n4) < 0) + 1)), "####0.0A")
            Next

        End If
    Else
        Form03.Grid02.RowCount = hr \ 2 + 1
    End If

    Form03.Grid01.Visible = True
    Form03.Grid02.Visible = True
End Sub
''' <summary>
''' Adds stim minutes to the date in dtf (two-digit fields at characters 1, 4 and 7) and the time in
''' htf ("hh:mm"). It returns the new date as "yy-mm-dd" and overwrites htf with the new time.
''' </summary>
Public Function Datset(ByRef stim As Short, ByRef dtf As String, ByRef htf As String) As String
    '時刻のセット
    Dim yr, mon, dy As Short
    Dim hs, mns As Short
    Dim msh As Short, ini0 As String, ini1 As String, ini As String
    ini0 = Mid(dtf, 1, 2) : ini1 = Mid(dtf, 4, 2) : ini = Mid(dtf, 7, 2)
    Dim hhtr, hhtr1 As String
    hhtr = Mid(htf, 1, 2) : hhtr1 = Mid(htf, 4, 2)
    ' Minutes carry into hours, and hours into days. Example: "23:50" plus 15 gives mns = 65, so
    ' hs = 24 → "00:05" and the day goes up by one.
    mns = Val(hhtr1) + (stim)
    hs = Val(hhtr) + mns \ 60
    mns = mns Mod 60
    dy = Val(ini) + (hs \ 24)
    hs = hs Mod 24

    ' mm gives the length of the starting month. That length decides how far the day count rolls
    ' into the next month, and months then roll into years modulo 12.
    msh = mm(Val(ini1))
    mon = Val(ini1) + ((dy - 1) \ msh)
    dy = ((dy - 1) Mod msh) + 1
    yr = Val(ini0) + ((mon - 1) \ 12)
    mon = ((mon - 1) Mod 12) + 1
    ' Mid(Str(n), 2) drops the sign space Str adds, and Right("0" & …, 2) zero-pads to two digits.
    Datset = Right(Str(yr), 2) & "-" & Right("0" & Mid(Str(mon), 2), 2) & "-" & Right("0" & Mid(Str(dy), 2), 2)
    htf = Right("0" & Mid(Str(hs), 2), 2) & ":" & Right("0" & Mid(Str(mns), 2), 2)
End Function
''' <summary>
''' Writes one record of 3M sums to file numbers 2, 3 and 4, one file per phase, each already open.
''' Main_Loop3M builds these sums in AV/bV rows 3-5 and aI/bI phase slots 3-5. Magnitudes are
''' divided by acunt; then the sums, the RMS accumulators and acunt are cleared.
''' </summary>
Public Sub DatSave3M(ByRef acunt As Short)
    '3M用ﾜｰｸ保存ﾙｰﾁﾝ
    Static LastDat As Date
    Static PwA, PwR As Single
    Dim ix As Date, h1 As Single, h2 As Short
    Dim nstep As Short, r2 As Short, l2, n4, n1 As Short
    Dim W1 As Short, Q1 As Single
    ix = DateValue(Mid(Form01.Label15(0).Text, 1, 8))
    ix = Date.FromOADate(ix.ToOADate() + TimeValue(Mid(Form01.Label15(1).Text, 1, 5)).ToOADate())
    ' When the displayed timestamp equals the last one written and Check3 is unchecked, nothing is
    ' written or cleared. The sums keep growing, and the next write divides by the larger acunt.
    If LastDat = ix And Form01.Check3.CheckState = CheckState.Unchecked Then Exit Sub
    LastDat = ix
    ' Each file's record starts with the date as a yymmdd number (Single) and the time as HHmm
    ' (Short).
    h1 = Val(VB6.Format(CDate(Mid(Form01.Label15(0).Text, 1, 8)), "yymmdd"))
    h2 = Val(VB6.Format(Form01.Label15(1).Text, "HHmm"))
    FilePut(2, h1)
    FilePut(2, h2)
    FilePut(3, h1)
    FilePut(3, h2)
    FilePut(4, h1)
    FilePut(4, h2)
    If Form01.Option8(4).Checked = True Then
        r2 = 256
        nstep = 1
    Else
        r2 = 49
        nstep = 2
    End If
    ' Phase n4 writes to file 2+n4. Each record holds |V| over the selected harmonics, then each
    ' feeder's |I| list and its angle list, so record size depends on FidMax and the step choice.
    For l2 = 1 To r2 Step nstep
        For n4 = 0 To 2
            Q1 = CSng(Math.Sqrt(AV(3 + (n4), l2) ^ 2 + bV(3 + (n4), l2) ^ 2) / acunt)
            FilePut(2 + (n4), Q1)
        Next n4
        vta(l2) = 0
    Next l2
    For n4 = 0 To FidMax
        For l2 = 1 To r2 Step nstep
            For n1 = 0 To 2
                Q1 = CSng(Math.Sqrt(aI(n4, 3 + n1, l2) ^ 2 + bI(n4, 3 + n1, l2) ^ 2) / acunt)
                FilePut(2 + (n1), Q1)
            Next n1
            ita(n4, l2) = 0
        Next l2
        For l2 = 1 To r2 Step nstep
            For n1 = 0 To 2
                ' PwA and PwR are the in-phase and quadrature products of the summed voltage and
                ' current coefficients. Their angle, taken by ImARG of 複素数 and turned into whole
                ' degrees, is written per harmonic.
                PwA = AV(3 + n1, l2) * aI(n4, 3 + n1, l2) + bV(3 + n1, l2) * bI(n4, 3 + n1, l2)
                PwR = AV(3 + n1, l2) * bI(n4, 3 + n1, l2) - bV(3 + n1, l2) * aI(n4, 3 + n1, l2)
                W1 = CShort(複素数.ImARG(PwA, PwR) * 180 / Pi)
                FilePut(2 + (n1), W1)
            Next n1
            vrta(n4, l2) = 0 : wta(n4, l2) = 0
        Next l2
    Next n4
    ' Q(15) 1, 3 and 4 add voltage angles. Only Q(15) = 1 adds current angles, and those only for
    ' feeder 0.
    If Q(15) = 1 Or Q(15) = 3 Or Q(15) = 4 Then
        For n4 = 0 To 2
            For l2 = 1 To r2 Step nstep
                W1 = CShort(複素数.ImARG(AV(3 + (n4), l2), bV(3 + (n4), l2)) * 180 / Pi)
                FilePut(2 + (n4), W1)
            Next l2
        Next n4
    End If
    n4 = 0
    If Q(15) = 1 Then
        For n1 = 0 To 2
            For l2 = 1 To r2 Step nstep
                W1 = CShort(複素数.ImARG(aI(n4, 3 + (n1), l2), bI(n4, 3 + (n1), l2)) * 180 / Pi)
                FilePut(2 + (n1), W1)
            Next l2
        Next n1
    End If

    ' Each of the three files receives the full set of averaged RMS values: three voltages, then
    ' each feeder's currents in phase order 0, 2, 1.
    If Q(15) = 2 Or Q(15) = 3 Then
        For n1 = 0 To 2
            Q1 = Vrms3(0) / acunt
            FilePut(2 + (n1), Q1)
            Q1 = Vrms3(1) / acunt
            FilePut(2 + (n1), Q1)
            Q1 = Vrms3(2) / acunt
            FilePut(2 + (n1), Q1)
            For n4 = 0 To FidMax
                Q1 = Irms3(n4, 0) / acunt
                FilePut(2 + (n1), Q1)
                Q1 = Irms3(n4, 2) / acunt
                FilePut(2 + (n1), Q1)
                Q1 = Irms3(n4, 1) / acunt
                FilePut(2 + (n1), Q1)
            Next n4
        Next n1
    End If
    Vrms3(0) = 0 : Vrms3(1) = 0 : Vrms3(2) = 0
    For n4 = 0 To FidMax
        Irms3(n4, 0) = 0 : Irms3(n4, 1) = 0 : Irms3(n4, 2) = 0
    Next n4
    acunt = 0
    ' The clear loop runs over every index 1..r2 and ignores the odd-only step, so no stale value
    ' survives in skipped slots.
    For l2 = 1 To r2
        For n1 = 0 To 2
            AV(3 + (n1), l2) = 0
            bV(3 + (n1), l2) = 0
            For n4 = 0 To FidMax
                aI(n4, 3 + (n1), l2) = 0
                bI(n4, 3 + (n1), l2) = 0
            Next n4
        Next n1
    Next l2
    ' StartDat moves forward ms minutes for each record written.
    StartDat = DateAdd(DateInterval.Minute, ms, StartDat)
End Sub
''' <summary>
''' Writes one averaged record to file number 2 and clears the accumulators built by aver. Every
''' quantity is divided by acunt, so aver must have run at least once since the last write.
''' </summary>
Public Sub DatSave(ByRef acunt As Short)
    'ﾌｧｲﾙの保存ﾙｰﾁﾝ
    Static LastDat As Date
    Dim ix As Date, h1 As Single, h2 As Short
    Dim nstep As Short, r2 As Short, l2, n4 As Short
    Dim W1 As Short, Q1 As Single
    Dim tc11 As Short
    ix = DateValue(Mid(Form01.Label15(0).Text, 1, 8))
    ix = Date.FromOADate(ix.ToOADate() + TimeValue(Mid(Form01.Label15(1).Text, 1, 5)).ToOADate())
    ' Same repeat-timestamp rule as DatSave3M: with Check3 unchecked, a repeated time writes
    ' nothing and the sums keep accumulating.
    If LastDat = ix And Form01.Check3.CheckState = CheckState.Unchecked Then Exit Sub
    LastDat = ix
    ' h1 = yy*10000 + mm*100 + dd taken from characters 1-2, 4-5 and 7-8 of Label15(0).
    h1 = Val(Mid(Form01.Label15(0).Text, 1, 2)) * 10000 + Val(Mid(Form01.Label15(0).Text, 4, 2)) * 100 + Val(Mid(Form01.Label15(0).Text, 7, 2))
    tc11 = InStr(Form01.Label15(1).Text, ":")
    ' The time is read around its colon. "12:34" has the colon at 3, so h2 = 12*100 + 34 = 1234.
    h2 = Val(Mid(Form01.Label15(1).Text, tc11 - 2, 2)) * 100 + Val(Mid(Form01.Label15(1).Text, tc11 + 1, 2))
    FilePut(2, h1)
    FilePut(2, h2)
    If Form01.Option8(4).Checked = True Then
        r2 = 256
        nstep = 1
    Else
        r2 = 49
        nstep = 2
    End If
    For l2 = 1 To r2 Step nstep
        Q1 = vta(l2) / acunt
        FilePut(2, Q1)
        vta(l2) = 0
    Next l2
    For n4 = 0 To FidMax
        For l2 = 1 To r2 Step nstep
            Q1 = ita(n4, l2) / acunt
            FilePut(2, Q1)
            ita(n4, l2) = 0
        Next l2
        For l2 = 1 To r2 Step nstep
            ' Each harmonic's phase angle comes from the summed in-phase (wta) and quadrature
            ' (vrta) powers, stored as whole degrees.
            W1 = CShort(ImARG(wta(n4, l2), vrta(n4, l2)) * 180 / Pi)
            FilePut(2, W1)
            vrta(n4, l2) = 0
            wta(n4, l2) = 0
        Next l2
    Next n4
    ' Voltage and feeder-0 current angles are written only for the Q(15) values shown. Their
    ' accumulators are cleared in every case, so skipped values never carry into the next record.
    For l2 = 1 To r2 Step nstep
        W1 = CShort(ImARG(wtv(l2), vav(l2)) * 180 / Pi)
        If Q(15) = 1 Or Q(15) = 3 Or Q(15) = 4 Then
            FilePut(2, W1)
        End If
        vav(l2) = 0
        wtv(l2) = 0
    Next l2
    n4 = 0
    For l2 = 1 To r2 Step nstep
        W1 = CShort(ImARG(wti(l2), vai(n4, l2)) * 180 / Pi)
        If Q(15) = 1 Then
            FilePut(2, W1)
        End If
        wti(l2) = 0
        vai(n4, l2) = 0
    Next l2

    ' RMS block: three averaged voltages, then for each feeder the currents in phase order 0, 2,
    ' 1.
    If Q(15) = 2 Or Q(15) = 3 Then
        Q1 = Vrms3(0) / acunt
        FilePut(2, Q1)
        Q1 = Vrms3(1) / acunt
        FilePut(2, Q1)
        Q1 = Vrms3(2) / acunt
        FilePut(2, Q1)
        For n4 = 0 To FidMax
            Q1 = Irms3(n4, 0) / acunt
            FilePut(2, Q1)
            Q1 = Irms3(n4, 2) / acunt
            FilePut(2, Q1)
            Q1 = Irms3(n4, 1) / acunt
            FilePut(2, Q1)
        Next n4
    End If
    Vrms3(0) = 0 : Vrms3(1) = 0 : Vrms3(2) = 0
    For n4 = 0 To FidMax
        Irms3(n4, 0) = 0 : Irms3(n4, 1) = 0 : Irms3(n4, 2) = 0
    Next n4
    acunt = 0
    StartDat = DateAdd(DateInterval.Minute, ms, StartDat)
End Sub
''' <summary>
''' In-place radix-2 transform of Dat row e. Samples are loaded in the order given by rd, divided by
''' P, and given zero imaginary part, then passed through l0 butterfly stages with twiddles wr/wi.
''' On return fftr/ffti hold the bins 0..P-1.
''' </summary>
Public Sub FFT(ByRef rd() As Short, ByRef P As Single, ByRef l0 As Short, ByRef ffti() As Single, ByRef fftr() As Single, ByRef e As Short)
    'FFT演算ﾙｰﾁﾝ
    Dim y As Short
    Dim ftr, fti, ggr, ggi As Single
    Dim k, m, j, a, B As Short
    Dim m2, p2 As Short
    For j = 0 To P - 1
        ffti(j) = 0
        fftr(j) = Dat(e, rd(j)) / P
    Next

    ' Stage m pairs points m2 = 2^m apart in p2 = 2^(l0-1-m) groups. For P = 8 (l0 = 3): stage 0
    ' pairs (0,1), (2,3)…; stage 1 pairs (0,2), (1,3)…; stage 2 pairs (0,4)…(3,7) with twiddles
    ' 0-3.
    For m = 0 To l0 - 1
        m2 = 2 ^ m
        p2 = 2 ^ (l0 - 1 - m)

        For k = 0 To p2 - 1
            For j = 0 To (m2 - 1)
                a = k * 2 * m2 + j
                B = (a + m2)
                y = j * p2
                ' All four results are computed before either slot is overwritten. Writing fftr(a)
                ' first would corrupt the B results.
                ftr = fftr(a) + fftr(B) * wr(y) - ffti(B) * wi(y)
                fti = ffti(a) + fftr(B) * wi(y) + ffti(B) * wr(y)
                ggr = fftr(a) - fftr(B) * wr(y) + ffti(B) * wi(y)
                ggi = ffti(a) - fftr(B) * wi(y) - ffti(B) * wr(y)
                fftr(a) = ftr
                ffti(a) = fti
                fftr(B) = ggr
                ffti(B) = ggi
            Next j
        Next k
    Next m
End Sub
''' <summary>
''' Draws, for each phase, the voltage and feeder-FedCh current waveform with its fundamental
''' removed. The fundamental is subtracted using the raw coefficients av0/bv0 and aI0/bI0 kept by
''' the main loops, leaving only the harmonic content.
''' </summary>
Public Sub fhpr(ByRef ymg() As Single)
    Dim i, CW, tm, lz As Short, m9() As Point, Zoom As Short
    Dim graphics As Drawing.Graphics
    Dim colPen As Drawing.Pen
    graphics = Form03.AutoGraphics(Form03.Picture1)
    colPen = New System.Drawing.Pen(ColorTranslator.FromOle(QBColor(12)))
    ReDim m9(P)
    If Tip = 80 Then Zoom = 4 Else Zoom = 1
    F03_Col = 0
    For i = 0 To k2
        CW = i
        lz = 0
        Dim y1 As Single
        ' Voltage traces sit on baseline 120 and currents on 270. 500 sample units map to 64
        ' units, divided by Zoom (4 when Tip is 80). Each phase occupies a 200-unit-wide panel
        ' starting at 10+210*i.
        y1 = 120 - (Dat(CW, 0) - bv0(i)) / 500 * 128 / 2 / Zoom
        Dim x As Short
        x = 10 + 210 * i
        Call cha(F03_Col, x, 10, "V" & Mid(Str(i + 1), 2, 1))
        m9(0).X = x
        m9(0).Y = y1
        For tm = 1 To P
            ' m9 holds P+1 points, so sample P closes the period at x+200.
            y1 = 120 - (Dat(CW, tm) - av0(i) * Math.Sin(6.283185F * tm / P) - bv0(i) * Math.Cos(6.283185F * tm / P)) / 500 * 128 / 2 / Zoom
            m9(tm).X = x + tm / P * 200
            m9(tm).Y = y1
        Next
        graphics.DrawLines(colPen, m9)
        ' Dat row for feeder FedCh, phase i.
        CW = FedCh * 3 + i + 3
        lz = FedCh * 2 + 2
        y1 = 270 - (Dat(CW, 0) - bI0(FedCh, i)) / 500 * 128 / 2 / Zoom
        x = 10 + 210 * i
        Call cha(F03_Col, x, 160, "I" & Mid(Str(i + 1), 2, 1))
        m9(0).Y = y1
        For tm = 1 To P
            y1 = 270 - (Dat(CW, tm) - aI0(FedCh, i) * Math.Sin(6.283185F * tm / P) - bI0(FedCh, i) * Math.Cos(6.283185F * tm / P)) / 500 * 128 / 2 / Zoom
            m9(tm).X = x + tm / P * 200
            m9(tm).Y = y1
        Next
        graphics.DrawLines(colPen, m9)
    Next i
End Sub
''' <summary>
''' Draws the resampled raw waveforms without any subtraction: voltage per phase on baseline 120 and
''' feeder FedCh's current on baseline 270, with the same scaling as fhpr.
''' </summary>
Public Sub fkpr(ByRef ymg() As Single)
    Dim y1 As Single, m9() As Point
    Dim CW, x, x2, tm, lz As Short, Zoom As Short, colPen As Drawing.Pen
    Dim graphics As Drawing.Graphics
    Dim msg As String
    '
    graphics = Form03.AutoGraphics(Form03.Picture1)
    colPen = New System.Drawing.Pen(ColorTranslator.FromOle(QBColor(0)))
    ReDim m9(P)
    If Tip = 80 Then Zoom = 4 Else Zoom = 1
    F03_Col = 0
    For lz = 0 To k2
        For CW = 0 To 1
            x = 120 + CW * 150
            Dim I3, I4 As Short
            ' CW = 0 gives row lz (voltage). CW = 1 gives (1+FedCh)*3+lz, which is row
            ' 3+3*FedCh+lz in the Dat layout.
            I3 = ((CW + CW * FedCh) * 3 + lz)
            I4 = ((CW + CW * FedCh) * 2)
            y1 = x - Dat(I3, 0) / 500 * 128 / 2 / Zoom
            x2 = 10 + 210 * lz
            If CW = 0 Then msg = "V" Else msg = "I"
            Call cha(F03_Col, x2, x - 110, msg & Mid(Str(lz + 1), 2, 1))
            m9(0).X = x2
            m9(0).Y = y1
            For tm = 1 To P
                y1 = x - Dat(I3, tm) / 500 * 128 / 2 / Zoom
                m9(tm).X = x2 + tm / P * 200
                m9(tm).Y = y1
            Next
            graphics.DrawLines(colPen, m9)
        Next
    Next
End Sub
''' <summary>
''' Draws a distortion bar chart of vh for harmonics 2-49 in a 250×130 box with its origin at (x0,
''' y0). The axis maximum comes from hm.
''' </summary>
Public Sub Grprint(ByRef x0 As Single, ByRef y0 As Single, ByRef kcha As String, ByRef hm As Single, ByRef vh() As Single)
    '歪み表示ﾙｰﾁﾝ
    Dim dy2 As Short
    Dim xm As Single, x1 As Short, dy1 As Short
    Dim l, ddb, t As Short
    '
    x1 = x0 + 100 : t = y0 - 147
    Call cha(F03_Col, x1, t, kcha)
    Call Form03.F3_Lin(x0, y0, 250, -130, F03_Ds, F03_Col, "B")
    ' hm\10 rounds hm before dividing. Example: hm = 23.4 gives xm = 30 with step 10; hm = 7 gives
    ' xm = 10 with step 2; anything under 5 gives xm = 5 with step 1.
    xm = (hm \ 10 + 1) * 10
    If xm = 10 Then dy2 = 2 Else dy2 = 10
    If hm < 5 Then dy2 = 1 : xm = 5
    F03_Ds = 2
    For ddb = 0 To xm Step dy2
        dy1 = ddb / xm * -130 + y0
        x1 = x0 - 40
        ' 表示のための座標セット
        t = dy1 - 8
        Call cha(F03_Col, x1, t, Str(ddb))
        Call Form03.F3_Lin(x0, dy1, x0 + 250, dy1, F03_Ds, 8, "")
    Next
    F03_Ds = 0
    ' Bars sit at x0 + order*5. Odd orders are drawn 4 wide in colour 1, even orders 2 wide in
    ' colour 12.
    For ddb = 2 To 49
        dy1 = vh(ddb) / xm * -130
        If ddb Mod 2 = 1 Then
            ' 1は奇数
            F03_Col = 1
            Call Form03.F3_Lin(x0 + ddb * 5 - 2, y0, 4, dy1, F03_Ds, F03_Col, "BF")
        Else
            ' 1は偶数
            F03_Col = 12
            Call Form03.F3_Lin(x0 + ddb * 5 - 1, y0, 2, dy1, F03_Ds, F03_Col, "BF")
        End If
        If (ddb + 1) Mod 6 = 0 Then
            F03_Ds = 2
            Call Form03.F3_Lin(x0 + ddb * 5, y0, x0 + ddb * 5, y0 - 130, F03_Ds, 8, "")
            F03_Ds = 0
            If l = 0 Then
                Call cha(F03_Col, x0 + ddb * 5 - 6, y0 + 2, Mid(Str(ddb), 2))
            End If
        End If
    Next ddb
End Sub
''' <summary>
''' Processes frames from FileName in order. For each one it picks the analysis window, resamples,
''' runs the FFTs, derives all per-harmonic results, displays them, averages and saves. After the
''' last file it closes file number 2 and ends the program.
''' </summary>
Public Sub Main_Loop()
    'main Loop
    Static h(9) As Short
    Dim d1 As Short, H2 As Short
    Dim FPt(), v3B(), V5B(), FPtB(), VPtB() As String
    Dim l2, lm As Short
    Dim l3, x_clsj As Single, c_t, osh, m As Short
    Dim x_closj As Double, x_cls, x_clss As Single
    Dim focust, uc As String
    Dim CW, ph, con, acunt As Short
    Dim Ar, VdSum, VRe, VIm, Ofs As Single
    Dim ws, wc, ns, x1s, yzs As Single
    Dim VTL, itl As Single
    '
    m = 4150
    ' The per-feeder working sums are sized to FidMax before the loop and reset for every
    ' harmonic.
    ReDim FPt(FidMax), v3B(FidMax), V5B(FidMax), FPtB(FidMax), VPtB(FidMax)
    GP = 0
    Do
        Form03.Label2.Text = "データ読み込み中"
        Form01.InFileName.Text = FileName(H2)
        Form03.Label3.Text = Form01.Label15(0).Text & "  " & Form01.Label15(1).Text
        Form03.Label2.Text = "周波数確認中"
        ' X_ClosMod 0 finds the period from zero crossings. 1 and 2 use a fixed window of
        ' Label21*1000/50 or /60 samples; Label4 then shows exactly 50 or 60 Hz, since
        ' Label21*1000 divided by that span returns 50 or 60.
        If X_ClosMod = 0 Then
            ' x_closj is half the 50 Hz window, then replaced by 50 when it exceeds 50 and by 10
            ' otherwise. It backs each search start off so the crossing lies ahead of it.
            x_closj = CDbl(Form01.Label21.Text) * 1000 / 50 / 2
            If x_closj > 50 Then x_closj = 50 Else x_closj = 10
            m = CDbl(Form01.LabASn.Text) * CDbl(Form01.Label26(0).Text) / 100 - x_closj

            x_clss = x_clos(m, CH(0), CSng(Form01.LabASn.Text))
            ' The second search starts one 50 Hz period after the first crossing, so x_cls -
            ' x_clss is one measured period.
            m = CDbl(Form01.Label21.Text) * 1000 / 50 + x_clss - x_closj
            x_cls = x_clos(m, CH(0), CSng(Form01.LabASn.Text))
            focust = ""
            ' When either search fails (-1) or both find the same point, the window falls back to
            ' the fixed 50 Hz span.
            If x_clss = -1 Or x_cls = -1 Or x_clss = x_cls Then
                x_clss = 0
                x_cls = CDbl(Form01.Label21.Text) * 1000 / 50
                focust = "固定"
            End If
            osh = 0
        ElseIf X_ClosMod = 1 Then
            x_clss = 0
            x_cls = CDbl(Form01.Label21.Text) * 1000 / 50
            focust = "固定"
        ElseIf X_ClosMod = 2 Then
            x_clss = 0
            x_cls = CDbl(Form01.Label21.Text) * 1000 / 60
            focust = "固定"
        End If
        osh = 0
        Form03.Label4.Text = "基本周波数 " & VB6.Format(CDbl(Form01.Label21.Text) * 1000 / (x_cls - x_clss), "##.00") & "Hz"
        ' Resamples the chosen span into P+1 points per Dat row and records each row's peak in
        ' mxd.
        Call BDftinput(k0, CH, Dat, x_clss, x_cls, P, GP, mxd, lm)
        con = 0
        ' Any peak above 2046 sets the range-over message; processing still continues.
        For c_t = 0 To FidMax * 2 + 3 Step 2
            If mxd(c_t) > 2046 Or mxd(c_t + 1) > 2046 Then Form03.Label2.Text = "レンジオーバー"
        Next c_t
        ' Q(2) 2 or 4 derives phase 2 voltage as row 0 minus row 1. Each feeder's third current is
        ' the difference or the sum of its first two, depending on that feeder's Check1 box.
        If Q(2) = 2 Or Q(2) = 4 Then
            For l2 = 0 To P
                Dat(2, l2) = Dat(0, l2) - Dat(1, l2)
                For c_t = 0 To FidMax
                    If Form01.Check1(c_t * 2 + 1).CheckState = CheckState.Checked Then
                        Dat(5 + c_t * 3, l2) = Dat(3 + c_t * 3, l2) - Dat(4 + c_t * 3, l2)
                    Else
                        Dat(5 + c_t * 3, l2) = Dat(3 + c_t * 3, l2) + Dat(4 + c_t * 3, l2)
                    End If
                Next c_t
            Next l2
            '
        End If
        Form03.Label2.Text = "ＦＦＴ演算中"
        For ph = 0 To k2
            e = ph
            d1 = Form01.V_Div.Text
            ReDim fti(P), r(P)
            Call FFT(br, P, l0, fti, r, e)
            For l2 = 1 To hr
                Ar = 1
                ' Bin l2 and its mirror P-l2 combine into the cosine (bV) and sine (AV) parts of
                ' harmonic l2. Dividing by 1.41421 turns peak into RMS, and Vl, d1 and PT scale
                ' counts to volts.
                bV(ph, l2) = ((r(l2) + r(P - l2))) * Vl(CH(0) - 1) / d1 / 1.41421 * PT * Ar
                AV(ph, l2) = ((fti(P - l2) - fti(l2))) * Vl(CH(0) - 1) / d1 / 1.41421 * PT * Ar
            Next l2
            ' Raw, unscaled fundamental coefficients kept for fhpr's subtraction.
            bv0(ph) = (r(1) + r(P - 1))
            av0(ph) = (fti(P - 1) - fti(1))
            For c_t = 0 To FidMax
                ' e selects the current row for feeder c_t, phase ph; the global e is what FFT
                ' reads.
                e = c_t * 3 + ph + 3
                d1 = Form01.V_Div.Text
                ReDim fti(P), r(P)
                Call FFT(br, P, l0, fti, r, e)
                For l2 = 1 To hr
                    Ar = 1
                    bI(c_t, ph, l2) = ((r(l2) + r(P - l2))) * Vl(BDftColumn(c_t * 2 + 2, k0, CH)) / d1 / 1.41421 * CT(c_t) / Ir(c_t) * Ar
                    aI(c_t, ph, l2) = ((fti(P - l2) - fti(l2))) * Vl(BDftColumn(c_t * 2 + 2, k0, CH)) / d1 / 1.41421 * CT(c_t) / Ir(c_t) * Ar
                Next l2
                bI0(c_t, ph) = (r(1) + r(P - 1))
                aI0(c_t, ph) = (fti(P - 1) - fti(1))
            Next c_t
        Next ph
        Form03.Label2.Text = "各種演算中"
        For CW = 0 To k2
            d1 = Form01.V_Div.Text
            Vrms(CW) = 0
            ' Only samples 0..P-1 are summed: point P is one full period after point 0.
            For l2 = 0 To P - 1
                Vrms(CW) = Vrms(CW) + Dat(CW, l2) ^ 2
            Next l2
            Vrms(CW) = Math.Sqrt(Vrms(CW) / P) * Vl(CH(0) - 1) / d1 * PT
            For c_t = 0 To FidMax
                d1 = Form01.V_Div.Text
                Irms(c_t, CW) = 0
                For l2 = 0 To P - 1
                    Irms(c_t, CW) = Irms(c_t, CW) + Dat(c_t * 3 + CW + 3, l2) ^ 2
                Next l2
                Irms(c_t, CW) = Math.Sqrt(Irms(c_t, CW) / P) * Vl(BDftColumn(c_t * 2 + 2, k0, CH)) / d1 * CT(c_t) / Ir(c_t)
            Next c_t
        Next CW
        ' For each harmonic, sums over the phases the magnitudes, rotated voltage, and
        ' voltage-current products that give the per-harmonic averages and angles.
        For l2 = 1 To hr
            VdSum = 0 : Ofs = 0 : VRe = 0 : VIm = 0
            For c_t = 0 To FidMax
                FPt(c_t) = 0 : v3B(c_t) = 0 : V5B(c_t) = 0 : FPtB(c_t) = 0 : VPtB(c_t) = 0
            Next c_t
            For ph = 0 To k0
                ' Fundamental angle of each phase. True is -1, so the term adds Pi when AV is
                ' negative; 1e-20 avoids division by zero.
                If l2 = 1 Then V1r(ph) = Math.Atan(bV(ph, l2) / (AV(ph, l2) + 10 ^ -20)) - (AV(ph, l2) < 0) * Pi
                VDt(l2, ph) = Math.Sqrt(AV(ph, l2) ^ 2 + bV(ph, l2) ^ 2)
                For c_t = 0 To FidMax
                    IDt(c_t, l2, ph) = Math.Sqrt(aI(c_t, ph, l2) ^ 2 + bI(c_t, ph, l2) ^ 2)
                Next c_t
                VdSum = VdSum + VDt(l2, ph)
                For c_t = 0 To FidMax
                    FPt(c_t) = FPt(c_t) + IDt(c_t, l2, ph)
                Next c_t
                ' For Q(2) = 3, each current component is multiplied by √3 at its own angle. This
                ' runs after IDt and FPt used the unscaled values, so only the power and angle
                ' sums see the scaling.
                If Q(2) = 3 Then
                    For c_t = 0 To FidMax
                        If aI(c_t, ph, l2) < 0 Then l3 = Pi Else l3 = 0
                        x1s = Math.Atan(bI(c_t, ph, l2) / (aI(c_t, ph, l2) + 10 ^ -20)) + l3
                        yzs = Math.Sqrt(aI(c_t, ph, l2) ^ 2 + bI(c_t, ph, l2) ^ 2)
                        aI(c_t, ph, l2) = yzs * Math.Cos(x1s) * Math.Sqrt(3)
                        bI(c_t, ph, l2) = yzs * Math.Sin(x1s) * Math.Sqrt(3)
                    Next c_t
                End If
                ' Rotating harmonic l2 by l2 times the fundamental angle makes angles relative to
                ' that phase's fundamental.
                ws = V1r(ph) * l2 : wc = Math.Cos(ws) : ns = Math.Sin(ws)
                VRe = VRe + wc * AV(ph, l2) + ns * bV(ph, l2)
                VIm = VIm + wc * bV(ph, l2) - ns * AV(ph, l2)
                For c_t = 0 To FidMax
                    ' FPtB sums the in-phase voltage-current products and VPtB the quadrature
                    ' ones. Their ratio gives the harmonic's current-to-voltage angle Rt.
                    FPtB(c_t) = FPtB(c_t) + AV(ph, l2) * aI(c_t, ph, l2) + bV(ph, l2) * bI(c_t, ph, l2)
                    VPtB(c_t) = VPtB(c_t) + AV(ph, l2) * bI(c_t, ph, l2) - bV(ph, l2) * aI(c_t, ph, l2)
                    v3B(c_t) = v3B(c_t) + wc * aI(c_t, ph, l2) + ns * bI(c_t, ph, l2)
                    V5B(c_t) = V5B(c_t) + wc * bI(c_t, ph, l2) - ns * aI(c_t, ph, l2)
                Next c_t
            Next ph
            If Q(2) = 2 Or Q(2) = 4 Then
                VDt(l2, 2) = Math.Sqrt(AV(2, l2) ^ 2 + bV(2, l2) ^ 2)
                VdSum = VdSum + VDt(l2, 2)
                For c_t = 0 To FidMax
                    IDt(c_t, l2, 2) = Math.Sqrt(aI(c_t, 2, l2) ^ 2 + bI(c_t, 2, l2) ^ 2)
                    FPt(c_t) = FPt(c_t) + IDt(c_t, l2, 2)
                Next c_t
                If l2 = 1 Then V1r(2) = Math.Atan(bV(2, l2) / (AV(2, l2) + 10 ^ -20)) - (AV(2, l2) < 0) * Pi
                ws = V1r(2) * l2 : wc = Math.Cos(ws) : ns = Math.Sin(ws)
                VRe = VRe + wc * AV(2, l2) + ns * bV(2, l2)
                VIm = VIm + wc * bV(2, l2) - ns * AV(2, l2)
            End If
            ' vt and IT are magnitudes averaged over k2+1 phases.
            vt(l2) = VdSum / (k2 + 1)
            ' Atan covers only ±90°, so a negative real part adds ±180 by the sign of the
            ' imaginary part. Example: VRe = -1, VIm = 1 gives -45 + 180 = 135°.
            If VRe >= 0 Then Ofs = 0 Else If VIm > 0 Then Ofs = 180 Else Ofs = -180
            rt0(l2) = CShort(Math.Atan(VIm / (VRe + 10 ^ -20)) * 180 / Pi + Ofs)
            wt0(l2) = VRe
            va0(l2) = VIm
            For c_t = 0 To FidMax
                IT(c_t, l2) = FPt(c_t) / (k2 + 1)
                If FPtB(c_t) >= 0 Then Ofs = 0 Else If VPtB(c_t) > 0 Then Ofs = 180 Else Ofs = -180
                Rt(c_t, l2) = CSng(Math.Atan(VPtB(c_t) / (FPtB(c_t) + 10 ^ -20)) * 180 / Pi + Ofs)


                If v3B(c_t) >= 0 Then Ofs = 0 Else If V5B(c_t) > 0 Then Ofs = 180 Else Ofs = -180
                rt1(c_t, l2) = CShort(Math.Atan(V5B(c_t) / (v3B(c_t) + 10 ^ -20)) * 180 / Pi + Ofs)
                WT(c_t, l2) = CSng(FPtB(c_t))
                vrt(c_t, l2) = CSng(VPtB(c_t))

                wt1(c_t, l2) = CSng(v3B(c_t))
                va1(c_t, l2) = CSng(V5B(c_t))
            Next c_t
        Next l2
        '
        vht = 0 : VTL = 0 : itl = 0 : vhm = 1 : Hvhm = 0.1
        For c_t = 0 To FidMax
            iht(c_t) = 0 : Ihm(c_t) = 2 : Whm(c_t) = 1 / 2
        Next c_t
        ' 合成値を計算
        For CW = 0 To 2
            VTotal(CW) = 0
            For c_t = 0 To FidMax
                ITotal(c_t, CW) = 0
            Next c_t
        Next CW
        '
        For l2 = 2 To hr
            For CW = 0 To 2
                VTotal(CW) = VTotal(CW) + VDt(l2, CW) ^ 2
                For c_t = 0 To FidMax
                    ITotal(c_t, CW) = ITotal(c_t, CW) + IDt(c_t, l2, CW) ^ 2
                Next c_t
            Next CW
            vh(l2) = vt(l2) / vt(1) * 100
            vht = vht + vt(l2) ^ 2
            If vhm < vh(l2) Then vhm = vh(l2)
            If l2 > 49 And Hvhm < vh(l2) Then Hvhm = vh(l2)
        Next l2
        For c_t = 0 To FidMax
            VTL = 0 : itl = 0
            For l2 = 2 To hr
                ' A feeder whose fundamental current is exactly 0 skips its percentages and
                ' totals, avoiding division by zero.
                If IT(c_t, 1) = 0 Then Exit For
                Ih(c_t, l2) = IT(c_t, l2) / IT(c_t, 1) * 100
                iht(c_t) = iht(c_t) + IT(c_t, l2) ^ 2
                If Ihm(c_t) < Ih(c_t, l2) Then Ihm(c_t) = Ih(c_t, l2)
                Wh(c_t, l2) = WT(c_t, l2) / WT(c_t, 1) * 100
                VTL = VTL + WT(c_t, l2)
                itl = itl + vrt(c_t, l2)
                ' rht is recomputed for each harmonic from the running sums, so its final value is
                ' the angle of all harmonic powers 2..hr combined.
                If VTL >= 0 Then Ofs = 0 Else If itl > 0 Then Ofs = 180 Else Ofs = -180
                rht(c_t) = CShort(Math.Atan(itl / (VTL + 10 ^ -20)) * 180 / Pi + Ofs)
            Next l2
        Next c_t

        For CW = 0 To 2
            VTotal(CW) = Math.Sqrt(VTotal(CW))
            For c_t = 0 To FidMax
                ITotal(c_t, CW) = Math.Sqrt(ITotal(c_t, CW))
            Next c_t
        Next CW
        vht = Math.Sqrt(vht)
        For c_t = 0 To FidMax
            iht(c_t) = Math.Sqrt(iht(c_t))
        Next c_t
        ' The power unit follows the fundamental's size: above 1e6 shows M, above 1e3 shows k,
        ' otherwise plain.
        If WT(FedCh, 1) > 1000000 Or vrt(FedCh, 1) > 1000000 Then
            uc = "#0.000M"
            x_clsj = 1000000
        ElseIf WT(FedCh, 1) > 1000 Or vrt(FedCh, 1) > 1000 Then
            uc = "#,##0.000k"
            x_clsj = 1000
        Else
            uc = "#,##0.0"
            x_clsj = 1
        End If
        Form03.Label2.Text = "データ表示中"
        Form03.Label1.Text = "基本波＝" & VB6.Format(vt(1), "##,##0.0") & "V; " & VB6.Format(IT(FedCh, 1), "###0.00") & "A; " & VB6.Format(WT(FedCh, 1) / x_clsj, uc) & "W; " & VB6.Format(vrt(FedCh, 1) / x_clsj, uc) & "Var; θ=" & VB6.Format(Rt(FedCh, 1), "##0") & "ﾟ; 総合歪率 " & "V= " & VB6.Format(vht / vt(1), "##0.0%") & "; " & VB6.Format(iht(FedCh) / (IT(FedCh, 1) + 1 / 1000), "I= ##0.0% ")
        ' Data_Print reads this frame's results before aver folds them into the sums, and DatSave
        ' then writes and clears.
        Call Data_Print(pfdt)
        Call aver(acunt)
        Call DatSave(acunt)
        ' Pumps UI events until Command5's caption reads "中断", holding the loop between frames.
        Do
            System.Windows.Forms.Application.DoEvents()
        Loop Until Form03.Command5.Text = "中断"
        H2 = H2 + 1
    Loop While H2 < CDbl(Form01.Label36(2).Text) Or H2 < FileN_Max
    FileClose(2)
    '
    Form01.Visible = True
    Form03.Close()
    End
End Sub
''' <summary>
''' Variant of Main_Loop. It loads each file through InFileName_Change and can pace frames with
''' Timer1. It derives the third phase differently for Q(2) = 4 and also builds the rotated running
''' sums that DatSave3M writes.
''' </summary>
Public Sub Main_Loop3M()
    'main Loop 3M
    Static h(9) As Short
    Dim d1 As Short, H2 As Short
    Dim FPt(), v3B(), V5B(), FPtB(), VPtB() As String
    Dim l2, lm As Short
    Dim l3, x_clsj As Single, c_t, osh, m As Short
    Dim x_closj As Double, x_cls, x_clss As Single
    Dim focust, uc As String
    Dim CW, ph, con, acunt As Short
    Dim Ar, VdSum, VRe, VIm, Ofs As Single
    Dim ws, wc, ns, x, yzs As Single
    Dim VTL, itl As Single
    '
    Dim tc3P2 As Short
    '
    If Tip = 80 Then tc3P2 = 4 Else tc3P2 = 1
    m = 4150
    ReDim FPt(FidMax), v3B(FidMax), V5B(FidMax), FPtB(FidMax), VPtB(FidMax)
    GP = 0
    Do
        ' With Check1 on, each frame waits for Timer1 to switch itself off, as long as the button
        ' reads "中断", then restarts the timer.
        If Form03.Check1.CheckState = CheckState.Checked Then
            Do While Form03.Timer1.Enabled And Form03.Command5.Text = "中断"
                System.Windows.Forms.Application.DoEvents()
            Loop
            Form03.Timer1.Enabled = True
        End If
        Form03.Label2.Text = "データ読み込み中"
        Form01.InFileName.Text = FileName(H2)
        Form01.InFileName_Change()
        Form03.Label3.Text = Form01.Label15(0).Text & "  " & Form01.Label15(1).Text
        Form03.Label2.Text = "周波数確認中"
        If X_ClosMod = 0 Then
            x_closj = CDbl(Form01.Label21.Text) * 1000 / 50 / 2
            ' For Tip 80 the search starts at the half-window itself; otherwise it works as in
            ' Main_Loop but backs off by 5 instead of 10.
            If Tip = 80 Then
                m = x_closj
            Else
                If x_closj > 50 Then x_closj = 50 Else x_closj = 5
                m = CDbl(Form01.LabASn.Text) * CDbl(Form01.Label26(0).Text) / 100 - x_closj
            End If

            x_clss = x_clos(m, CH(0), CSng(Form01.LabASn.Text))
            ' The second search starts one 60 Hz period past the first crossing, while the
            ' fallback window below stays at the 50 Hz span.
            m = CDbl(Form01.Label21.Text) * 1000 / 60 + x_clss - x_closj
            x_cls = x_clos(m, CH(0), CSng(Form01.LabASn.Text))
            focust = ""
            If x_clss = -1 Or x_cls = -1 Or x_clss = x_cls Then
                x_clss = 0
                x_cls = CDbl(Form01.Label21.Text) * 1000 / 50
                focust = "固定"
            End If
            osh = 0
        ElseIf X_ClosMod = 1 Then
            x_clss = 0
            x_cls = CDbl(Form01.Label21.Text) * 1000 / 50
            focust = "固定"
        ElseIf X_ClosMod = 2 Then
            x_clss = 0
            x_cls = CDbl(Form01.Label21.Text) * 1000 / 60
            focust = "固定"
        End If
        osh = 0
        Form03.Label4.Text = "基本周波数 " & VB6.Format(CDbl(Form01.Label21.Text) * 1000 / (x_cls - x_clss), "##.00") & "Hz"
        Call BDftinput(k0, CH, Dat, x_clss, x_cls, P, GP, mxd, lm)
        con = 0
        For c_t = 0 To FidMax * 2 + 3 Step 2
            ' Peaks are compared against 2046 times tc3P2, which is 4 when Tip is 80.
            If mxd(c_t) > 2046 * tc3P2 Or mxd(c_t + 1) > 2046 * tc3P2 Then Form03.Label2.Text = "レンジオーバー"
        Next c_t
        If Q(2) = 2 Then
            For l2 = 0 To P
                Dat(2, l2) = Dat(0, l2) - Dat(1, l2)
                For c_t = 0 To FidMax
                    If Form01.Check1(c_t * 2 + 1).CheckState = CheckState.Checked Then
                        Dat(5 + c_t * 3, l2) = Dat(3 + c_t * 3, l2) - Dat(4 + c_t * 3, l2)
                    Else
                        Dat(5 + c_t * 3, l2) = Dat(3 + c_t * 3, l2) + Dat(4 + c_t * 3, l2)
                    End If
                Next c_t
            Next l2
            '
        ElseIf Q(2) = 4 Then
            ' Rows 0 and 1 each lose a third of their sum, and row 2 becomes minus that third, so
            ' the three rows sum to zero. Example: 3 and 0 become 2, -1 and -1.
            For l2 = 0 To P
                Dat(2, l2) = -(Dat(0, l2) + Dat(1, l2)) / 3
                Dat(0, l2) = Dat(0, l2) + Dat(2, l2)
                Dat(1, l2) = Dat(1, l2) + Dat(2, l2)

                For c_t = 0 To FidMax
                    If Form01.Check1(c_t * 2 + 1).CheckState = CheckState.Checked Then
                        Dat(5 + c_t * 3, l2) = -(Dat(3 + c_t * 3, l2) + Dat(4 + c_t * 3, l2)) / 3
                        Dat(3 + c_t * 3, l2) = Dat(3 + c_t * 3, l2) + Dat(5 + c_t * 3, l2)
                        Dat(4 + c_t * 3, l2) = Dat(4 + c_t * 3, l2) + Dat(5 + c_t * 3, l2)
                    Else
                        ' Unchecked feeders keep their two measured currents, and the third is
                        ' minus their sum.
                        Dat(5 + c_t * 3, l2) = -Dat(3 + c_t * 3, l2) - Dat(4 + c_t * 3, l2)
                    End If
                Next c_t
            Next l2
        End If

        Form03.Label2.Text = "ＦＦＴ演算中"
        Form03.Label2.Refresh()
        For ph = 0 To k2
            e = ph
            d1 = Form01.V_Div.Text
            ReDim fti(P), r(P)
            Call FFT(br, P, l0, fti, r, e)
            For l2 = 1 To hr
                Ar = 1
                bV(ph, l2) = ((r(l2) + r(P - l2))) * Vl(CH(0) - 1) / d1 / 1.41421 * PT * Ar
                AV(ph, l2) = ((fti(P - l2) - fti(l2))) * Vl(CH(0) - 1) / d1 / 1.41421 * PT * Ar
                ' l3 is minus the fundamental angle of this phase. Because it is set at l2 = 1, it
                ' is ready for every later harmonic, and the current loop below reuses it.
                If l2 = 1 Then l3 = -複素数.ImARG(AV(ph, l2), bV(ph, l2))
                ' Adds harmonic l2, rotated by l2*l3 through ImPRO/ImPROj, into row ph+3. The sums
                ' therefore stay aligned with each frame's fundamental across frames.
                AV(ph + 3, l2) = AV(ph + 3, l2) + 複素数.ImPRO(AV(ph, l2), bV(ph, l2), Math.Cos(l3 * l2), Math.Sin(l3 * l2))
                bV(ph + 3, l2) = bV(ph + 3, l2) + 複素数.ImPROj(AV(ph, l2), bV(ph, l2), Math.Cos(l3 * l2), Math.Sin(l3 * l2))
            Next l2
            bv0(ph) = (r(1) + r(P - 1))
            av0(ph) = (fti(P - 1) - fti(1))
            For c_t = 0 To FidMax
                e = c_t * 3 + ph + 3
                d1 = Form01.V_Div.Text
                ReDim fti(P), r(P)
                Call FFT(br, P, l0, fti, r, e)
                For l2 = 1 To hr
                    Ar = 1
                    bI(c_t, ph, l2) = ((r(l2) + r(P - l2))) * Vl(BDftColumn(c_t * 2 + 2, k0, CH)) / d1 / 1.41421 * CT(c_t) / Ir(c_t) * Ar
                    aI(c_t, ph, l2) = ((fti(P - l2) - fti(l2))) * Vl(BDftColumn(c_t * 2 + 2, k0, CH)) / d1 / 1.41421 * CT(c_t) / Ir(c_t) * Ar
                    ' Currents are rotated by the voltage's l3 for the same phase, so the voltage
                    ' loop must run first.
                    bI(c_t, ph + 3, l2) = bI(c_t, ph + 3, l2) + 複素数.ImPROj(aI(c_t, ph, l2), bI(c_t, ph, l2), Math.Cos(l3 * l2), Math.Sin(l3 * l2))
                    aI(c_t, ph + 3, l2) = aI(c_t, ph + 3, l2) + 複素数.ImPRO(aI(c_t, ph, l2), bI(c_t, ph, l2), Math.Cos(l3 * l2), Math.Sin(l3 * l2))
                Next l2
                bI0(c_t, ph) = (r(1) + r(P - 1))
                aI0(c_t, ph) = (fti(P - 1) - fti(1))
            Next c_t
        Next ph
        Form03.Label2.Text = "各種演算中"
        Form03.Label2.Refresh()
        For CW = 0 To k2
            d1 = Form01.V_Div.Text
            Vrms(CW) = 0
            For l2 = 0 To P - 1
                Vrms(CW) = Vrms(CW) + Dat(CW, l2) ^ 2
            Next l2
            Vrms(CW) = Math.Sqrt(Vrms(CW) / P) * Vl(CH(0) - 1) / d1 * PT
            For c_t = 0 To FidMax
                d1 = Form01.V_Div.Text
                Irms(c_t, CW) = 0
                For l2 = 0 To P - 1
                    Irms(c_t, CW) = Irms(c_t, CW) + Dat(c_t * 3 + CW + 3, l2) ^ 2
                Next l2
                Irms(c_t, CW) = Math.Sqrt(Irms(c_t, CW) / P) * Vl(BDftColumn(c_t * 2 + 2, k0, CH)) / d1 * CT(c_t) / Ir(c_t)
            Next c_t
        Next CW
        For l2 = 1 To hr
            VdSum = 0 : Ofs = 0 : VRe = 0 : VIm = 0
            For c_t = 0 To FidMax
                FPt(c_t) = 0 : v3B(c_t) = 0 : V5B(c_t) = 0 : FPtB(c_t) = 0 : VPtB(c_t) = 0
            Next c_t
            For ph = 0 To k2
                If l2 = 1 Then V1r(ph) = Math.Atan(bV(ph, l2) / (AV(ph, l2) + 10 ^ -20)) - (AV(ph, l2) < 0) * Pi
                VDt(l2, ph) = Math.Sqrt(AV(ph, l2) ^ 2 + bV(ph, l2) ^ 2)
                For c_t = 0 To FidMax
                    IDt(c_t, l2, ph) = Math.Sqrt(aI(c_t, ph, l2) ^ 2 + bI(c_t, ph, l2) ^ 2)
                Next c_t
                VdSum = VdSum + VDt(l2, ph)
                For c_t = 0 To FidMax
                    FPt(c_t) = FPt(c_t) + IDt(c_t, l2, ph)
                Next c_t
                ' For Q(2) = 3 with Q8 set, each current is rotated by Q8 degrees and scaled by
                ' √3.
                If Q(2) = 3 And Q8 <> 0 Then
                    For c_t = 0 To FidMax
                        x = 複素数.ImAtn(bI(c_t, ph, l2), aI(c_t, ph, l2) + 10 ^ -20) + (Q8 / 180 * Pi)
                        yzs = Math.Sqrt(aI(c_t, ph, l2) ^ 2 + bI(c_t, ph, l2) ^ 2)
                        aI(c_t, ph, l2) = yzs * Math.Cos(x) * Math.Sqrt(3)
                        bI(c_t, ph, l2) = yzs * Math.Sin(x) * Math.Sqrt(3)
                    Next c_t
                End If
                ws = V1r(ph) * l2 : wc = Math.Cos(ws) : ns = Math.Sin(ws)
                VRe = VRe + wc * AV(ph, l2) + ns * bV(ph, l2)
                VIm = VIm + wc * bV(ph, l2) - ns * AV(ph, l2)
            Next ph

            ' Power sums run over phases 0..k0 in their own loop, after the Q8 rotation above has
            ' changed aI/bI.
            For ph = 0 To k0
                ws = V1r(ph) * l2 : wc = Math.Cos(ws) : ns = Math.Sin(ws)
                For c_t = 0 To FidMax
                    FPtB(c_t) = FPtB(c_t) + AV(ph, l2) * aI(c_t, ph, l2) + bV(ph, l2) * bI(c_t, ph, l2)
                    VPtB(c_t) = VPtB(c_t) + AV(ph, l2) * bI(c_t, ph, l2) - bV(ph, l2) * aI(c_t, ph, l2)
                    v3B(c_t) = v3B(c_t) + wc * aI(c_t, ph, l2) + ns * bI(c_t, ph, l2)
                    V5B(c_t) = V5B(c_t) + wc * bI(c_t, ph, l2) - ns * aI(c_t, ph, l2)
                Next c_t
            Next ph
            vt(l2) = VdSum / (k2 + 1)
            If VRe >= 0 Then Ofs = 0 Else If VIm > 0 Then Ofs = 180 Else Ofs = -180
            rt0(l2) = CShort(Math.Atan(VIm / (VRe + 10 ^ -20)) * 180 / Pi + Ofs)
            wt0(l2) = VRe
            va0(l2) = VIm
            For c_t = 0 To FidMax
                IT(c_t, l2) = FPt(c_t) / (k2 + 1)
                If FPtB(c_t) >= 0 Then Ofs = 0 Else If VPtB(c_t) > 0 Then Ofs = 180 Else Ofs = -180
                Rt(c_t, l2) = CSng(Math.Atan(VPtB(c_t) / (FPtB(c_t) + 10 ^ -20)) * 180 / Pi + Ofs)


                If v3B(c_t) >= 0 Then Ofs = 0 Else If V5B(c_t) > 0 Then Ofs = 180 Else Ofs = -180
                rt1(c_t, l2) = CShort(Math.Atan(V5B(c_t) / (v3B(c_t) + 10 ^ -20)) * 180 / Pi + Ofs)
                WT(c_t, l2) = CSng(FPtB(c_t))
                vrt(c_t, l2) = CSng(VPtB(c_t))

                wt1(c_t, l2) = CSng(v3B(c_t))
                va1(c_t, l2) = CSng(V5B(c_t))
            Next c_t
        Next l2
        '
        vht = 0 : VTL = 0 : itl = 0 : vhm = 1 : Hvhm = 0.1
        For c_t = 0 To FidMax
            iht(c_t) = 0 : Ihm(c_t) = 2 : Whm(c_t) = 1 / 2
        Next c_t
        ' 合成値を計算
        For CW = 0 To 2
            VTotal(CW) = 0
            For c_t = 0 To FidMax
                ITotal(c_t, CW) = 0
            Next c_t
        Next CW
        '
        For l2 = 2 To hr
            For CW = 0 To 2
                VTotal(CW) = VTotal(CW) + VDt(l2, CW) ^ 2
                For c_t = 0 To FidMax
                    ITotal(c_t, CW) = ITotal(c_t, CW) + IDt(c_t, l2, CW) ^ 2
                Next c_t
            Next CW
            vh(l2) = vt(l2) / vt(1) * 100
            vht = vht + vt(l2) ^ 2
            If vhm < vh(l2) Then vhm = vh(l2)
            If l2 > 49 And Hvhm < vh(l2) Then Hvhm = vh(l2)
        Next l2
        For c_t = 0 To FidMax
            VTL = 0 : itl = 0
            For l2 = 2 To hr
                If IT(c_t, 1) = 0 Then Exit For
                Ih(c_t, l2) = IT(c_t, l2) / IT(c_t, 1) * 100
                iht(c_t) = iht(c_t) + IT(c_t, l2) ^ 2
                If Ihm(c_t) < Ih(c_t, l2) Then Ihm(c_t) = Ih(c_t, l2)
                Wh(c_t, l2) = WT(c_t, l2) / WT(c_t, 1) * 100
                VTL = VTL + WT(c_t, l2)
                itl = itl + vrt(c_t, l2)
                If VTL >= 0 Then Ofs = 0 Else If itl > 0 Then Ofs = 180 Else Ofs = -180
                rht(c_t) = CShort(Math.Atan(itl / (VTL + 10 ^ -20)) * 180 / Pi + Ofs)
            Next l2
        Next c_t

        For CW = 0 To 2
            VTotal(CW) = Math.Sqrt(VTotal(CW))
            For c_t = 0 To FidMax
                ITotal(c_t, CW) = Math.Sqrt(ITotal(c_t, CW))
            Next c_t
        Next CW
        vht = Math.Sqrt(vht)
        For c_t = 0 To FidMax
            iht(c_t) = Math.Sqrt(iht(c_t))
        Next c_t
        If WT(FedCh, 1) > 1000000 Or vrt(FedCh, 1) > 1000000 Then
            uc = "#0.000M"
            x_clsj = 1000000
        ElseIf WT(FedCh, 1) > 1000 Or vrt(FedCh, 1) > 1000 Then
            uc = "#,##0.000k"
            x_clsj = 1000
        Else
            uc = "#,##0.0"
            x_clsj = 1
        End If
        Form03.Label2.Text = "データ表示中"
        Form03.Label1.Text = "基本波＝" & VB6.Format(vt(1), "##,##0.0") & "V; " & VB6.Format(IT(FedCh, 1), "###0.00") & "A; " & VB6.Format(WT(FedCh, 1) / x_clsj, uc) & "W; " & VB6.Format(vrt(FedCh, 1) / x_clsj, uc) & "Var; θ=" & VB6.Format(Rt(FedCh, 1), "##0") & "ﾟ; 総合歪率 " & "V= " & VB6.Format(vht / vt(1), "##0.0%") & "; " & VB6.Format(iht(FedCh) / (IT(FedCh, 1) + 1 / 1000), "I= ##0.0% ") & ":周波数=" & VB6.Format(CDbl(Form01.Label21.Text) * 1000 / (x_cls - x_clss), "##.00") & "Hz"
        Call Data_Print(pfdt)
        Call aver(acunt)
        ' Q(2) = 4 saves the rotated 3M sums; other modes save through DatSave.
        If Q(2) = 4 Then Call DatSave3M(acunt) Else Call DatSave(acunt)
        Do
            System.Windows.Forms.Application.DoEvents()
        Loop Until Form03.Command5.Text = "中断"
        H2 = H2 + 1
    Loop While H2 < CDbl(Form01.Label36(2).Text) Or H2 < FileN_Max
    FileClose(2)
    '
    Form01.Visible = True
    Form03.Close()
    fom03go = 0
    End
End Sub
''' <summary>
''' Draws one harmonic's vector diagram. Even abec/bbec slots are voltages per phase and odd slots
''' are currents, with becr added to every angle. Voltage arrows are laid out so their triangle
''' centres on (x0, yc), and the current arrows start from that same point.
''' </summary>
Public Sub Vectol(ByRef abec() As Single, ByRef bbec() As Single, ByRef becr As Single, ByRef k0 As Single, ByRef x0 As Short, ByRef y0 As Short, ByRef Q() As Short, ByRef vbL As Short)
    '高次ベクトル表示
    Dim W(4) As Single, Zred As Short
    Dim tc2, l As Short
    Dim Zre, fv1, fv3, fi1, fi3 As Single
    Dim vx1, vy1, vx3, vy3 As Single
    '
    Dim ax, bx, cx, fx, dx, ey, ex, ay, gx, gy, hx, hy, yc, fy As Short
    ' vbL/1.732 moves the centre down; with vbL 50, yc = y0 + 29.
    yc = y0 + vbL / 1.732
    fy = vbL / 2
    For tc2 = 0 To k0 * 2 + 1
        ' True is -1, so the term subtracts Pi when the real part is negative, putting the angle
        ' in the correct half-plane.
        W(tc2) = Math.Atan(bbec(tc2) / (abec(tc2) + 10 ^ -20)) + (abec(tc2) < 0) * Pi
    Next
    If Q(2) <> 2 And Q(2) <> 4 Then
        y0 = yc : Zred = x0
    Else
        If abec(0) * bbec(2) - bbec(0) * abec(2) < 0 Then Zre = W(0) + becr - 2.09 Else Zre = W(0) + becr - 1.05

    End If
    '
    fv1 = Math.Sqrt(abec(0) ^ 2 + bbec(0) ^ 2) * 3 / Math.Sqrt(abec(0) ^ 2 + bbec(0) ^ 2 + abec(2) ^ 2 + bbec(2) ^ 2)
    ' fv1 and fv3 give each voltage arrow its share of three times their combined magnitude. Equal
    ' voltages give 3/√2 ≈ 2.12 each. Currents use 1.4 and half length fy.
    fv3 = Math.Sqrt(abec(2) ^ 2 + bbec(2) ^ 2) * 3 / Math.Sqrt(abec(0) ^ 2 + bbec(0) ^ 2 + abec(2) ^ 2 + bbec(2) ^ 2)
    If k0 > 0 Then
        fi1 = Math.Sqrt(abec(1) ^ 2 + bbec(1) ^ 2) * 1.4 / Math.Sqrt(abec(1) ^ 2 + bbec(1) ^ 2 + abec(3) ^ 2 + bbec(3) ^ 2)
        fi3 = Math.Sqrt(abec(3) ^ 2 + bbec(3) ^ 2) * 1.4 / Math.Sqrt(abec(1) ^ 2 + bbec(1) ^ 2 + abec(3) ^ 2 + bbec(3) ^ 2)
    End If
    vx1 = Math.Cos(W(0) + becr) * vbL * fv1
    vy1 = Math.Sin(W(0) + becr) * vbL * fv1
    vx3 = Math.Cos(W(2) + becr) * vbL * fv3
    vy3 = Math.Sin(W(2) + becr) * vbL * fv3
    '
    Zred = x0 - (vx1 + vx3) / 3
    ' With the origin at centre minus (v1+v3)/3, the triangle of origin, V1 tip and V2 tip has its
    ' centroid exactly at (x0, yc).
    y0 = yc - (vy1 + vy3) / 3
    '
    ax = Zred : bx = y0 : l = 10
    ' dx/ey and gx/gy keep the voltage tips for the V3 line, and ex/ay and hx/hy keep the current
    ' offsets for I3.
    cx = ax + Math.Cos(W(0) + becr) * vbL * fv1
    fx = bx + Math.Sin(W(0) + becr) * vbL * fv1
    Call yajirusi(ax, bx, cx, fx, l, 0)
    dx = cx : ey = fx
    ax = x0 : bx = yc : l = 11
    cx = ax + Math.Cos(W(1) + becr) * fy * fi1
    fx = bx + Math.Sin(W(1) + becr) * fy * fi1
    Call yajirusi(ax, bx, cx, fx, l, 0)

    ex = Math.Cos(W(1) + becr) * fy * fi1
    ay = Math.Sin(W(1) + becr) * fy * fi1
    '
    If k0 > 0 Then
        ax = Zred : bx = y0 : l = 12
        cx = ax + Math.Cos(W(2) + becr) * vbL * fv3
        fx = bx + Math.Sin(W(2) + becr) * vbL * fv3
        Call yajirusi(ax, bx, cx, fx, l, 0)
        gx = cx : gy = fx

        ax = x0 : bx = yc : l = 13
        cx = ax + Math.Cos(W(3) + becr) * fy * fi3
        fx = bx + Math.Sin(W(3) + becr) * fy * fi3
        Call yajirusi(ax, bx, cx, fx, l, 0)

        hx = Math.Cos(W(3) + becr) * fy * fi3
        hy = Math.Sin(W(3) + becr) * fy * fi3
    End If

    ' The third-phase pieces come from the other two. The V3 line joins the two voltage tips, and
    ' the dashed I3 arrow is minus the sum of I1 and I2.
    If Q(2) = 2 Or Q(2) = 4 Then
        Form03.F3_Lin(dx, 400 - ey, gx, 400 - gy, F03_Ds, 8, "")
        bx = yc : l = 6
        cx = ax - ex - hx : fx = bx - ay - hy
        Call yajirusi(ax, bx, cx, fx, l, 2)
        F03_Ds = 2

        Form03.F3_Lin(x0, 400 - yc, dx, 400 - ey, F03_Ds, 11, "")
        Form03.F3_Lin(x0, 400 - yc, gx, 400 - gy, F03_Ds, 13, "")
        Form03.F3_Lin(x0, 400 - yc, Zred, 400 - y0, F03_Ds, 6, "")
        F03_Ds = 0
    End If

End Sub
''' <summary>
''' Finds a zero crossing of the 11-sample moving sum of Fdt column CH-1, starting near f0. Returns
''' the crossing as a fractional sample index, or -1 when f0 is out of range or no crossing is
''' found. f0 is ByRef and is moved, which updates the caller's variable.
''' </summary>
Public Function x_clos(ByRef f0 As Short, ByRef CH As Short, ByRef fck As Single) As Single
    'x_clos関数
    Dim lo As Integer, zi As Short
    Dim c As Short, llft(1) As Single
    Dim ab As Single
    lo = 11  '/* ウインドウ幅を計算する範囲の１／２ （２倍がウインドウ幅） */
    Do
        ' Searches only where the window fits: f0 must stay below fck-100 and above -99.
        If f0 > fck - 100 Or f0 <= -99 Then  '/* 最初の予想値がフルスケールを越えているなら */
            ab = -1 : GoTo x_clos_ret
        End If
        If f0 < 5 Then f0 = 5
        ' Coarse search: while the sum at f0 is positive (and f0 > 105), step back 99. Otherwise
        ' stop once the sum 99 samples ahead is non-negative, or else step forward 100.
        If DT_Ave(lo, f0, CH - 1, llft(1)) > 0 And f0 > 105 Then   '/* ell を見ながら予想値を変化させ */
            f0 = f0 - 99
        Else
            If Not (DT_Ave(lo, f0 + 99, CH - 1, llft(1)) < 0) Then Exit Do   '/* 下り方向にゼロクロス探索 */
            f0 = f0 + 100
        End If
    Loop
    '/* ここに来たとき，f0 は探索開始点より前でゼロクロス発生している地点 */
    zi = -1
    ' llft(0) is the sum centred at f0, and DT_Ave sets llft(1) to the sum centred one sample
    ' later.
    llft(0) = DT_Ave(lo, f0, CH - 1, llft(1))
    For c = 0 To 99 '/* 探索開始点(ゼロクロス手前)の移動平均値から１サンプルずつ */
        If (llft(1) >= 0 And llft(0) < 0) Then  '  /* シフトしてゆき，移動平均値がゼロクロスするところを探す */
            zi = c + 1
            Exit For
        End If
        llft(0) = llft(1)
        ' With lo = 11 the window advances one sample: add sample f0+c+7, drop f0+c-4.
        llft(1) = llft(1) + Fdt(f0 - lo \ 2 + c + lo + 1, CH - 1) - Fdt(f0 - lo \ 2 + c + 1, CH - 1)
    Next
    If zi > 0 Then   '/* ゼロクロスが見つかれば詳しく x_clos をとる */
        ' Linear interpolation between the two sums. Example: -3 then 1 at c = 2 gives f0 + 2 +
        ' 3/4 = f0 + 2.75.
        ab = -(llft(0)) / (llft(1) - llft(0)) + zi + f0 - 1
        f0 = f0 + zi - 50
    Else
        ab = -1 : f0 = 4150
    End If
x_clos_ret:  '/* 総積分計算のためサンプル平均であることに注意すること！！ */
    x_clos = ab      '/* 後で DC バイアスを求めるときに 17 を加える必要あり */
End Function
''' <summary>
''' Returns the sum of AN Fdt samples centred on J in column CH, and puts the same sum shifted one
''' sample later into DT2. Only the sign is used by x_clos, so a sum serves as well as a mean.
''' </summary>
Public Function DT_Ave(ByRef AN As Integer, ByRef J As Short, ByRef CH As Short, ByRef DT2 As Single) As Single
    '移動平均
    Dim lmcc As Single
    Dim c, Sx As Short
    ' AN = 11, J = 100 sums samples 95-105; DT2 then covers 96-106.
    Sx = J - (AN \ 2)
    For c = 0 To AN - 1
        lmcc = lmcc + Fdt(Sx + c, CH)
    Next c
    DT_Ave = lmcc
    DT2 = lmcc + Fdt(Sx + c, CH) - Fdt(Sx, CH)
End Function
''' <summary>
''' Draws an arrow from (x1, y1) to (x2, y2) in colour c and dash style L. The y axis is flipped by
''' 400 - y, and a two-stroke head is drawn at the tip.
''' </summary>
Public Sub yajirusi(ByRef x1 As Short, ByRef y1 As Short, ByRef x2 As Short, ByRef y2 As Short, ByRef c As Short, ByRef L As Short)
    '矢印の表示
    Dim Ys2, Ys1 As Short
    Dim zik As Single
    Ys1 = 400 - y1 : Ys2 = 400 - y2
    F03_Ds = L
    Form03.F3_Lin(x1, Ys1, x2, Ys2, F03_Ds, c, "")
    ' True is -1, so Pi is subtracted for rightward arrows; zik then points back toward the start.
    zik = Math.Atan((y2 - y1) / (x2 - x1 + 10 ^ -20)) + (x2 >= x1) * Pi
    F03_Ds = 0
    ' Head strokes are 5 units long at ±0.5 rad about zik. The sine term is subtracted to match
    ' the flipped y.
    Form03.F3_Lin(x2, Ys2, x2 + 5 * Math.Cos(zik + 1 / 2), Ys2 - 5 * Math.Sin(zik + 1 / 2), F03_Ds, c, "")
    Form03.F3_Lin(x2, Ys2, x2 + 5 * Math.Cos(zik - 1 / 2), Ys2 - 5 * Math.Sin(zik - 1 / 2), F03_Ds, c, "")
End Sub
''' <summary>
''' Fills Dat rows from Fdt columns at the P+1 positions from Dftstep, interpolating between
''' neighbouring samples, and stores each slot's peak in mxd.
''' </summary>
Public Sub BDftinput(ByRef k0 As Single, ByRef CH() As Short, ByRef D(,) As Single, ByRef ST As Single, ByRef SE As Single, ByRef P As Single, ByRef GP As Short, ByRef mxd() As Short, ByRef er As Short)
    'Bulk Dftデータinput
    Dim c, m, l, ra As Short, cab As Integer
    Dftstep(ST, SE, P, Pl)
    ' With k0 = 0 the slots are c = 0, 2, 4, … and rows ra = 0, 3, 6, …. With k0 = 1 they are c =
    ' 0, 1, 2, 3 and rows 0, 1, 3, 4, leaving rows 2 and 5 free for the derived third phase.
    For c = 0 To (FidMax * 2 + 3) Step 2 - k0
        ra = c + c \ 2
        m = 0
        cab = BDftColumn(c, k0, CH)
        For l = 0 To P
            ' Linear interpolation example: position 10.25 with Fdt values 100 and 104 gives 101.
            D(ra, l) = Fdt(Int(Pl(l)), cab) + (Fdt(Int(Pl(l)) + 1, cab) - Fdt(Int(Pl(l)), cab)) * (Pl(l) - Int(Pl(l)))
            If m < Math.Abs(D(ra, l)) Then m = Math.Abs(D(ra, l))
        Next l
        mxd(c) = m
    Next c
    GP = 0
End Sub
''' <summary>
''' The Fdt column that BDftinput reads for row slot c, whose channel ranges scale it: CH(c) - 1 for
''' a single feeder with k0 = 0, otherwise (CH(c) - 1) \ (2 - k0).
''' </summary>
Public Function BDftColumn(ByVal c As Short, ByVal k0 As Single, ByVal CH() As Short) As Integer
    ' Example: CH(c) = 5 with FidMax = 1 and k0 = 0 gives (5-1)\2 = 2.
    If FidMax = 0 And k0 = 0 Then BDftColumn = CH(c) - 1 Else BDftColumn = (CH(c) - 1) \ (2 - k0)
End Function
''' <summary>
''' Fills Pl(0..P) with evenly spaced positions from ST to SE inclusive. Pl must hold P+1 entries.
''' </summary>
Public Sub Dftstep(ByRef ST As Single, ByRef SE As Single, ByRef P As Single, ByRef Pl() As Single)
    'Dftstep(ST，SE，P ，Pl()) 'DFT の起１点，終了地点，データポイント，配列
    Dim x As Short
    For x = 0 To P
        ' ST = 12.5, SE = 412.5, P = 256 gives a step of 1.5625 and Pl(256) = 412.5.
        Pl(x) = ((SE - ST) / P * x) + ST
    Next x
End Sub
''' <summary>
''' Current version of Grprint. It takes its bars from Ih of feeder FedCh rather than a passed
''' array, with the same axis scaling from hm.
''' </summary>
Public Sub GrIprint(ByRef x0 As Single, ByRef y0 As Single, ByRef kcha As String, ByRef hm As Single)
    '電流歪み
    Dim dy2 As Single
    Dim xm As Single, x1 As Short, dy1 As Short
    Dim l, t, ddb As Short
    '
    x1 = x0 + 100 : t = y0 - 147
    Call cha(F03_Col, x1, t, kcha)
    Call Form03.F3_Lin(x0, y0, 250, -130, F03_Ds, F03_Col, "B")
    xm = (hm \ 10 + 1) * 10
    If xm = 10 Then dy2 = 2 Else dy2 = 10
    If hm < 5 Then dy2 = 1 : xm = 5
    F03_Ds = 2
    For ddb = 0 To xm Step dy2
        dy1 = ddb / xm * -130 + y0
        x1 = x0 - 40 : t = dy1 - 8
        Call cha(F03_Col, x1, t, Str(ddb))
        Call Form03.F3_Lin(x0, dy1, x0 + 250, dy1, F03_Ds, 8, "")
    Next
    F03_Ds = 0
    For ddb = 2 To 49
        ' Bar heights scale so the axis maximum xm maps to 130 units, drawn upward from y0.
        dy1 = Ih(FedCh, ddb) / xm * -130
        If ddb Mod 2 = 1 Then
            F03_Col = 1
            Call Form03.F3_Lin(x0 + ddb * 5 - 2, y0, 4, dy1, F03_Ds, F03_Col, "BF")
        Else
            F03_Col = 12
            Call Form03.F3_Lin(x0 + ddb * 5 - 1, y0, 2, dy1, F03_Ds, F03_Col, "BF")
            '
        End If
        If (ddb + 1) Mod 6 = 0 Then
            F03_Ds = 2
            Call Form03.F3_Lin(x0 + ddb * 5, y0, x0 + ddb * 5, y0 - 130, F03_Ds, 8, "")
            F03_Ds = 0
            If l = 0 Then
                Call cha(F03_Col, x0 + ddb * 5 - 6, y0 + 2, Mid(Str(ddb), 2))
            End If
        End If
    Next ddb
End Sub
End Module
