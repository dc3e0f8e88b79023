' Loads waveform recorder files from a chosen folder and decodes them for analysis. Dir1_Change
' lists the files that match File1's pattern, reads each file's header date and time, sorts the
' names by that time and selects the earliest. InFileName_Change then opens that file as file
' number 1, checks the header, copies header values into labels and fields, and passes the file to
' DTLood to fill Fdt. DTLood relies on ChN, Tip and LabASn being set by InFileName_Change first,
' and on file 1 still being open. The checkbox and combo handlers change how samples are mapped,
' swapped or negated, then reload or rescan so the shown data follows the settings.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form01
    Inherits System.Windows.Forms.Form

#Region "メンバー変数"

#End Region

    ''' <summary>
    ''' Reads the chosen recorder file: its header (the README's table) into Frame19 and Frame18, its
    ''' samples into Fdt through DTLood. A file that is not a recorder file is left unread.
    ''' </summary>
    Public Sub InFileName_Change() Handles InFileName.TextChanged
        Dim Fid As Short
        Dim FiH As String
        Dim FiA As String
        Dim FiT As String
        ' An empty name occurs when the folder has no matching files; the handler returns before
        ' opening anything, so no file is left open.
        If InFileName.Text = "" Then Exit Sub
        ' File number 1 stays open for HedVal and DTLood, which both read from it. It is closed
        ' after DTLood returns, or as soon as the header is rejected.
        FileOpen(1, File1.Path & "\" & InFileName.Text, OpenMode.Binary, OpenAccess.Default, OpenShare.Default, -1)
        FiH = New String(CChar(" "), 2)
        FileGet(1, FiH, 1) '識別符号
        FiA = New String(CChar(" "), 6)
        FileGet(1, FiA, 25) '機種名
        ' Only the first 4 of the 6 model bytes are compared, so a longer model name passes if it
        ' starts with one of the four codes. The "HW" mark at byte 1 must also match.
        If Not ((Strings.Left(FiA, 4) = "8807" Or Strings.Left(FiA, 4) = "8835" Or Strings.Left(FiA, 4) = "8841" Or Strings.Left(FiA, 4) = "MR88") And FiH = "HW") Then
            FileClose(1)
            Exit Sub
        End If
        Label28(0).Text = Trim(FiA)
        ' Tip is the number in the last two characters of the trimmed model name, e.g. "8835"
        ' gives 35 and "8841" gives 41; DTLood branches on it.
        Tip = Val(Strings.Right(Trim(FiA), 2))
        FiA = New String(CChar(" "), 8)
        FileGet(1, FiA, 85) '設定日日付
        FiT = New String(CChar(" "), 8)
        FileGet(1, FiT, 97) '設定日時刻
        For Fid = 1 To 12
            ' mm gets the day count of each month in the header's year, e.g. 29 for February in a
            ' leap year, and is filled before Datset is called.
            mm(Fid) = Date.DaysInMonth(DateValue(FiA).Year, Fid)
        Next Fid
        ' Datset shifts both by Text4's hours and leaves hh:mm in FiT.
        Label15(0).Text = Datset(Val(Text4.Text) * 60, FiA, FiT)
        Label15(1).Text = FiT
        ' ChN, the channel count, sizes Fdt and sets the stride of interleaved samples in DTLood,
        ' so it must be read before DTLood runs.
        ChN = HedVal(113)
        Label21.Text = HedVal(121) 'サンプル数/ms (kHz)
        LabASn.Text = HedVal(129)
        Label26(0).Text = HedVal(137)
        T_Div.Text = HedVal(145)
        V_Div.Text = HedVal(153)
        ' The strings convert to numbers implicitly under Option Strict Off. With T_Div 100 and
        ' Label21 50 this shows "2ms"; with LabASn 2000, Label15(3) is 20 and Label26(1) is 40.
        Label15(2).Text = T_Div.Text / Label21.Text & "ms"
        Label15(3).Text = LabASn.Text / T_Div.Text
        Label26(1).Text = LabASn.Text / Label21.Text
        ' A channel is present when its range per DIV is set.
        For Fid = 0 To 15
            ' Channel ranges sit in consecutive 8-byte fields from byte 161, so channel 15 is read
            ' at byte 281.
            Vl(Fid) = HedVal(161 + Fid * 8)
            Label14(Fid).Enabled = Vl(Fid) > 0
            Label14(Fid).Text = IIf(Vl(Fid) > 0, Vl(Fid) & "V", "")
        Next Fid
        ' The header is one block: 512 bytes in a .MEM file, 1024 in a .wav file.
        DTLood(1)
        FileClose(1)
        ' LoodFG returns to 0 once data is loaded; changes to Check1 set it back to 1.
        LoodFG = 0
    End Sub

    ''' <summary>The number written in ASCII in the 8 header bytes from Pos of file 1.</summary>
    Private Function HedVal(ByVal Pos As Integer) As Single
        ' The field is filled with 8 spaces first because FileGet of a String reads as many bytes
        ' as the string is long. Val stops at the first character that is not numeric, so trailing
        ' padding is ignored and an all-blank field gives 0.
        Dim Fld As String = New String(CChar(" "), 8)
        FileGet(1, Fld, Pos)
        HedVal = Val(Fld)
    End Function

    ''' <summary>
    ''' Decodes the sample block of the open file 1 into Fdt(sample, channel); HdCn is the header
    ''' size in blocks and is used to find where the data starts.
    ''' </summary>
    Public Sub DTLood(ByRef HdCn As Short)

        'データーロード手順--------------------------------------------------------------------------

        Dim Fid As Short 'チャンネルのポインター
        Dim FidN As Short '格納先チャンネル
        Dim Fid6 As Short '極性係数

        Dim Fd As Short 'データーの符号化を入れるテンポラリ変数

        Dim ip As Integer
        ' Fdt has LabASn + 1 rows (0 through LabASn). The decoding fills rows 0 to LabASn - 1, and
        ' the polarity loops at the end also reach the last row.
        ReDim Fdt(Val(LabASn.Text), ChN - 1)
        Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' A checked Check4 selects the .wav layout, matching the pattern its handler sets: each
        ' channel's samples are stored one after another rather than interleaved.
        If Check4.CheckState = 1 Then

            Dim FF(1) As Short
            ' These two Shorts move the file position past the header; with HdCn 1 they occupy
            ' bytes 1023 to 1026, so the samples start at byte 1027.
            FileGet(1, FF(0), 1024 * HdCn - 1)
            FileGet(1, FF(1), -1)

            Fid = 0
            ' Check2 swaps the first two channels: when it is checked, channel 0 goes to column 1
            ' and channel 1 goes to column 0.
            FidN = (Fid + Check2.CheckState) Mod 2
            If Label14(Fid).Enabled Then
                For ip = 0 To LabASn.Text - 1
                    ' Each sample is two Shorts, combined as (FF(0) - 8) * 256 + FF(1); e.g. FF(0)
                    ' 9 and FF(1) 16 give 272.
                    FileGet(1, FF, -1)
                    Fd = FF(0) - 8
                    Fdt(ip, FidN) = Fd * 256 + FF(1)
                Next ip
            End If

            Fid = 1
            FidN = (Fid + Check2.CheckState) Mod 2
            ' A disabled channel reads no bytes, so the next enabled channel's samples are read
            ' from where the previous one stopped.
            If Label14(Fid).Enabled Then
                For ip = 0 To LabASn.Text - 1
                    FileGet(1, FF, -1)
                    Fd = FF(0) - 8
                    Fdt(ip, FidN) = Fd * 256 + FF(1)
                Next ip
            End If

            '残り
            For Fid = 2 To 7
                If Label14(Fid).Enabled Then
                    ' Fid6 is 1 when the box is unchecked and -1 when it is checked. Channels 2
                    ' and 3 use Check1(0), channels 4 and 5 use Check1(2), and channels 6 and 7
                    ' use Check1(4).
                    Fid6 = Check1((Fid \ 2 - 1) * 2).CheckState * -2 + 1

                    For ip = 0 To LabASn.Text - 1
                        FileGet(1, FF, -1)
                        Fd = FF(0) - 8
                        Fdt(ip, Fid) = (Fd * 256 + FF(1)) * Fid6
                    Next ip
                End If
            Next Fid

        Else
            ' The branches for Tip 80, Tip 47 and other models decode the same way: one read of
            ' the whole block, starting at byte 513 for HdCn 1.
            If Tip = 80 Then
                ' Fb holds LabASn * ChN Shorts interleaved by sample. Channel Fid of sample ip is
                ' at Fid + ip * ChN, e.g. index 9 for sample 2, channel 1 when there are 4
                ' channels.
                Dim Fb((LabASn.Text - 1) * ChN + ChN - 1) As Short
                FileGet(1, Fb, 512 * HdCn + 1) 'データー部へ
                For ip = 0 To LabASn.Text - 1
                    For Fid = 0 To ChN - 1
                        ' The converted word is offset by 8192 before it is stored.
                        Fd = 複素数.CBLB_Int(Fb(Fid + ip * ChN)) - 8192
                        If Fid > 1 Then
                            ' This factor works like Fid6 in the .wav branch: one Check1 box sets
                            ' the sign of each channel pair from channel 2 upward.
                            Fdt(ip, Fid) = Fd * (Check1((Fid \ 2 - 1) * 2).CheckState * -2 + 1)
                        Else
                            Fdt(ip, (Fid + Check2.CheckState) Mod 2) = Fd
                        End If
                    Next Fid
                Next ip
            Else
                If Tip = 47 Then
                    Dim Fb((LabASn.Text - 1) * ChN + ChN - 1) As Short
                    FileGet(1, Fb, 512 * HdCn + 1) 'データー部へ
                    For ip = 0 To LabASn.Text - 1
                        For Fid = 0 To ChN - 1
                            Fd = 複素数.CBLB_Int(Fb(Fid + ip * ChN)) - 8192
                            If Fid > 1 Then
                                Fdt(ip, Fid) = Fd * (Check1((Fid \ 2 - 1) * 2).CheckState * -2 + 1)
                            Else
                                Fdt(ip, (Fid + Check2.CheckState) Mod 2) = Fd
                            End If
                        Next Fid
                    Next ip
                Else
                    Dim Fb((LabASn.Text - 1) * ChN + ChN - 1) As Short
                    FileGet(1, Fb, 512 * HdCn + 1) 'データー部へ
                    For ip = 0 To LabASn.Text - 1
                        For Fid = 0 To ChN - 1
                            Fd = 複素数.CBLB_Int(Fb(Fid + ip * ChN)) - 8192
                            If Fid > 1 Then
                                Fdt(ip, Fid) = Fd * (Check1((Fid \ 2 - 1) * 2).CheckState * -2 + 1)
                            Else
                                Fdt(ip, (Fid + Check2.CheckState) Mod 2) = Fd
                            End If
                        Next Fid
                    Next ip
                End If
            End If
        End If

        '極性反転
        If Check6(0).CheckState = 1 Then
            ' Check6 negates columns 0 and 1 after the Check2 swap, so it acts on the stored
            ' column rather than on the file's channel.
            For ip = 0 To Val(LabASn.Text)
                Fdt(ip, 0) = Fdt(ip, 0) * -1
            Next ip
        End If
        If Check6(1).CheckState = 1 Then
            For ip = 0 To Val(LabASn.Text)
                Fdt(ip, 1) = Fdt(ip, 1) * -1
            Next ip
        End If

        Cursor = System.Windows.Forms.Cursors.Default

    End Sub

#Region "フォームコントロールイベント"

    '**** コントロール配列はVarVarのインデックス値を知る手段がないのでComponentArray("コントロール配列でない名称").GetIndexで取得することが条件になる　********************

    Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
        ' Boxes 0 and 1 are kept in step with boxes 14 and 15: index 0 mirrors to 14, and 15
        ' mirrors to 1. Setting the partner fires this handler again, but it writes back the state
        ' the box already has, so no further change event follows.
        Dim Index As Short = Check1.GetIndex(eventSender)
        If Index <= 1 Then
            Check1(Index + 14).CheckState = Check1(Index).CheckState
        ElseIf Index >= 14 Then
            Check1(Index - 14).CheckState = Check1(Index).CheckState
        End If
        ' Fdt is not rebuilt here; LoodFG 1 marks the loaded data as not matching the new
        ' settings.
        LoodFG = 1
    End Sub

    Private Sub Check4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check4.CheckStateChanged
        ' The pattern decides which files are listed, and DTLood reads Check4 to pick the matching
        ' layout, so the rescan keeps the list and the decoding in step.
        If Check4.CheckState = 1 Then
            File1.Pattern = "*.wav"
        Else
            File1.Pattern = "*.MEM"
        End If
        Dir1_Change(Dir1, New System.EventArgs())
    End Sub

    Private Sub Check6_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check6.CheckStateChanged
        Dim Index As Short = Check6.GetIndex(eventSender)
        ' Polarity is applied while loading, so the whole file is read again to pick up the new
        ' setting.
        InFileName_Change()
    End Sub

    Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
        Dim ip As Short
        Dim i As Short = -1

        ' With Q(2) at 0 or 3, each circuit shows one channel. Otherwise the voltage shows two
        ' channels and circuit ip shows Label12(ip*2) and Label12(ip*2+1), e.g. Label12(6) and
        ' Label12(7) for circuit 3.
        If Q(2) = 0 Or Q(2) = 3 Then
            Label23(0).Text = "電  圧：" & Label12(0).Text
            For ip = 1 To 7
                If Val(Combo1.Text) >= ip Then
                    Label23(ip).Text = "電流F" & ip & "：" & Label12(ip).Text
                Else
                    Label23(ip).Text = "電流F" & ip & "：ch-"
                End If
            Next
        Else
            Label23(0).Text = "電  圧：R-S相=" & Label12(0).Text & ",T-S相=" & Label12(1).Text
            For ip = 1 To 7
                If Val(Combo1.Text) >= ip Then
                    Label23(ip).Text = "電流F" & ip & "：R相=" & Label12(ip * 2).Text & ",T相=" & Label12(ip * 2 + 1).Text
                Else
                    Label23(ip).Text = "電流F" & ip & "：R相=ch-,T相=ch-"
                End If
            Next
        End If

        ' One circuit enables the full option set. More circuits reset the Option3 to Option6
        ' groups to fixed choices, disable Option8(1), Option8(2) and Option7(3), and move a
        ' checked Option8(1) or Option8(2) to Option8(3).
        If Val(Combo1.Text) = 1 Then
            Frame15.Visible = False
            Label014.Visible = True
            Option8(1).Enabled = True
            Option8(2).Enabled = True
            Option8(3).Enabled = True
            Option8(4).Enabled = True
            Option7(3).Enabled = True
            Frame16.Visible = False
            Frame11.Visible = True

        Else
            Option3(0).Checked = True
            Option4(1).Checked = True
            Option5(2).Checked = True
            Option6(3).Checked = True
            Frame15.Visible = True
            Label014.Visible = False
            Option8(1).Enabled = False
            Option8(2).Enabled = False
            Option8(3).Enabled = True
            Option8(4).Enabled = True
            Option7(3).Enabled = False
            Option7(0).Checked = True
            Frame16.Visible = True
            Frame11.Visible = False
            If Option8(1).Checked Or Option8(2).Checked Then Option8(3).Checked = True
        End If

        ' After this loop ip is one past the circuit count, e.g. 4 for 3 circuits; the disabling
        ' loop below starts there.
        For ip = 1 To Val(Combo1.Text)
            Label23(ip).Enabled = True
            Label27(ip - 1).Enabled = True
            Text10(ip - 1).Enabled = True
            Text11(ip - 1).Enabled = True
        Next ip
        If Val(Combo1.Text) > 1 Then
            ' CH numbers the channels 1 upward: two voltage channels plus two per circuit. With 3
            ' circuits, CH(0) to CH(7) become 1 to 8. With one circuit, CH keeps the values 1 to 4
            ' set at load.
            For i = 0 To (Val(Combo1.Text) * 2) + 1
                CH(i) = i + 1
            Next
        End If
        ' Circuits from ip to 7 are switched off and their CH pairs set to 0; with 7 circuits, ip
        ' is 8 and nothing changes.
        If ip <= 9 Then
            For i = ip To 7
                Label23(i).Enabled = False
                CH(i * 2) = 0
                CH(i * 2 + 1) = 0
                Label27(i - 1).Enabled = False
                Text10(i - 1).Enabled = False
                Text11(i - 1).Enabled = False
            Next i
        End If
        ' FidMax is the zero-based index of the last circuit.
        FidMax = Val(Combo1.Text) - 1

        ' Reruns the Option8 handler for the checked type, Q(15), so the extension, and with it the
        ' output name, follows the new circuit count.
        Option8_CheckedChanged(Option8(Q(15)), New System.EventArgs())
    End Sub

    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        Cursor = System.Windows.Forms.Cursors.WaitCursor
        Form02.ShowDialog()
        ' Mono raises no Activated for this form when the dialog closes.
        Form01_Activated(Me, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, whichever forms are open.
    ''' </summary>
    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
        End
    End Sub

    ''' <summary>
    ''' Rescans the folder, records each recorder file's setting date and time, sorts the names by
    ''' that time and loads the earliest. Files without the recorder header keep the default Date
    ''' value, so they sort ahead of every dated file.
    ''' </summary>
    Private Sub Dir1_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Dir1.Change
        Dim i As Short
        Dim [iN] As Short
        Dim iM As Short
        Dim Fnm2 As String
        Dim Fnm0 As String
        Dim Fnm1 As String
        Dim FiA As String
        Dim FiH As String
        Dim FiT As Date

        File1.Path = Dir1.Path
        ' ret numbers the renamed files; the first rename gives AUTO5001.MEM.
        Dim ret As Integer = 5000
        Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' FileName and FileTime grow together, one entry per Dir result; the last entry holds the
        ' "" that ends the listing.
        ReDim FileName(0)
        ReDim FileTime(0)
        FileN_Max = 0

        ' A path that already ends in "\", such as a drive root, gets no second separator.
        If Strings.Right(File1.Path, 1) = "\" Then
            FileName(0) = Dir(File1.Path & File1.Pattern, FileAttribute.Normal)
        Else
            FileName(0) = Dir(File1.Path & "\" & File1.Pattern, FileAttribute.Normal)
        End If

        Label41.Text = "日時データロード中"
        Label41.Visible = True
        Label41.Refresh()
        If FileName(0) <> "" Then
            Do
                If Strings.Right(File1.Path, 1) = "\" Then
                    FileOpen(1, File1.Path & FileName(FileN_Max), OpenMode.Binary, OpenAccess.Default, OpenShare.Default, -1)
                Else
                    FileOpen(1, File1.Path & "\" & FileName(FileN_Max), OpenMode.Binary, OpenAccess.Default, OpenShare.Default, -1)
                End If
                FiH = New String(CChar(" "), 2)
                FileGet(1, FiH, 1) '識別符号
                FiA = New String(CChar(" "), 4)
                FileGet(1, FiA, 25) '機種名
                ' Here the whole 4-byte model field must equal one of the codes, and the time is
                ' read as 9 characters rather than the 8 used in InFileName_Change.
                If (FiA = "8807" Or FiA = "8835" Or FiA = "8841" Or FiA = "MR88") And FiH = "HW" Then 'メモリハイコーダー8807 & メモリハイコーダーリアルタイム10000タイプ/8835-10 & メモリーハイコーダー8840/8840A
                    FiA = New String(CChar(" "), 8)
                    FileGet(1, FiA, 85) '設定日日付
                    FileTime(FileN_Max) = DateValue(FiA)
                    FiA = New String(CChar(" "), 9)
                    FileGet(1, FiA, 97) '設定日時刻
                    ' Adding the OLE Automation values joins the date and time into one DateTime:
                    ' the date's value is a whole number of days and the time's value is only a
                    ' fraction of a day.
                    FileTime(FileN_Max) = System.DateTime.FromOADate(FileTime(FileN_Max).ToOADate + TimeValue(FiA).ToOADate)
                End If

                FileClose(1)
                FileN_Max = FileN_Max + 1
                ReDim Preserve FileName(FileN_Max)
                ReDim Preserve FileTime(FileN_Max)
                ' Dir() with no arguments continues the listing started above, and returns "" when
                ' no files are left.
                FileName(FileN_Max) = Dir()
                If FileName(FileN_Max) = "" Then
                    Exit Do
                End If

                ' When Dir repeats the previous name, that file is renamed to AUTO plus the next
                ' ret number with .MEM, and its list entry is updated; the repeated entry keeps
                ' the old name.
                If FileName(FileN_Max) = FileName(FileN_Max - 1) Then '同名出力ディレクトリーは自動変更
                    ret = ret + 1
                    Fnm1 = File1.Path & "\" & FileName(FileN_Max - 1)
                    FileName(FileN_Max - 1) = "AUTO" & CStr(ret) & ".MEM"

                    Fnm0 = File1.Path & "\" & FileName(FileN_Max - 1)
                    Rename(Fnm1, Fnm0)

                End If

            Loop
        End If
        ' FileN_Max now indexes the last real file; it is -1 when nothing in the folder matched.
        FileN_Max = FileN_Max - 1

        If FileN_Max >= 0 Then

            Label41.Text = "日時データソート中"
            Label41.Refresh()
            ' A selection sort: each pass finds the earliest remaining time and swaps it, together
            ' with its name, into place, giving ascending order.
            For iM = 0 To FileN_Max - 1 '使用一時レコードポインター
                [iN] = iM
                For i = iM + 1 To FileN_Max
                    If FileTime([iN]) > FileTime(i) Then [iN] = i
                Next i
                FiT = FileTime(iM) : Fnm2 = FileName(iM) '※文字の入れ替え
                FileTime(iM) = FileTime([iN]) : FileName(iM) = FileName([iN])
                FileTime([iN]) = FiT : FileName([iN]) = Fnm2
            Next iM

            Label41.Text = "初期データロード中"
            Label41.Refresh()
            Label36(0).Text = FileTime(0)
            Label36(1).Text = FileTime(FileN_Max)
            ' Setting the text raises TextChanged, which loads the file. The direct call also
            ' loads when the name equals the text already shown, because no event fires in that
            ' case.
            InFileName.Text = FileName(0)
            InFileName_Change()

        Else
            Label36(0).Text = ""
            Label36(1).Text = ""
            ' Clearing the text makes InFileName_Change return without opening anything.
            InFileName.Text = ""
        End If
        Label41.Visible = False
        ' Shows the number of files found, which is 0 when nothing matched.
        Label36(2).Text = FileN_Max + 1
        Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub Drive1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Drive1.SelectedIndexChanged
        ' Changing Dir1.Path raises Dir1's Change event, which rescans the folder.
        Dir1.Path = Drive1.Drive
    End Sub

    Private Sub File1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles File1.SelectedIndexChanged
        InFileName.Text = File1.FileName
        InFileName_Change()
    End Sub

    Private Sub Form01_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' Each time this form is activated with fom03go at -1, it shows Form03 and hides itself.
        If fom03go = -1 Then
            Form03.Show()
            Me.Visible = False
        End If
    End Sub

    Private Sub Form01_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short
        Dim j As Short

        Dim Msg As String

        ' The XX in the title becomes 32 or 64 according to pointer size, that is, the process's
        ' bitness.
        If IntPtr.Size = 4 Then
            Text = Replace(Text, "XX", "32")
        ElseIf IntPtr.Size = 8 Then
            Text = Replace(Text, "XX", "64")
        End If

        ' -2 twips places the window at the top-left corner of the screen.
        Top = VB6.TwipsToPixelsY(-2)
        Left = VB6.TwipsToPixelsX(-2)
        Visible = True

        Msg = "このソフトは、HIOKIﾒﾓﾘｰﾊｲｺｰﾀﾞ8808-8835-8841-MR8880等で測定し、フラッシュメモリーやＭＯ等にセーブした波形データファイル(バイナリ形式)から、高調波を解析するソフトです。"
        Msg = Msg & vbCr & "このソフトを使用すると測定時はメモリーハイコーダのみで測定が可能です。"
        Msg = Msg & vbCr & "低次の高調波測定では、測定器の時間軸は10～2ms/DIVに設定してください。"
        Msg = Msg & vbCr & "高次の高調波測定では、測定器の時間軸は2ms/DIV～400us/DIVに設定してください。"
        Msg = Msg & vbCr & "記録長は40ms程度以上に設定してください。"
        Msg = Msg & vbCr & "電圧・電流の入力はch1とch2に線間電圧がＶ接続になるよう入力し(｢－｣端が共通)、電流は７回路まで測定でき、"
        Msg = Msg & "電圧測定チャンネル(ch1とch2)の｢＋｣側測定相にch3とch4、ch5とch6、ch7とch8･････ch15とch16にそれぞれ二電力計法となるよう接続します。"
        Msg = Msg & vbCr & "トリガーはch1のupで設定し、プリトリガーを2%とします。AND条件で時間トリガーを設定します。"
        Msg = Msg & vbCr & "時間トリガーは、測定開始時に開始時間を超えていると測定を行わないので十分注意してください。"
        Msg = Msg & vbCr & "測定データはディレクトリーを作って同一フォルダーにまとめて保存してください。"

        Msg = Msg & vbCr & vbCr & "このソフトは、例示開発センター 佐藤が作りました。"
        Msg = Msg & vbCr & vbCr & "       http://www.sample-tools.example/"
        ' The message box is modal, so the settings below and the first folder scan run only after
        ' it is closed.
        MsgBox(Msg, 0, "ソフトウェアについて")

        P = 1024
        l0 = 10
        hr = 256 '1806以前・・・・256（1-10设定）					            1807以降・・・・64(25-40设定)
        Q(1) = 0 '時間軸(MR)                                              '1-10
        Q(2) = 2 'CT比(MR)                                                '1-0  0:1 1:ext 2:10 3:auto
        Q(3) = 1 '上下限(MR)                                              '1-1
        Q(4) = 4 '電圧確度(MR)                                            '1-4
        Q(5) = 0 'フィルター(MR)                                          '1-0
        PT = 60  'プリトリガー(MR)                                         '1-0
        Q(8) = 2 '相線式ch数(MR)                                          '2-0
        Q(9) = 1 '電圧印加モード(MR)                                      '1-0
        Q(11) = 4 '外部電圧測定レンジch-1                                 '1-4
        Q(12) = 1 '外部電圧測定レンジch-2                                 '1-3
        Q(15) = 4 '外部電流測定レンジ                                     '1-4
        ms = 5 'ＭＲＳはタイマー起動                                      '1-0
        sm = 0

        For i = 0 To 3
            CH(i) = i + 1

        Next i

        Q(14) = 1 '高調波＆位相測定                                       '1-0

        kaku = ".ha4" '拡張子
        ' This assignment replaces the one above. Str puts a leading space before positive
        ' numbers, which Mid from position 2 drops, so FidMax 0 gives ".hn1".
        kaku = ".hn" & Mid(Str(FidMax + 1), 2) '拡張子

        Combo1.Items.Add(CStr(1))
        Combo1.Text = VB6.GetItemString(Combo1, 0)

        For j = 0 To 6
            ' Each of the 7 circuits starts with CT at 1 and Ir at 0.1.
            CT(j) = 1
            Ir(j) = 0.1

        Next j
        ICm = 60
        MaxCh = 16
        ic = 0
        cr = ControlChars.NewLine

        ' Adds circuit counts 2 up to (MaxCh - 2) \ 2, capped at 9, after the 1 above; MaxCh = 16
        ' gives 1 to 7. Str adds a leading space, which Val ignores.
        For i = 2 To If((MaxCh - 2) \ 2 > 9, 9, (MaxCh - 2) \ 2)
            Combo1.Items.Add(Str(i))
        Next i

        ' The first scan uses the pattern File1 has at load, before Check4 has been changed.
        Dir1_Change(Dir1, New System.EventArgs()) 'ファイルデーター更新

    End Sub

    Private Sub Form01_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    Private Sub Frame7_DragDrop(ByRef Source As Control, ByRef X As Single, ByRef Y As Single)

    End Sub

#End Region

End Class
