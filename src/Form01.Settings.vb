' Event handlers of a settings form that turn radio-button and text-box choices into shared
' variables (P, l0, Q, CH, CT, Ir, PT and others) and switch dependent controls on or off. The
' output name in Label7 is rebuilt with the extension kaku whenever Option8 changes or the save
' dialog returns, and Label7_Change is then called to enable Command4. The Option3, Option4,
' Option5 and Option6 groups share CH. Picking a value another group already holds moves that
' group to the old value, so the four slots stay distinct. Text boxes may hold zero or empty text
' while typing, but on Leave a default is written back.
Option Strict Off
Option Explicit On
Partial Friend Class Form01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has no Handles clause, so it runs only when Option8_CheckedChanged or Button1_Click call it.
    ''' It only ever sets Enabled to True; nothing here turns Command4 off again.
    ''' </summary>
    Private Sub Label7_Change()
        If InFileName.Text <> "" And Label7.Text <> "" Then Command4.Enabled = True
    End Sub

    ''' <summary>The position of the first "." in the file's own name within the path Name, or 0;
    ''' a "." in a folder's name is passed over.</summary>
    Private Function NameDot(ByVal Name As String) As Integer
        ' Example: for "C:\my.dir\data.hm3" (18 chars), the file name "data.hm3" has 8 chars, so
        ' the search starts at 11. It returns 15, and the "." of "my.dir" at 6 is never seen.
        NameDot = InStr(Len(Name) - Len(IO.Path.GetFileName(Name)) + 1, Name, ".")
    End Function

    ''' <summary>
    ''' Each choice sets P to 2 raised to l0: index 0 gives 256 and 8, index 1 gives 512 and 9, and
    ''' any other index gives 1024 and 10.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        Dim Eventindex As Short = Option1.GetIndex(eventSender)
        ' CheckedChanged fires for the button losing its check as well as the one gaining it, so
        ' only the newly checked button writes P and l0.
        If Not eventSender.Checked Then Exit Sub

        If Eventindex = 0 Then
            P = 256
            l0 = 8
        ElseIf Eventindex = 1 Then
            P = 512
            l0 = 9
        Else
            P = 1024
            l0 = 10
        End If

    End Sub

    ''' <summary>
    ''' Two-button group: the checked index enables its own Label1/Text1 pair, and (index + 1) Mod 2
    ''' maps 0 to 1 and 1 to 0 to disable the other pair.
    ''' </summary>
    Private Sub Option12_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option12.CheckedChanged
        If eventSender.Checked Then
            Dim Eventindex As Short = Option12.GetIndex(eventSender)
            Label1(Eventindex).Enabled = True
            Text1(Eventindex).Enabled = True
            Label1((Eventindex + 1) Mod 2).Enabled = False
            Text1((Eventindex + 1) Mod 2).Enabled = False
        End If
    End Sub

    Private Sub Option13_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option13.CheckedChanged
        If eventSender.Checked Then
            Dim Eventindex As Short = Option13.GetIndex(eventSender)
            X_ClosMod = Eventindex
        End If
    End Sub

    Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
        If Not eventSender.Checked Then Exit Sub
        Dim Eventindex As Short = Option2.GetIndex(eventSender)
        ' Indices 1, 2 and 4 unlock the Option4 and Option6 groups and set P3F to 1. Every other
        ' index locks them and sets P3F to 0.
        If Eventindex = 2 Or Eventindex = 1 Or Eventindex = 4 Then
            Frame6.Enabled = True : Frame4.Enabled = True
            For Index As Short = 0 To 3
                Option4(Index).Enabled = True
            Next Index
            For Index As Short = 0 To 3
                Option6(Index).Enabled = True
            Next Index
            P3F = 1
        Else
            Frame6.Enabled = False : Frame4.Enabled = False
            For Index As Short = 0 To 3
                Option4(Index).Enabled = False
            Next Index
            For Index As Short = 0 To 3
                Option6(Index).Enabled = False
            Next Index
            ' Checking Option5(1) runs Option5_CheckedChanged, which may move another group's
            ' choice so CH stays distinct.
            Option5(1).Checked = True
            P3F = 0
        End If

        If Eventindex = 3 Then
            Frame9.Enabled = True
            For Index As Short = 0 To 4
                Option9(Index).Enabled = True
            Next Index
        Else
            Frame9.Enabled = False
            ' Option9(2) is checked before the group is disabled, so Option9_CheckedChanged resets
            ' Q(8) to 2 and Q8 from that button's caption.
            Option9(2).Checked = True
            For Index As Short = 0 To 4
                Option9(Index).Enabled = False
            Next Index
        End If
        Q(2) = Eventindex
        ' Called directly, as Text4_TextChanged also does.
        InFileName_Change()
    End Sub

    Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged

        If Not eventSender.Checked Then Exit Sub
        Dim Eventindex As Short = Option3.GetIndex(eventSender)
        ' CH(0) to CH(3) hold the 1-based picks of Option3 to Option6. Example with CH =
        ' {1,2,3,4}: checking Option3(1) (value 2) matches CH(1), so Option4(0) is checked. Its
        ' handler sees CH(0) still 1 and points back at Option3(1), which is already checked, so
        ' nothing else fires. CH ends as {2,1,3,4}. This group's own slot must be written last for
        ' that to hold.
        If CH(1) = Eventindex + 1 Then Option4(CH(0) - 1).Checked = True
        If CH(2) = Eventindex + 1 Then Option5(CH(0) - 1).Checked = True
        If CH(3) = Eventindex + 1 Then Option6(CH(0) - 1).Checked = True
        System.Windows.Forms.Application.DoEvents()

        CH(0) = Eventindex + 1
    End Sub

    Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged

        If Not eventSender.Checked Then Exit Sub
        Dim Eventindex As Short = Option4.GetIndex(eventSender)
        ' Same swap rule as Option3_CheckedChanged, with CH(1) as this group's slot, written after
        ' the swaps.
        If CH(0) = Eventindex + 1 Then Option3(CH(1) - 1).Checked = True
        If CH(2) = Eventindex + 1 Then Option5(CH(1) - 1).Checked = True
        If CH(3) = Eventindex + 1 Then Option6(CH(1) - 1).Checked = True
        CH(1) = Eventindex + 1
    End Sub

    Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
        If Not eventSender.Checked Then Exit Sub
        Dim Eventindex As Short = Option5.GetIndex(eventSender)
        ' Same swap rule, with CH(2) as this group's slot.
        If CH(1) = Eventindex + 1 Then Option4(CH(2) - 1).Checked = True
        If CH(0) = Eventindex + 1 Then Option3(CH(2) - 1).Checked = True
        If CH(3) = Eventindex + 1 Then Option6(CH(2) - 1).Checked = True
        CH(2) = Eventindex + 1

    End Sub

    Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
        If Not eventSender.Checked Then Exit Sub
        Dim Eventindex As Short = Option6.GetIndex(eventSender)
        ' Same swap rule, with CH(3) as this group's slot.
        If CH(1) = Eventindex + 1 Then Option4(CH(3) - 1).Checked = True
        If CH(2) = Eventindex + 1 Then Option5(CH(3) - 1).Checked = True
        If CH(0) = Eventindex + 1 Then Option3(CH(3) - 1).Checked = True
        CH(3) = Eventindex + 1
        ' Of the four groups, only this one sets LoodFG.
        LoodFG = 1


    End Sub

    Private Sub Option7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option7.CheckedChanged
        If eventSender.Checked Then
            Dim Eventindex As Short = Option7.GetIndex(eventSender)
            Q(14) = Eventindex
        End If
    End Sub

    Private Sub Option8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option8.CheckedChanged
        If Not eventSender.Checked Then Exit Sub
        Dim Eventindex As Short = Option8.GetIndex(eventSender)
        ' hr is reset to 99 on every choice; only index 4 changes it to 256.
        hr = 99
        If Option8(0).Checked Then
            ' Str of a non-negative number starts with a space, which Mid(..., 2) drops. With
            ' FidMax = 2 this gives ".hm3".
            kaku = ".hm" & Mid(Str(FidMax + 1), 2)
            Option1(0).Enabled = True : Option1(1).Enabled = True
            Q(15) = 0
        Else
            If Option8(1).Checked Then
                kaku = ".ha4"
                Option1(0).Enabled = True : Option1(1).Enabled = True
                Q(15) = 1
            Else
                If Option8(2).Checked Then
                    kaku = ".ha5"
                    Option1(0).Enabled = True : Option1(1).Enabled = True
                    Q(15) = 2
                Else
                    If Option8(3).Checked Then
                        kaku = ".hv" & Mid(Str(FidMax + 1), 2)
                        Option1(0).Enabled = True : Option1(1).Enabled = True
                        Q(15) = 3
                    Else
                        If Option8(4).Checked Then
                            kaku = ".hn" & Mid(Str(FidMax + 1), 2)
                            ' Checking Option1(2) runs Option1_CheckedChanged, giving P = 1024 and
                            ' l0 = 10. The other two sizes are then locked out.
                            Option1(2).Checked = True
                            Option1(0).Enabled = False : Option1(1).Enabled = False
                            Q(15) = 4 : hr = 256 '# 20011229
                        End If
                    End If
                End If
            End If
        End If
        If Label7.Text <> "" Then
            ' Everything from the first "." in the file's name onward is replaced by kaku. For
            ' example, "data.hm3" becomes "data.hv3"; a name without "." just gets kaku appended.
            If NameDot(Label7.Text) = 0 Then
                Label7.Text = Label7.Text & kaku
            Else
                Label7.Text = Mid(Label7.Text, 1, NameDot(Label7.Text) - 1) & kaku
            End If
            Label7_Change()
        End If
    End Sub

    Private Sub Option8_DblClick(ByRef Index As Short)
    End Sub

    Private Sub Option9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option9.CheckedChanged
        If Not eventSender.Checked Then Exit Sub
        Dim Eventindex As Short = Option9.GetIndex(eventSender)
        Q(8) = Eventindex
        ' StrConv Narrow turns full-width digits into half-width ones so Val can read them. A
        ' caption of "１２" becomes "12" and gives 12.
        Q8 = Val(StrConv(Option9(Eventindex).Text, VbStrConv.Narrow))
    End Sub

    Private Sub text1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Leave
        Dim Eventindex As Short = Text1.GetIndex(eventSender)

        ' Zero or empty boxes get defaults first, so neither division below can divide by zero.
        If Val(Text1(0).Text) = 0 Then Text1(0).Text = 0.1
        If Val(Text1(1).Text) = 0 Then Text1(1).Text = 20

        If Eventindex = 0 Then
            Ir(0) = Val(Text1(0).Text)
            ' The two boxes are kept so that their product is 0.2, and Ir(0) always takes
            ' Text1(0). Leaving Text1(1) at 20 sets Text1(0) to 0.01 and Ir(0) to 0.01.
            Text1(1).Text = 0.2 / Val(Text1(0).Text)
        Else
            Text1(0).Text = 0.2 / Val(Text1(1).Text)

            Ir(0) = Val(Text1(0).Text)
        End If

    End Sub

    Private Sub Text10_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text10.TextChanged
        Dim Eventindex As Short = Text10.GetIndex(eventSender)
        ' CT follows the text on every keystroke. Non-numeric text gives 0 until Leave puts 1
        ' back.
        CT(Eventindex) = Val(Text10(Eventindex).Text)
    End Sub

    Private Sub Text10_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text10.Leave
        Dim Eventindex As Short = Text10.GetIndex(eventSender)
        Dim Index As Short
        If Val(Text10(Eventindex).Text) = 0 Then Text10(Eventindex).Text = 1
        If Eventindex < 8 Then
            ' Copies this box's value down to every later box up to index 8. Each copy fires
            ' Text10_TextChanged, so those CT entries follow. Leaving Text10(5) at 3 sets
            ' Text10(6) to Text10(8), and their CT entries, to 3.
            For Index = Eventindex + 1 To 8
                Text10(Index).Text = Text10(Eventindex).Text
            Next Index
        End If

    End Sub

    Private Sub Text11_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text11.TextChanged
        Dim Eventindex As Short = Text11.GetIndex(eventSender)
        ' Same 0.2 relation as Text1: 20 gives Ir = 0.01. Zero, negative or empty text leaves Ir
        ' unchanged.
        If Val(Text11(Eventindex).Text) > 0 Then Ir(Eventindex) = 0.2 / Val(Text11(Eventindex).Text)
    End Sub

    Private Sub Text11_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text11.Leave
        Dim Eventindex As Short = Text11.GetIndex(eventSender)
        Dim Index As Short
        If Val(Text11(Eventindex).Text) = 0 Then Text11(Eventindex).Text = 0.1
        If Eventindex < 8 Then
            ' As with Text10, later boxes up to index 8 take this value, and their TextChanged
            ' handlers update their Ir. The default 0.1 gives Ir = 2.
            For Index = Eventindex + 1 To 8
                Text11(Index).Text = Text11(Eventindex).Text
            Next Index
        End If
    End Sub

    Private Sub text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
        Dim Eventindex As Short = Text2.GetIndex(eventSender)
        ' Every Text2 box writes the same PT, so the box edited last wins.
        PT = Val(Text2(Eventindex).Text)
    End Sub

    Private Sub text2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.Leave
        Dim Eventindex As Short = Text2.GetIndex(eventSender)


        If Val(Text2(Eventindex).Text) = 0 Then Text2(Eventindex).Text = 60
    End Sub

    Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged
        CT(0) = Val(Text3.Text)
    End Sub

    Private Sub text3_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.Leave
        If Val(Text3.Text) = 0 Then Text3.Text = 1
    End Sub

    Private Sub Text4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged
        InFileName_Change()
    End Sub

    ''' <summary>
    ''' One-shot: the first tick turns the timer off and enables Command5, so Command5 unlocks one
    ''' interval after the timer is started.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Command5.Enabled = True
    End Sub

    Private Sub Dir1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dir1.SelectedIndexChanged

    End Sub

    Private Sub Option2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option2.Click

    End Sub

    Private Sub _Option8_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Option8_4.CheckedChanged

    End Sub

    Private Sub InFileName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InFileName.Click

    End Sub

    Private Sub _Option2_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Option2_2.CheckedChanged

    End Sub

    Private Sub Frame18_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Frame18.Enter

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sfNewFile As New System.Windows.Forms.SaveFileDialog()
        sfNewFile.Title = "高調波変換結果の保存ファイル指定"
        sfNewFile.InitialDirectory = "C:\"
        ' The dialog opens on the current output name; FilterIndex 2 is 1-based and selects the
        ' "*.h*" entry.
        sfNewFile.FileName = Label7.Text
        sfNewFile.Filter = _
        "すべてのファイル (*.*)|*.*|harm ファイル (*.h*)|*.h*"
        sfNewFile.FilterIndex = 2
        sfNewFile.RestoreDirectory = True  'ダイアログボックスを閉じる前に現在のディレクトリを復元する場合は、
        sfNewFile.OverwritePrompt = True   '同名ファイルが存在する場合に警告を表示する場合は、
        ' On Cancel, Label7 is left unchanged. On OK, kaku as last set by Option8_CheckedChanged
        ' replaces the chosen name's extension.
        If (sfNewFile.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            ' As in Option8, the file's name is cut at its first "." before kaku is added; a "." in
            ' a folder's name stays.
            If (NameDot(sfNewFile.FileName)) = 0 Then
                Label7.Text = sfNewFile.FileName & kaku
            Else
                Label7.Text = Mid(sfNewFile.FileName, 1, NameDot(sfNewFile.FileName) - 1) & kaku
            End If
            Label7_Change()
        End If
    End Sub

End Class
