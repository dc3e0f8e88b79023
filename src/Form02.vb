' Loads a window of sampled waveforms through BDftinput, computes each voltage and current
' channel's RMS value and fundamental sine and cosine sums, prints the scaled values in Label2 and
' draws one phasor diagram per feeder index. Form02_Load sizes the shared arrays from P and
' FidMax, picks k0 from Q(2), and hands the sums to vectol2, which places arrows through yajirusi2
' and F2_Lin. All drawing goes into the bitmap behind Picture1 through AutoGraphics. Coordinates
' are twip-style with y pointing up, flipped through 3750 - y and divided by 15 to reach pixels.
' Command1 closes the form and restores the small waiting layout for the next showing.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility
Friend Class Form02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws pr in QBColor colour Col; X and Y use the same units as the diagrams and are divided
    ''' by 15 to give pixel positions.
    ''' </summary>
    Private Sub cha2(ByVal Col As Short, ByVal X As Short, ByVal Y As Short, ByRef pr As String)
        Using myBrush As New SolidBrush(ColorTranslator.FromOle(QBColor(Col))), g As Graphics = AutoGraphics(Picture1)
            g.DrawString(pr, Me.Font, myBrush, CSng(X / 15), CSng(Y / 15))
        End Using
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Command1 is a control array; only index 1 sets fom03go to -1 and puts FileName(0) back
        ' into Form01.InFileName.
        Dim Index As Short = Command1.GetIndex(eventSender)
        If Index = 1 Then
            fom03go = -1
            Form01.InFileName.Text = FileName(0)
        End If
        ' Under Mono, hiding a modal form does not end ShowDialog; closing it does.
        Me.Close()
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Form01.Cursor = System.Windows.Forms.Cursors.Default

        ' Restores the small waiting layout that Form02_Load first shows, so the next load starts
        ' from the same state.
        Me.Visible = False
        Me.Left = VB6.TwipsToPixelsX(3330)
        Me.Top = VB6.TwipsToPixelsY(2500)
        Me.Width = VB6.TwipsToPixelsX(4200)
        Me.Height = VB6.TwipsToPixelsY(1500)
        Picture1.Visible = False
        Label1.Visible = True
    End Sub

    Private Sub Form02_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' These arrays depend on P and FidMax and must be redimensioned before BDftinput and the
        ' sums below index into them.
        ReDim Dat(FidMax * 3 + 5, P)
        ReDim br(P)
        ReDim wr(P / 2)
        ReDim wi(P / 2)
        ReDim Pl(P + 1)
        ReDim fti(P)
        ReDim r(P)

        ' k0 is 0 for Q(2) values 0 and 3 and 1 for 1, 2 and 4; loops stepping by 2 - k0 then
        ' visit only even channels when k0 is 0 and every channel when it is 1.
        If Q(2) < 2 Then
            k0 = Q(2)
        ElseIf Q(2) = 2 Then
            k0 = 1
        ElseIf Q(2) = 3 Then
            k0 = 0
        ElseIf Q(2) = 4 Then
            k0 = 1
        End If
        Dim vr(19), st(19), vrms(19) As Single
        If LoodFG = 1 Then
            Dim Wfn As String
            Wfn = Form01.InFileName.Text
            Form01.InFileName.Text = ""
            Form01.InFileName.Text = Wfn
        End If

        Dim Fid As Short
        If Q(2) = 0 Or Q(2) = 3 Then
            Fid = 1
        Else
            Fid = 3
        End If
        Me.Visible = True
        Form01.Cursor = Cursors.WaitCursor
        Me.Cursor = Cursors.WaitCursor
        Picture1.Visible = False
        Label1.Visible = True
        Me.Left = VB6.TwipsToPixelsX(3330)
        Me.Top = VB6.TwipsToPixelsY(2500)
        Me.Width = VB6.TwipsToPixelsX(4200)
        Me.Height = VB6.TwipsToPixelsY(1500)
        Dim dBtm As Double
        ' dBtm is a margin in samples, Label21 × 1000 / 50 / 2. Example: Label21 = 20 gives 200,
        ' clamped to 50; Label21 = 4 gives 40, so the margin drops to 5 and the warning is shown.
        ' Exactly 50 also takes the else branch.
        dBtm = Val(Form01.Label21.Text) * 1000.0# / 50 / 2

        If dBtm > 50 Then
            dBtm = 50
        Else
            dBtm = 5
            MsgBox("サンプリング数が少なく、正確な分析ができない可能性があります。")
        End If

        Dim fTop As Short = CDbl(Form01.LabASn.Text) / 100.0# * CDbl(Form01.Label26(0).Text) - dBtm


        Dim wBtm, fBtm As Single
        Dim Sdft As String
        ' The second x_clos search starts about Label21 × 1000 / 50 samples after fBtm, so fBtm
        ' and wBtm bound one base period; a result of -1 from either search counts as failure.
        fBtm = x_clos(fTop, CH(0), CSng(Form01.LabASn.Text))
        fTop = CDbl(Form01.Label21.Text) / 50 * 1000.0# + fBtm - dBtm
        wBtm = x_clos(fTop, CH(0), CSng(Form01.LabASn.Text))
        ' On failure the window is fixed at 0 to Label21 × 1000 / 50 samples, so the frequency
        ' label reads exactly 50.00 Hz.
        If fBtm = -1 Or wBtm = -1 Then
            fBtm = 0
            wBtm = CDbl(Form01.Label21.Text) * 1000.0# / 50
            Sdft = "固定"
        End If
        ' Frequency is Label21 × 1000 divided by the window length in samples; e.g. Label21 = 20
        ' with a 400-sample window gives 50.00 Hz.
        Label4.Text = "基本波周波数 " + VB6.Format(CDbl(Form01.Label21.Text) * 1000.0# / (wBtm - fBtm), "##.00") & "Hz"
        Dim pn As Short
        BDftinput(k0, CH, Dat, fBtm, wBtm, P, GP, mxd, pn)
        Dim i As Short
        Dim T1, R1 As Single
        Dim T2 As Short
        Dim sinK, cosK As Single
        Dim Pr_0, Pr_1 As String
        Dim j, k, iFid As Short
        Dim Sapn, Ben, hkuro As Short
        ' j = i + i \ 2 maps a channel index to a Dat row, skipping every third row: i = 0, 1, 2,
        ' 3, 4 read rows 0, 1, 3, 4, 6. The RMS over P samples is scaled by Vl of the channel's
        ' column and divided by V_Div.
        For i = 0 To FidMax * 2 + 3 Step 2 - k0
            T1 = 0
            j = i + i \ 2
            For k = 0 To P - 1
                T1 = T1 + Dat(j, k) ^ 2
            Next k
            T2 = CShort(Form01.V_Div.Text)
            vrms(i) = Sqrt(T1 / P) * Vl(BDftColumn(i, k0, CH)) / T2
            vr(i) = 0
            st(i) = 0
        Next i
        ' Correlating each row with one sine and one cosine cycle across the P samples gives its
        ' fundamental component: vr holds the sine sum, st the cosine sum. Channels the step skips
        ' keep 0.
        For k = 0 To P - 1
            sinK = Sin(6.283185! * k / P)
            cosK = Cos(6.283185! * k / P)
            For i = 0 To FidMax * 2 + 3 Step 2 - k0
                j = i + i \ 2
                vr(i) = vr(i) + sinK * Dat(j, k)
                st(i) = st(i) + cosK * Dat(j, k)
            Next i
        Next k
        ' For Q(2) 2 or 4 the sign of the cross product of the first two voltage phasors picks R1,
        ' a rotation added to every angle in the diagrams; other connections get none.
        If Q(2) = 2 Or Q(2) = 4 Then
            If vr(0) * st(1) - st(0) * vr(1) < 0 Then
                R1 = 2.09
            Else
                R1 = 1.05
            End If
        Else
            R1 = 0
        End If
        Pr_0 = "入力電圧,Vr-s=" & VB6.Format(vrms(0) * PT, " ####0.0V") & " ,Vt-s=" & VB6.Format(vrms(1) * PT, " ####0.0V")
        Pr_1 = ""
        For i = 0 To FidMax
            ' Str puts a leading space before non-negative numbers, which Mid(..., 2) strips;
            ' currents are scaled by CT(i) / Ir(i), voltages by PT.
            Pr_1 = Pr_1 & "入力電流,I" & Mid(Str(i + 1), 2) & "r=" & VB6.Format(vrms(i * 2 + 2) * CT(i) / Ir(i), " ####0.0A") & " ,I" & Mid(Str(i + 1), 2) & "t=" & VB6.Format(vrms(i * 2 + 3) * CT(i) / Ir(i), " ####0.0A") & vbCr
        Next i
        Me.Left = VB6.TwipsToPixelsX(1000)
        Me.Top = VB6.TwipsToPixelsY(800)
        Me.Width = VB6.TwipsToPixelsX(7500)
        Me.Height = VB6.TwipsToPixelsY(6500)
        Picture1.Visible = True
        Label1.Visible = False
        ' A fresh bitmap clears earlier diagrams before AutoGraphics draws into it.
        Picture1.Image = New Bitmap(Picture1.Width, Picture1.Height)
        Dim Fe As Short = 0
        ' Each feeder gets a cell: Sapn is its x centre, Ben its base height and hkuro the voltage
        ' arrow length. Example FidMax = 3: iFid 0 and 1 sit at Ben 2200, iFid 2 and 3 at Ben 400,
        ' with x 1800 or 4800. A single feeder gets no F- label.
        For iFid = 0 To FidMax
            If FidMax = 0 Then
                Sapn = 3200
                Ben = 1000
                hkuro = 1500
            ElseIf FidMax = 1 Then
                Sapn = 1800 + 3000 * iFid
                Ben = 1000
                hkuro = 1500
                Call cha2(Fe, Sapn - 200, 3750 - Ben + 200, "F-" + Mid(Str(iFid + 1), 2))
            ElseIf FidMax = 2 Then
                Sapn = 1300 + 2400 * iFid
                Ben = 1000
                hkuro = 1200
                Call cha2(Fe, Sapn - 200, 3750 - Ben + 200, "F-" + Mid(Str(iFid + 1), 2))
            ElseIf FidMax = 3 Then
                Sapn = 1800 + 3000 * (iFid Mod 2)
                Ben = 1800 * (1 - iFid \ 2) + 400
                hkuro = 1200
                Call cha2(Fe, Sapn - 200, 3750 - Ben + 200, "F-" + Mid(Str(iFid + 1), 2))
            ElseIf FidMax = 4 Or FidMax = 5 Then
                Sapn = 1300 + 2400 * (iFid Mod 3)
                Ben = 1800 * (1 - iFid \ 3) + 400
                hkuro = 1200
                Call cha2(Fe, Sapn - 200, 3750 - Ben + 200, "F-" + Mid(Str(iFid + 1), 2))
            ElseIf FidMax = 6 Or FidMax = 7 Then
                Sapn = 1100 + 1700 * (iFid Mod 4)
                Ben = 1800 * (1 - iFid \ 4) + 400
                hkuro = 1100
                Call cha2(Fe, Sapn - 200, 3750 - Ben + 200, "F-" + Mid(Str(iFid + 1), 2))
            ElseIf FidMax = 8 Then
                Sapn = 1100 + 1300 * (iFid Mod 5)
                Ben = 1800 * (1 - iFid \ 5) + 400
                hkuro = 1000
                Call cha2(Fe, Sapn - 200, 3750 - Ben + 200, "F-" + Mid(Str(iFid + 1), 2))
            End If
            ' vectol2 overwrites Ben through its ByRef y0, which does not affect later cells
            ' because each branch above sets Ben again.
            Call vectol2(vr, st, R1, k0, Sapn, Ben, Q, hkuro, iFid)
        Next iFid

        ' Legend colours match the cBt values vectol2 uses for each arrow.
        Fe = 10
        Call cha2(Fe, 6600, 3060, "Vr-s")
        Fe = 11
        Call cha2(Fe, 7050, 3060, "Ir")
        If k0 > 0 Then
            Fe = 12
            Call cha2(Fe, 6600, 3240, "Vt-s")
            Fe = 13
            Call cha2(Fe, 7050, 3240, "It")
        End If

        If Q(2) = 2 Or Q(2) = 4 Then
            Fe = 8
            Call cha2(Fe, 6600, 3420, "Vr-t")
            Fe = 6
            Call cha2(Fe, 7050, 3420, "Is")
        End If

        Picture1.Refresh()
        Label2.Text = Pr_0 & vbCrLf & Pr_1 & vbCrLf & "結線はこのままでよいですか"
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub vectol2(ByRef abec() As Single, ByRef bbec() As Single, ByRef becr As Single, ByRef k0 As Single, ByRef x0 As Short, ByRef y0 As Short, ByRef Q() As Short, ByRef vbL As Short, ByRef Fed As Short)
        Dim ben(19) As Single
        Dim cBt As Short
        Dim BIr, BIs, CIr, cis As Single
        Dim j As Short
        Dim bRot As Single
        Dim VBL2, vbLh As Short
        Dim XA, YA, XC, YC As Short
        Dim XB, YB As Short
        Dim XV, YV As Short
        Dim dxR, dyR, dxT, dyT As Short
        Dim xa1 As Short
        Dim xd, yd, BB1, BB2 As Single
        Dim DrS As Short
        ' VBL2 is the diagram centre height, y0 plus vbL / 1.732, measured upward.
        VBL2 = y0 + vbL / 1.732
        vbLh = vbL / 2
        For j = 0 To FidMax * 2 + 3 Step 2 - k0
            ' Angle of each phasor from its sums; 1.0E-20 avoids division by zero, and since True
            ' converts to -1, a negative sine sum subtracts π to reach the left half-plane.
            ben(j) = Atan(bbec(j) / (abec(j) + 1.0E-20)) + ((abec(j) < 0) * Pi)
        Next j
        If Not Q(2) = 2 And Not Q(2) = 4 Then
            y0 = VBL2
            xa1 = x0
        Else
            If abec(0) * bbec(1) - bbec(0) * abec(1) < 0 Then
                bRot = ben(0) + becr - 2.09
            Else
                bRot = ben(0) + becr - 1.05
            End If
        End If
        ' Magnitudes are divided by the pair's total and multiplied by k0 + 1: with k0 = 1 and
        ' equal magnitudes both factors are 1; with k0 = 0 the odd channel's sums stay 0, giving
        ' BIr = 1 and BIs = 0.
        BIr = Sqrt(abec(0) ^ 2 + bbec(0) ^ 2) * (k0 + 1) / (Sqrt(abec(1) ^ 2 + bbec(1) ^ 2) + Sqrt(abec(0) ^ 2 + bbec(0) ^ 2) + 1.0E-20)
        BIs = Sqrt(abec(1) ^ 2 + bbec(1) ^ 2) * (k0 + 1) / (Sqrt(abec(1) ^ 2 + bbec(1) ^ 2) + Sqrt(abec(0) ^ 2 + bbec(0) ^ 2) + 1.0E-20)
        CIr = Sqrt(abec(2 + Fed * 2) ^ 2 + bbec(2 + Fed * 2) ^ 2) * (k0 + 1) / (Sqrt(abec(3 + Fed * 2) ^ 2 + bbec(3 + Fed * 2) ^ 2) + Sqrt(abec(2 + Fed * 2) ^ 2 + bbec(2 + Fed * 2) ^ 2) + 1.0E-20)
        cis = Sqrt(abec(3 + Fed * 2) ^ 2 + bbec(3 + Fed * 2) ^ 2) * (k0 + 1) / (Sqrt(abec(3 + Fed * 2) ^ 2 + bbec(3 + Fed * 2) ^ 2) + Sqrt(abec(2 + Fed * 2) ^ 2 + bbec(2 + Fed * 2) ^ 2) + 1.0E-20)
        xd = Cos(ben(0) + becr) * vbL * BIr
        yd = Sin(ben(0) + becr) * vbL * BIr
        BB1 = Cos(ben(1) + becr) * vbL * BIs
        BB2 = Sin(ben(1) + becr) * vbL * BIs

        ' Shifting the voltage origin back by a third of the two voltage vectors' sum puts the
        ' centroid of the triangle formed by the origin and both tips at (x0, VBL2), where the
        ' current arrows start.
        xa1 = x0 - (xd + BB1) / 3
        y0 = VBL2 - (yd + BB2) / 3
        XA = xa1
        YA = y0
        cBt = 10
        XC = XA + Math.Cos(ben(0) + becr) * vbL * BIr
        YC = YA + Math.Sin(ben(0) + becr) * vbL * BIr
        Call yajirusi2(XA, YA, XC, YC, cBt)

        XB = XC
        YB = YC
        XA = x0
        YA = VBL2
        cBt = 11
        ' Current arrows start from the centre and use half length vbLh.
        XC = XA + Math.Cos(ben(2 + Fed * 2) + becr) * vbLh * CIr
        YC = YA + Math.Sin(ben(2 + Fed * 2) + becr) * vbLh * CIr
        Call yajirusi2(XA, YA, XC, YC, cBt)
        dxR = XC - XA
        dyR = YC - YA

        If k0 > 0 Then
            XA = xa1
            YA = y0
            cBt = 12
            XC = XA + Math.Cos(ben(1) + becr) * vbL * BIs
            YC = YA + Math.Sin(ben(1) + becr) * vbL * BIs
            Call yajirusi2(XA, YA, XC, YC, cBt)
            XV = XC
            YV = YC
            XA = x0
            YA = VBL2
            cBt = 13
            XC = XA + Math.Cos(ben(3 + Fed * 2) + becr) * vbLh * cis
            YC = YA + Math.Sin(ben(3 + Fed * 2) + becr) * vbLh * cis
            Call yajirusi2(XA, YA, XC, YC, cBt)
            dxT = XC - XA
            dyT = YC - YA
        End If

        ' A line closes the voltage triangle between the two tips, a dotted arrow draws Is as
        ' minus the sum of the Ir and It arrows, and dotted lines join the centre to each vertex;
        ' DrS is still 0 for the first line, so it is solid.
        If Q(2) = 2 Or Q(2) = 4 Then
            Call F2_Lin(XB, 3750 - YB, XV, 3750 - YV, DrS, 8)
            YA = VBL2
            cBt = 6
            XC = XA - dxR - dxT
            YC = YA - dyR - dyT
            Call yajirusi2(XA, YA, XC, YC, cBt, 2)
            DrS = 2
            Call F2_Lin(x0, 3750 - VBL2, XB, 3750 - YB, DrS, 11)
            Call F2_Lin(x0, 3750 - VBL2, XV, 3750 - YV, DrS, 13)
            Call F2_Lin(x0, 3750 - VBL2, xa1, 3750 - y0, DrS, 6)
            DrS = 0
        End If

    End Sub
    ''' <summary>
    ''' y values are up-positive and flipped through 3750 - y before drawing; L is the dash style of
    ''' the shaft only, as it is reset to 0 for the barbs.
    ''' </summary>
    Private Sub yajirusi2(ByRef x1 As Short, ByRef y1 As Short, ByRef X2 As Short, ByRef y2 As Short, ByRef c As Short, Optional ByVal L As Short = 0)
        Dim KK As Single
        Dim yy1 As Short
        Dim yy2 As Short
        yy1 = 3750 - y1
        yy2 = 3750 - y2
        Call F2_Lin(x1, yy1, X2, yy2, L, c)
        ' KK points from the tip back toward the start: when X2 >= x1 the True (-1) term subtracts
        ' π. The two barbs are 50 units long at ±0.5 rad around it.
        KK = Atan((y2 - y1) / ((X2 - x1) + 1.0E-20)) + ((X2 >= x1) * Pi)
        L = 0
        Call F2_Lin(X2, yy2, X2 + 50 * Math.Cos(KK + 0.5), yy2 - 50 * Math.Sin(KK + 0.5), L, c)
        Call F2_Lin(X2, yy2, X2 + 50 * Math.Cos(KK - 0.5), yy2 - 50 * Math.Sin(KK - 0.5), L, c)
    End Sub

    Private Sub Picture1_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        ' Dividing by &H100000 turns MouseButtons.Left into 1 and Right into 2; the position is
        ' printed in twips to the debug output.
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Debug.Print(VB6.TabLayout(X, Y))
    End Sub
   
    Private Sub F2_Lin(ByVal x1 As Short, ByVal y1 As Short, ByVal x2 As Short, ByVal y2 As Short, ByVal Dr_S As Short, Optional ByVal col As Short = 0, Optional ByVal BF As String = "")
        ' Each call opens and disposes its own Graphics on the image; Dr_S is cast to DashStyle,
        ' so 0 draws solid and 2 dotted.
        Using myPen As New Pen((ColorTranslator.FromOle(QBColor(col)))), g As Graphics = AutoGraphics(Picture1)
            myPen.DashStyle = Dr_S
            g.DrawLine(myPen, CShort(x1 / 15), CShort(y1 / 15), CShort(x2 / 15), CShort(y2 / 15))
        End Using
    End Sub

    Private Function AutoGraphics(ByVal picSource As PictureBox) As System.Drawing.Graphics
        '部分拡大先のPictureBoxがグラフィック情報を保持していない場合
        '新規にビットマップを作成し画像情報を渡す
        If picSource.Image Is Nothing Then
            picSource.Image = New System.Drawing.Bitmap(picSource.ClientRectangle.Width, picSource.ClientRectangle.Height)
        End If
        'PictureBoxのグラフィックスオブジェクトを取り出し返す
        Return Graphics.FromImage(picSource.Image)
    End Function

End Class
