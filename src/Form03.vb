Option Strict Off
Option Explicit On
Friend Class Form03
    Inherits System.Windows.Forms.Form

    Private Sub Form03_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i, j As Short
        P1WS = Picture1.Width / 640
        P1HS = Picture1.Height / 400
        ' Main_Loop3M averages the voltages over k2 + 1 phases: the third is derived when Q(2) is
        ' 2 or 4.
        If Q(2) = 2 Or Q(2) = 4 Then k2 = 2 Else k2 = k0
        ' Phase slots 0 to 2 hold one file's vectors, 3 to 5 the sums that DatSave3M writes.
        ReDim AV(5, hr), bV(5, hr), aI(FidMax, 5, hr), bI(FidMax, 5, hr), aI0(FidMax, 5), bI0(FidMax, 5)
        ReDim VDt(hr, 5), IDt(FidMax, hr, 5), vt(hr), IT(FidMax, hr), WT(FidMax, hr), Rt(FidMax, hr)
        ReDim rt0(hr), rt1(FidMax, hr), vrt(FidMax, hr), vh(hr), Ih(FidMax, hr), Wh(FidMax, hr)
        ReDim wt0(hr), va0(hr), wt1(FidMax, hr), va1(FidMax, hr), vta(hr), ita(FidMax, hr)
        ReDim wta(FidMax, hr), vrta(FidMax, hr), wtv(hr), wti(hr), vav(hr), vai(FidMax, hr)
        ' FFT's butterfly takes its input in bit-reversed order, with the forward twiddles.
        For i = 0 To P - 1
            br(i) = 0
            For j = 0 To l0 - 1
                If (i And (1 << j)) <> 0 Then br(i) = br(i) Or (1 << (l0 - 1 - j))
            Next j
        Next i
        For i = 0 To P / 2
            wr(i) = Math.Cos(2 * Math.PI * i / P)
            wi(i) = -Math.Sin(2 * Math.PI * i / P)
        Next i
        ' The save dialog already asked before an existing file is replaced.
        OpenResult(2, Form01.Label7.Text)
        If Q(2) = 4 Then
            Dim Ext As String = IO.Path.GetExtension(Form01.Label7.Text)
            Dim Stem As String = Strings.Left(Form01.Label7.Text, Len(Form01.Label7.Text) - Len(Ext))
            OpenResult(3, Stem & "2" & Ext)
            OpenResult(4, Stem & "3" & Ext)
        End If
        For i = 0 To FidMax
            Combo2.Items.Add("F" & (i + 1))
        Next i
        Combo1.SelectedIndex = 0
        Combo2.SelectedIndex = 0
    End Sub

    Private Sub OpenResult(ByVal FileNumber As Short, ByVal Name As String)
        If Dir(Name) <> "" Then Kill(Name)
        FileOpen(FileNumber, Name, OpenMode.Binary)
    End Sub

    ''' <summary>
    ''' Starts the conversion once the events in hand are done, so that Form01_Activated has hidden
    ''' Form01 first.
    ''' </summary>
    Private Sub Form03_Shown(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Shown
        BeginInvoke(New MethodInvoker(AddressOf Main_Loop3M))
    End Sub

    ''' <summary>
    ''' The list index plus one is Data_Print's view: 1 bar charts, 2 to 5 tables, 6 to 8
    ''' waveforms, 9 vector diagrams.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
        pfdt = Combo1.SelectedIndex + 1
        If Label1.Text <> "" Then Data_Print(pfdt)
    End Sub

    Private Sub Combo2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.SelectedIndexChanged
        FedCh = Combo2.SelectedIndex
        If Label1.Text <> "" Then Data_Print(pfdt)
    End Sub

    ''' <summary>Main_Loop3M waits while the caption is not 中断.</summary>
    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
        If Command5.Text = "中断" Then Command5.Text = "再開" Else Command5.Text = "中断"
    End Sub

    ''' <summary>One-shot: Main_Loop3M waits for the timer to stop before the next file.</summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' BF "" draws a line from (x1, y1) to (x2, y2); "B" a box at (x1, y1) of width x2 and height
    ''' y2, either of which may be negative; "BF" that box filled. Coordinates are in the 640 x 400
    ''' drawing space.
    ''' </summary>
    Public Sub F3_Lin(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal Ds As Short, ByVal Col As Short, ByVal BF As String)
        Dim Box As New RectangleF(Math.Min(x1, x1 + x2) * P1WS, Math.Min(y1, y1 + y2) * P1HS, Math.Abs(x2) * P1WS, Math.Abs(y2) * P1HS)
        Using myPen As New Pen(ColorTranslator.FromOle(QBColor(Col))), myBrush As New SolidBrush(myPen.Color), g As Graphics = AutoGraphics(Picture1)
            myPen.DashStyle = Ds
            If BF = "" Then
                g.DrawLine(myPen, x1 * P1WS, y1 * P1HS, x2 * P1WS, y2 * P1HS)
            ElseIf BF = "BF" Then
                g.FillRectangle(myBrush, Box)
            Else
                g.DrawRectangle(myPen, Box.X, Box.Y, Box.Width, Box.Height)
            End If
        End Using
    End Sub

    Public Function AutoGraphics(ByVal picSource As PictureBox) As System.Drawing.Graphics
        '部分拡大先のPictureBoxがグラフィック情報を保持していない場合
        '新規にビットマップを作成し画像情報を渡す
        If picSource.Image Is Nothing Then
            picSource.Image = New System.Drawing.Bitmap(picSource.ClientRectangle.Width, picSource.ClientRectangle.Height)
        End If
        'PictureBoxのグラフィックスオブジェクトを取り出し返す
        Return Graphics.FromImage(picSource.Image)
    End Function

End Class
