' Drives a 9x9 number-place board built from controls named Num1 to Num81 in row-major order. Each
' cell has nine note labels, N{cell}L1 to N{cell}L9, and FindControl looks every one of them up by
' name. BlockTripleProc and BlockQuadProc prune the shared TempMemo candidate strings. CheckOne
' marks a lone possible note red, CheckNext places a digit in a unit's only open cell, and
' RedLabelIn turns red notes into placed digits; each reports through ByRef flags whether it
' changed anything. IntegrityCheck and AnserCheck validate the grid, and Button1_Click and
' ReadMondai load a puzzle file and reset the board. A red background is the marker shared by
' CheckOne, RedLabelIn and IntegrityCheck, and ClearMemoNum keeps filled cells out of later scans
' by hiding their notes and whitening them.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Searches TempMemo(1) to TempMemo(9) for three non-empty entries of at most three characters
    ''' whose UniqPlus combination has exactly three characters, then strips those characters from
    ''' every other non-empty entry. Only the first triple found is used. NakedT becomes 1, and
    ''' NakedP and NakedQ become 0, only when some entry actually lost a character; otherwise NakedT
    ''' keeps the caller's value.
    ''' </summary>
    Public Sub BlockTripleProc(ByRef NakedT As Integer)

        Dim TempMemoJ, TempMemoK, TempMemoL As String
        TempMemoJ = ""
        TempMemoK = ""
        Dim TempMemoJ1, TempMemoK1, TempMemoL1 As Integer


        ' The first index stops at 7 so that two higher indices remain for the partners j and k.
        For TripleI As Integer = 1 To 7
            ' All holders are reset for each first index, so a partial match from an earlier index
            ' cannot reach the elimination step.
            TempMemoJ = ""
            TempMemoK = ""
            TempMemoJ1 = 0
            TempMemoK1 = 0
            TempMemoL1 = 0
            ' Empty entries are skipped, and entries of four or more characters are excluded from
            ' the group.
            If TempMemo(TripleI).Length < 4 And TempMemo(TripleI) <> "" Then
                ' Only the first j whose combination with entry i stays under four characters is
                ' kept; the k search below starts after that j and no other j is tried for this i.
                For TripleJ As Integer = TripleI + 1 To 9
                    If (TempMemo(TripleJ).Length < 4 And TempMemo(TripleJ) <> "") Then
                        UniqPlus(TempMemo(TripleI), TempMemo(TripleJ), TempMemoJ)
                        If TempMemoJ.Length < 4 Then
                            TempMemoJ1 = TripleI
                            TempMemoK1 = TripleJ
                            Exit For
                        End If
                    End If
                Next

                If TempMemoJ1 <> 0 And TempMemoK1 <> 0 Then
                    For TripleK As Integer = TempMemoK1 + 1 To 9
                        If TempMemo(TripleK).Length < 4 And TempMemo(TripleK) <> "" Then
                            UniqPlus(TempMemoJ, TempMemo(TripleK), TempMemoK)
                            ' Exactly three characters is required here, which keeps the three
                            ' Substring calls below in range. Example, if UniqPlus joins without
                            ' repeats: '13' and '36' give '136', then '16' leaves it at '136', so
                            ' entries i, j and k form the triple.
                            If TempMemoK.Length = 3 Then
                                TempMemoL1 = TripleK
                                Exit For
                            End If
                        End If
                    Next
                End If
            End If

            ' Stops at the first complete triple; TempMemoJ1, TempMemoK1, TempMemoL1 and TempMemoK
            ' then describe it for the loop below.
            If TempMemoL1 <> 0 Then
                Exit For
            End If
            'NakedTがひかっかったか？
        Next

        If TempMemoL1 <> 0 Then
            For TempMemoI1 As Integer = 1 To 9
                ' The three members are left alone and every other non-empty entry loses the
                ' triple's characters; TempMemoL keeps the old value so a change can be detected.
                If TempMemo(TempMemoI1) <> "" And TempMemoI1 <> TempMemoJ1 And TempMemoI1 <> TempMemoK1 And TempMemoI1 <> TempMemoL1 Then
                    TempMemoL = TempMemo(TempMemoI1)
                    ' Replace removes every occurrence; with triple '136', an entry '1369' becomes
                    ' '9'.
                    TempMemo(TempMemoI1) = TempMemo(TempMemoI1).Replace(TempMemoK.Substring(0, 1), "")

                    TempMemo(TempMemoI1) = TempMemo(TempMemoI1).Replace(TempMemoK.Substring(1, 1), "")
                    TempMemo(TempMemoI1) = TempMemo(TempMemoI1).Replace(TempMemoK.Substring(2, 1), "")
                    ' NakedP and NakedQ are not parameters here, so these assignments reach names
                    ' declared outside this method.
                    If TempMemoL <> TempMemo(TempMemoI1) Then
                        NakedT = 1
                        NakedP = 0
                        NakedQ = 0
                    End If

                End If

            Next

        End If

    End Sub
    ''' <summary>
    ''' Same search as BlockTripleProc extended to four entries of at most four characters whose
    ''' combination reaches exactly four characters; those four are removed from every other
    ''' non-empty entry. NakedQ here is the ByRef parameter, while NakedT and NakedP refer to names
    ''' declared outside the method.
    ''' </summary>
    Public Sub BlockQuadProc(ByRef NakedQ As Integer)

        Dim TempMemoJ, TempMemoK, TempMemoL, TempMemoM As String
        TempMemoJ = ""
        TempMemoK = ""
        TempMemoL = ""
        Dim TempMemoJ1, TempMemoK1, TempMemoL1, TempMemoM1 As Integer


        ' A first index up to 7 leaves room for j, k and l; when i is 7 the l loop runs from 10 to
        ' 9 and finds nothing.
        For QuadI As Integer = 1 To 7
            TempMemoJ = ""
            TempMemoK = ""
            TempMemoL = ""
            TempMemoJ1 = 0
            TempMemoK1 = 0
            TempMemoL1 = 0
            TempMemoM1 = 0
            If TempMemo(QuadI).Length < 5 And TempMemo(QuadI) <> "" Then
                For QuadJ As Integer = QuadI + 1 To 9
                    If (TempMemo(QuadJ).Length < 5 And TempMemo(QuadJ) <> "") Then
                        UniqPlus(TempMemo(QuadI), TempMemo(QuadJ), TempMemoJ)
                        If TempMemoJ.Length < 5 Then
                            TempMemoJ1 = QuadI
                            TempMemoK1 = QuadJ
                            Exit For
                        End If
                    End If
                Next

                If TempMemoJ1 <> 0 And TempMemoK1 <> 0 Then
                    For QuadK As Integer = TempMemoK1 + 1 To 9
                        If TempMemo(QuadK).Length < 5 And TempMemo(QuadK) <> "" Then
                            UniqPlus(TempMemoJ, TempMemo(QuadK), TempMemoK)
                            ' Intermediate combinations only need to stay under five characters;
                            ' the last step alone demands exactly four.
                            If TempMemoK.Length < 5 Then
                                TempMemoL1 = QuadK
                                Exit For
                            End If
                        End If
                    Next
                End If
                If TempMemoJ1 <> 0 And TempMemoK1 <> 0 And TempMemoL1 <> 0 Then
                    For QuadL As Integer = TempMemoL1 + 1 To 9
                        If TempMemo(QuadL).Length < 5 And TempMemo(QuadL) <> "" Then
                            UniqPlus(TempMemoK, TempMemo(QuadL), TempMemoL)
                            ' Exactly four characters keeps Substring(3, 1) below in range; for
                            ' example entries '12', '24', '14' and '34' together cover four
                            ' distinct digits.
                            If TempMemoL.Length = 4 Then
                                TempMemoM1 = QuadL
                                Exit For
                            End If
                        End If
                    Next
                End If
            End If
            If TempMemoM1 <> 0 Then
                Exit For
            End If
            'NakedQがひかっかったか？
        Next
        ' Members j, k, l and m are skipped; a change in any other entry sets NakedQ to 1 and
        ' clears NakedT and NakedP.
        If TempMemoM1 <> 0 Then
            For TempMemoI1 As Integer = 1 To 9
                If TempMemo(TempMemoI1) <> "" And
                    TempMemoI1 <> TempMemoJ1 And TempMemoI1 <> TempMemoK1 And TempMemoI1 <> TempMemoL1 And TempMemoI1 <> TempMemoM1 Then
                    TempMemoM = TempMemo(TempMemoI1)
                    TempMemo(TempMemoI1) = TempMemo(TempMemoI1).Replace(TempMemoL.Substring(0, 1), "")
                    TempMemo(TempMemoI1) = TempMemo(TempMemoI1).Replace(TempMemoL.Substring(1, 1), "")
                    TempMemo(TempMemoI1) = TempMemo(TempMemoI1).Replace(TempMemoL.Substring(2, 1), "")
                    TempMemo(TempMemoI1) = TempMemo(TempMemoI1).Replace(TempMemoL.Substring(3, 1), "")
                    If TempMemoM <> TempMemo(TempMemoI1) Then
                        NakedQ = 1
                        NakedT = 0
                        NakedP = 0
                    End If


                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' Commits each red note label as its cell's value: the note text goes into the Num cell, which
    ''' turns yellow. AnyChange starts at 0, so the caller sees 0 when no red label exists.
    ''' </summary>
    Public Sub RedLabelIn(ByRef AnyChange As Integer)
        AnyChange = 0
        For RedHensu As Integer = 1 To 81
            For RedJ As Integer = 1 To 9
                Dim Note As Control = FindControl(Me, "N" & RedHensu.ToString & "L" & RedJ.ToString)
                If Note.BackColor = Color.Red Then
                    Dim Cell As Control = FindControl(Me, "Num" & RedHensu.ToString)
                    ' MemoUndo is called while the cell's notes are still visible, before
                    ' ClearMemoNum hides them.
                    MemoUndo(RedHensu)
                    ' ClearMemoNum whitens all nine notes, so later RedJ values for this cell no
                    ' longer see red; with red notes 3 and 7 in one cell, only 3 is placed.
                    ClearMemoNum(RedHensu)
                    Cell.Text = Note.Text
                    Cell.Cursor = Cursors.Default
                    Cell.BackColor = Color.Yellow
                    ' CheckTotal runs after each placement rather than once at the end.
                    CheckTotal()
                    AnyChange = 1
                End If
            Next
        Next
        ' DoEvents lets pending paint messages run so the yellow cells show before the method
        ' returns.
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Places Suuji in the single open cell of any row, column or 3x3 block that does not yet
    ''' contain it, and marks that cell red. A cell is open when its text is not numeric and its
    ''' background is not YellowGreen. Rows are scanned first; any placement there runs CheckTotal
    ''' and returns before columns and blocks, and columns likewise end the call before blocks.
    ''' </summary>
    Public Sub CheckNext(ByVal Suuji As String)
        ' Dark counts open cells in the current unit, and 2 means no placement; Dark2 holds the
        ' last open cell seen.
        Dim Dark As Integer
        Dark = 0
        Dim Dark2 As Integer
        Dim i, RedJ As Integer
        Dim StartNum As Integer
        StartNum = 0

        ' Row starts are 1, 10, ..., 73, and each row covers i to i+8.
        For RedI = 1 To 73 Step 9

            For i = RedI To RedI + 8
                Dim Cell As Control = FindControl(Me, "Num" & i.ToString)
                If Cell.Text = Suuji Then
                    ' The unit already holds Suuji: Dark is set past 1 so that nothing is placed.
                    Dark = 2
                    Exit For
                End If
                ' YellowGreen cells are never counted as open, even when empty.
                If Cell.BackColor <> Color.YellowGreen Then
                    If Not IsNumeric(Cell.Text) Then
                        Dark = Dark + 1
                        Dark2 = i
                        ' A second open cell ends the scan early because the row can no longer
                        ' reach Dark = 1.
                        If Dark > 1 Then
                            Exit For
                        End If
                    End If
                End If
            Next
            ' Example: row 10-18 with only cell 14 open and no cell showing Suuji gives Dark = 1
            ' and Dark2 = 14, so Num14 receives Suuji.
            If Dark = 1 Then
                MemoUndo(Dark2)
                Dim Setti As Control = FindControl(Me, "Num" & Dark2.ToString)
                Setti.BackColor = Color.Red
                Setti.Text = Suuji
                ClearMemoNum(Dark2)
                StartNum = 1

            End If
            ' Dark is reset for each unit; Dark2 is read only when Dark is exactly 1, so its
            ' leftover value from an earlier unit is never used.
            Dark = 0
        Next

        ' Several rows can each receive Suuji in one pass; CheckTotal then runs once and the
        ' column and block passes are skipped.
        If StartNum = 1 Then
            CheckTotal()

            Exit Sub
        End If
        'タテ
        For RedI = 1 To 9
            ' Column RedI covers RedI, RedI+9, ... up to RedI+72.
            For i = RedI To 81 Step 9
                Dim Cell As Control = FindControl(Me, "Num" & i.ToString)
                If Cell.Text = Suuji Then
                    Dark = 2
                    Exit For
                End If
                If Cell.BackColor <> Color.YellowGreen Then
                    If Not IsNumeric(Cell.Text) Then
                        Dark = Dark + 1
                        Dark2 = i
                        If Dark > 1 Then
                            Exit For
                        End If
                    End If
                End If
            Next
            If Dark = 1 Then
                MemoUndo(Dark2)
                Dim Setti As Control = FindControl(Me, "Num" & Dark2.ToString)
                Setti.BackColor = Color.Red
                Setti.Text = Suuji
                ClearMemoNum(Dark2)
                StartNum = 1

            End If
            Dark = 0
        Next

        If StartNum = 1 Then
            CheckTotal()

            Exit Sub
        End If
        'ブロック
        For RedI = 1 To 9 Step 3
            ' Block corners come from RedI 1, 4, 7 and RedJ = RedI, RedI+27, RedI+54, giving 1,
            ' 28, 55, 4, 31, 58, 7, 34, 61. Each block spans RedJ..RedJ+2, RedJ+9..RedJ+11 and
            ' RedJ+18..RedJ+20.
            For RedJ = RedI To RedI + 54 Step 27
                For i = RedJ To RedJ + 2
                    Dim Cell As Control = FindControl(Me, "Num" & i.ToString)
                    If Cell.Text = Suuji Then
                        Dark = 2
                        ' Exit For leaves only this three-cell strip, so later strips are still
                        ' scanned; Dark only grows from 2, and the block cannot reach Dark = 1.
                        Exit For
                    End If
                    If Cell.BackColor <> Color.YellowGreen Then
                        If Not IsNumeric(Cell.Text) Then
                            Dark = Dark + 1
                            Dark2 = i
                            If Dark > 1 Then
                                Exit For
                            End If
                        End If
                    End If
                Next
                For i = RedJ + 9 To RedJ + 11
                    Dim Cell As Control = FindControl(Me, "Num" & i.ToString)
                    If Cell.Text = Suuji Then
                        Dark = 2
                        Exit For
                    End If
                    If Cell.BackColor <> Color.YellowGreen Then
                        If Not IsNumeric(Cell.Text) Then
                            Dark = Dark + 1
                            Dark2 = i
                            If Dark > 1 Then
                                Exit For
                            End If
                        End If
                    End If
                Next
                For i = RedJ + 18 To RedJ + 20
                    Dim Cell As Control = FindControl(Me, "Num" & i.ToString)
                    If Cell.Text = Suuji Then
                        Dark = 2
                        Exit For
                    End If
                    If Cell.BackColor <> Color.YellowGreen Then
                        If Not IsNumeric(Cell.Text) Then
                            Dark = Dark + 1
                            Dark2 = i
                            If Dark > 1 Then
                                Exit For
                            End If
                        End If
                    End If
                Next
                ' Example: the block at 31 with only cell 41 open and no Suuji among 31-33, 40-42
                ' and 49-51 places Suuji in Num41.
                If Dark = 1 Then
                    MemoUndo(Dark2)
                    Dim Setti As Control = FindControl(Me, "Num" & Dark2.ToString)
                    Setti.BackColor = Color.Red
                    Setti.Text = Suuji
                    ClearMemoNum(Dark2)
                    StartNum = 1

                End If
                Dark = 0
            Next
        Next
        If StartNum = 1 Then
            CheckTotal()

            Exit Sub
        End If
    End Sub
    'メモからリニア、チームの順番
    Public Sub CheckOne(ByRef Akaku As Integer)
        ' Marks note labels red in four cases: the only visible place for a digit in a row, in a
        ' column or in a 3x3 block, and the single visible note of an empty cell. Akaku becomes 1
        ' when any label is marked. The row, column and block passes do not test cell text and
        ' rely on filled cells having hidden notes, as ClearMemoNum leaves them. Only labels are
        ' coloured here; RedLabelIn is what turns red notes into digits.
        Dim Dark As Integer
        Dark = 0
        Akaku = 0
        Dim Dark2 As Integer
        Dim AkakuId, i, j As Integer
        'yoko
        For j = 1 To 73 Step 9
            For AkakuId = 1 To 9
                For i = j To j + 8

                    If FindControl(Me, "N" & i.ToString & "L" & AkakuId.ToString).Visible = True Then
                        Dark = Dark + 1
                        Dark2 = i
                        ' A second hit clears Dark2 and stops; Dark stays above 1, so nothing is
                        ' marked for this digit.
                        If Dark > 1 Then
                            Dark2 = 0
                            Exit For
                        End If
                    End If
                Next

                ' Example: if N23L4 is the only visible label among N19L4 to N27L4, it turns red.
                If Dark = 1 Then
                    FindControl(Me, "N" & Dark2.ToString & "L" & AkakuId.ToString).BackColor = Color.Red
                    Akaku = 1
                End If
                Dark = 0
            Next
        Next

        For j = 1 To 9
            For AkakuId = 1 To 9
                For i = j To 81 Step 9

                    If FindControl(Me, "N" & i.ToString & "L" & AkakuId.ToString).Visible = True Then

                        Dark = Dark + 1
                        Dark2 = i
                        If Dark > 1 Then
                            Dark2 = 0
                            Exit For
                        End If
                    End If
                Next
                If Dark = 1 Then
                    FindControl(Me, "N" & Dark2.ToString & "L" & AkakuId.ToString).BackColor = Color.Red
                    Akaku = 1
                End If
                Dark = 0
            Next
        Next
        'Reassign代入してないfor予備
        For j = 1 To 81
            ' The per-cell pass covers only empty cells and marks a note only when it is the sole
            ' visible one; a lone visible N40L6 turns red.
            If Not IsNumeric(FindControl(Me, "Num" & j.ToString).Text) Then
                For AkakuId = 1 To 9
                    If FindControl(Me, "N" & j.ToString & "L" & AkakuId.ToString).Visible = True Then
                        Dark = Dark + 1
                        Dark2 = AkakuId
                        If Dark > 1 Then
                            Dark2 = 0
                            Exit For
                        End If
                    End If
                Next
                If Dark = 1 Then
                    FindControl(Me, "N" & j.ToString & "L" & Dark2.ToString).BackColor = Color.Red
                    Akaku = 1
                End If
                Dark = 0
            End If
        Next
        'three
        For j = 1 To 9 Step 3
            ' l is each block's top-left cell, as in CheckNext, and the three strips below are its
            ' rows. A strip's Exit For stops only that strip, and a Dark2 set by a later strip is
            ' not read because Dark is already above 1.
            For l = j To j + 54 Step 27
                For AkakuId = 1 To 9
                    For i = l To l + 2


                        If FindControl(Me, "N" & i.ToString & "L" & AkakuId.ToString).Visible = True Then

                            Dark = Dark + 1
                            Dark2 = i
                            If Dark > 1 Then
                                Dark2 = 0
                                Exit For
                            End If
                        End If
                    Next

                    For i = l + 9 To l + 11


                        If FindControl(Me, "N" & i.ToString & "L" & AkakuId.ToString).Visible = True Then

                            Dark = Dark + 1
                            Dark2 = i
                            If Dark > 1 Then
                                Dark2 = 0
                                Exit For
                            End If
                        End If
                    Next
                    For i = l + 18 To l + 20

                        If FindControl(Me, "N" & i.ToString & "L" & AkakuId.ToString).Visible = True Then

                            Dark = Dark + 1
                            Dark2 = i
                            If Dark > 1 Then
                                Dark2 = 0
                                Exit For
                            End If
                        End If
                    Next
                    If Dark = 1 Then
                        FindControl(Me, "N" & Dark2.ToString & "L" & AkakuId.ToString).BackColor = Color.Red
                        Akaku = 1
                    End If
                    Dark = 0
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Checks the notes of empty cells and sets Resulti to "NG" at the first problem, or to "OK"
    ''' when none is found. Each empty cell needs at least one visible note and at most one red
    ''' visible note, and no row or column may hold the same red note text twice. Message boxes
    ''' describing the problem appear only while HojoLevel is below 4.
    ''' </summary>
    Public Sub IntegrityCheck(ByRef Resulti As String)
        ' DoEvents first lets pending UI updates finish before the controls are read.
        Application.DoEvents()
        For l = 1 To 81
            Dim AkakuHajimeni, Lvisible As Integer
            AkakuHajimeni = 0
            Lvisible = 0

            If Not IsNumeric(FindControl(Me, "Num" & l.ToString).Text) Then
                'Memo列　表示、表示数をカウント
                For i = 1 To 9
                    ' Only visible notes are counted, and red is counted only among them.
                    If FindControl(Me, "N" & l.ToString & "L" & i.ToString).Visible = True Then
                        Lvisible = Lvisible + 1
                        If FindControl(Me, "N" & l.ToString & "L" & i.ToString).BackColor = Color.Red Then
                            AkakuHajimeni = AkakuHajimeni + 1
                        End If
                    End If
                Next
                ' Example: an empty cell with notes 2 and 5 both red gives AkakuHajimeni = 2 and
                ' fails; a cell with no visible note fails with Lvisible = 0.
                If Lvisible = 0 Or AkakuHajimeni > 1 Then
                    If HojoLevel < 4 Then
                        MsgBox("Box " & l.ToString & " " & "label表示数=" & Lvisible.ToString & " " & "赤 Label=" & AkakuHajimeni.ToString)
                    End If
                    Resulti = "NG"
                    Exit Sub
                End If
            End If
        Next
        '横
        For l = 1 To 73 Step 9
            ' AkakuHajimeniYoko collects the text of every red visible note in the row, so a
            ' repeat is caught by Contains.
            Dim AkakuHajimeniYoko As String
            AkakuHajimeniYoko = ""
            For i = l To l + 8
                If Not IsNumeric(FindControl(Me, "Num" & i.ToString).Text) Then
                    For j = 1 To 9
                        If FindControl(Me, "N" & i.ToString & "L" & j.ToString).Visible = True And FindControl(Me, "N" & i.ToString & "L" & j.ToString).BackColor = Color.Red Then
                            ' Example: red 5 in cells 20 and 24 of row 19-27; after cell 20 the
                            ' string holds '5', so cell 24 fails.
                            If AkakuHajimeniYoko.Contains(FindControl(Me, "N" & i.ToString & "L" & j.ToString).Text) Then
                                If HojoLevel < 4 Then
                                    MsgBox("横列 " & l.ToString & "～" & (l + 8).ToString & " に " & FindControl(Me, "N" & i.ToString & "L" & j.ToString).Text & " が重複")
                                End If
                                Resulti = "NG"
                                Exit Sub
                            End If
                            AkakuHajimeniYoko = AkakuHajimeniYoko & FindControl(Me, "N" & i.ToString & "L" & j.ToString).Text
                        End If
                    Next

                End If
            Next
        Next
        '縦
        For l = 1 To 9
            ' Same accumulation for column l, covering cells l, l+9, ... l+72.
            Dim AkakuHajimeniTate As String
            AkakuHajimeniTate = ""
            For i = l To 81 Step 9
                If Not IsNumeric(FindControl(Me, "Num" & i.ToString).Text) Then
                    For j = 1 To 9
                        Dim Note As Control = FindControl(Me, "N" & i.ToString & "L" & j.ToString)
                        If Note.Visible = True And Note.BackColor = Color.Red Then
                            If AkakuHajimeniTate.Contains(Note.Text) Then

                                If HojoLevel < 4 Then

                                    MsgBox("縦列 " & l.ToString & " に " & Note.Text & " が重複")
                                End If

                                Resulti = "NG"
                                Exit Sub
                            End If
                            AkakuHajimeniTate = AkakuHajimeniTate & Note.Text
                        End If
                    Next
                End If
            Next
        Next
        ' OK is written only after all three passes finish without an early exit.
        Resulti = "OK"
    End Sub

    ''' <summary>
    ''' Lets the user pick a puzzle text file, stores its path in Mondai, loads it through
    ''' ReadMondai and shows the file name in labelMondai.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ofd As New OpenFileDialog()
        ' The dialog starts in the process's current directory; RestoreDirectory puts that
        ' directory back after the dialog closes, so the next open starts from the same place.
        ofd.InitialDirectory = CurDir()
        ' Filter entries alternate display text and pattern, separated by '|'; the first entry
        ' matches Numpre*.txt and *.txt.
        ofd.Filter = "ナンプレ問題ファイル(Numpre*.txt;*.txt)|Numpre*.txt;*.txt|すべてのファイル(*.*)|*.*"
        ofd.Title = "開くファイルを選択してください"
        ofd.RestoreDirectory = True
        ' With both checks on, the dialog refuses names that do not exist, so ReadMondai receives
        ' an existing path.
        ofd.CheckFileExists = True
        ofd.CheckPathExists = True

        'ダイアログを表示する
        If ofd.ShowDialog() = DialogResult.OK Then
            'OKボタンがクリックされたとき、選択されたファイル名を表示する
            Mondai = ofd.FileName
            ReadMondai(Mondai)
            Dim ShukiFile() As String = Split(Mondai, IO.Path.DirectorySeparatorChar)
            ' Shows only the part of the path after the last separator. ReadMondai handles its own
            ' errors, so this runs even when loading failed.
            labelMondai.Text = ShukiFile(ShukiFile.Length - 1)
            ' The label becomes visible only after a file has been chosen.
            labelMondai.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Reads nine lines into Num1 to Num81 row by row. A line of nine characters or fewer gives one
    ''' cell per character, and a longer line gives one cell per comma field. Numeric values become
    ''' blue cells, anything else becomes an empty black cell, and every background returns to
    ''' white. Afterwards the labels are shown, all notes hidden, memo data cleared, and Pointer and
    ''' Button12 to Button14 reset.
    ''' </summary>
    Public Sub ReadMondai(ByVal MondaiFile As String)
        Dim i, j As Integer
        Dim Cell As Control
        Dim k As Integer
        Dim Line As String
        Dim Outi As String()
        Dim reader As New System.IO.StreamReader(MondaiFile)
        k = 0
        ' From here any runtime error jumps to L0; cells already written keep their values, and
        ' the reset steps after the loop are skipped.
        On Error GoTo L0

        ' k runs across lines, so a tenth line of data would ask for Num82; FindControl returns
        ' Nothing there, and the resulting error goes to L0. Fewer than nine lines make ReadLine
        ' return Nothing, which also ends at L0.
        Do Until reader.EndOfStream
            For i = 1 To 9
                Line = reader.ReadLine()

                Outi = Line.Split(",")
                For j = 1 To 9
                    k = k + 1
                    Cell = FindControl(Me, "Num" & k.ToString)

                    ' Example: '53..7....' fills 5, 3, blank, blank, 7 and four blanks;
                    ' '5,3,,,7,,,,' is longer than nine characters, so it is split on commas into
                    ' the same row. A line such as '53' fails at Substring(2, 1).
                    If Line.Length > 9 Then
                        Cell.Text = Outi(j - 1)
                    Else
                        Cell.Text = Line.Substring(j - 1, 1)
                    End If
                    ' IsNumeric decides between a blue value and a blank, so characters such as
                    ' '.', '-' or a space all become empty cells.
                    If IsNumeric(Cell.Text) Then
                        Cell.ForeColor = Color.Blue
                    Else
                        Cell.Text = ""
                        Cell.ForeColor = Color.Black
                    End If
                    Cell.BackColor = Color.White
                Next
            Next
        Loop
        reader.Close()

        For i = 1 To 9
            FindControl(Me, "Label" & i.ToString).Visible = True
        Next
        For i = 1 To 81
            For j = 1 To 9
                ' All 729 note labels are hidden here, and ClearMemoAll below hides them again and
                ' also whitens their backgrounds.
                FindControl(Me, "N" & i.ToString & "L" & j.ToString).Visible = False
            Next
        Next
        ClearMemo()
        ClearMemoAll()

        Pointer = 0
        Button12.Visible = False
        Button13.Visible = False
        Button14.Visible = False
        Exit Sub

' L0 is reached only through On Error; the Exit Sub above keeps a successful load from falling
' into it.
L0:
        reader.Close()
        MsgBox("問題ファイルに問題ありです")
        ' On Error GoTo 0 turns the handler off before the method ends.
        On Error GoTo 0
    End Sub
    ''' <summary>
    ''' Resets MemoNum and MemoColor for first index 0 to 9 and all 81 cells, hides PictureBox1 to
    ''' PictureBox10 and sets SnapID back to 1; ReadMondai calls it after each load.
    ''' </summary>
    Public Sub ClearMemo()
        Dim i, j As Integer
        For i = 0 To 9
            For j = 1 To 81
                ' The second index is the cell number minus one, so cell 81 uses index 80.
                MemoNum(i, j - 1) = ""
                MemoColor(i, j - 1) = Color.Gray
            Next
        Next
        For j = 1 To 10
            FindControl(Me, "PictureBox" & j.ToString).Visible = False
        Next
        SnapID = 1
    End Sub
    ''' <summary>
    ''' Applies ClearMemoNum to every cell from 1 to 81.
    ''' </summary>
    Public Sub ClearMemoAll()
        Dim i As Integer

        For i = 1 To 81
            ClearMemoNum(i)
        Next
    End Sub

    ''' <summary>
    ''' Hides cell N's nine note labels and returns them to white, which also drops any red mark
    ''' left by CheckOne, so RedLabelIn and IntegrityCheck no longer see it. RedLabelIn and
    ''' CheckNext call it whenever they give a cell a value.
    ''' </summary>
    Public Sub ClearMemoNum(ByVal N As Integer)
        Dim j As Integer
        Dim Note As Control
        For j = 1 To 9
            Note = FindControl(Me, "N" & N.ToString & "L" & j.ToString)

            Note.Visible = False
            Note.BackColor = Color.White
        Next
    End Sub

    ''' <summary>
    ''' Searches hParent's descendants depth-first for a control named stName. A container's
    ''' children are searched before its own name is compared, the first match wins, and Nothing
    ''' comes back when nothing matches. Each call walks the tree from hParent again, and most
    ''' callers here use the result without a Nothing check, so the named control must exist.
    ''' </summary>
    Public Shared Function FindControl(hParent As Control, ByVal stName As String) As Control
        For Each ct As Control In hParent.Controls
            If ct.HasChildren Then
                Dim tempChildCt As Control = FindControl(ct, stName)
                If Not tempChildCt Is Nothing Then
                    Return tempChildCt
                End If
            End If
            If ct.Name = stName Then
                Return ct
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Verifies a finished grid: every row, column and 3x3 block must contain each digit 1 to 9
    ''' exactly once in the cell texts. The first failure sets wrong to 1 and returns. wrong is
    ''' never set to 0 here, so a correct grid leaves the caller's starting value.
    ''' </summary>
    Public Sub AnserCheck(ByRef wrong As Integer)
        Dim i, j, k As Integer

        For i = 1 To 9
            Dim yoko As String
            yoko = ""
            Dim block As String
            block = ""
            ' Row i covers cells i*9-8 to i*9; row 2, for example, is 10 to 18.
            For j = i * 9 - 8 To i * 9

                yoko = yoko & FindControl(Me, "Num" & j.ToString).Text
                ' block collects block i three cells per row; block 5, for example, is 31-33,
                ' 40-42 and 49-51.
                block = block & FindControl(Me, "Num" & (((i - 1) \ 3) * 27 + ((i - 1) Mod 3) * 3 + ((j - i * 9 + 8) \ 3) * 9 + (j - 1) Mod 3 + 1).ToString).Text
            Next
            For k = 1 To 9
                ' The occurrence count is the length lost by removing the digit. '123456789' loses
                ' 1 for '5', but a row with two 5s loses 2, and a blank leaves some digit at 0;
                ' both cases fail.
                If yoko.Length - yoko.Replace(k.ToString, "").Length <> 1 Or block.Length - block.Replace(k.ToString, "").Length <> 1 Then
                    wrong = 1
                    Exit Sub
                End If
            Next
        Next
        'tate
        For j = 1 To 9
            Dim tate As String
            tate = ""
            ' Column j covers j, j+9, ... j+72.
            For i = j To j + 72 Step 9
                tate = tate & FindControl(Me, "Num" & i.ToString).Text
            Next
            For k = 1 To 9
                If tate.Length - tate.Replace(k.ToString, "").Length <> 1 Then
                    wrong = 1
                    Exit Sub
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Each MouseDown handler passes its own cell number to ProcThis; this is the row-major index
    ''' also used in the Num and N...L names. Visual Basic's relaxed delegate conversion lets these
    ''' handlers declare EventArgs for a MouseDown event.
    ''' </summary>
    Private Sub Num1_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num1.MouseDown
        ProcThis(1)
    End Sub
    Private Sub Num2_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num2.MouseDown
        ProcThis(2)
    End Sub
    Private Sub Num3_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num3.MouseDown
        ProcThis(3)
    End Sub
    Private Sub Num4_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num4.MouseDown
        ProcThis(4)
    End Sub
    Private Sub Num5_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num5.MouseDown
        ProcThis(5)
    End Sub
    Private Sub Num6_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num6.MouseDown
        ProcThis(6)
    End Sub
    Private Sub Num7_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num7.MouseDown
        ProcThis(7)
    End Sub
    Private Sub Num8_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num8.MouseDown
        ProcThis(8)
    End Sub
    Private Sub Num9_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num9.MouseDown
        ProcThis(9)
    End Sub
    Private Sub Num10_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num10.MouseDown
        ProcThis(10)
    End Sub
    Private Sub Num11_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num11.MouseDown
        ProcThis(11)
    End Sub
    Private Sub Num12_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num12.MouseDown
        ProcThis(12)
    End Sub
    Private Sub Num13_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num13.MouseDown
        ProcThis(13)
    End Sub
    Private Sub Num14_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num14.MouseDown
        ProcThis(14)
    End Sub
    Private Sub Num15_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num15.MouseDown
        ProcThis(15)
    End Sub
    Private Sub Num16_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num16.MouseDown
        ProcThis(16)
    End Sub
    Private Sub Num17_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num17.MouseDown
        ProcThis(17)
    End Sub
    Private Sub Num18_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num18.MouseDown
        ProcThis(18)
    End Sub
    Private Sub Num19_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num19.MouseDown
        ProcThis(19)
    End Sub
    Private Sub Num20_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num20.MouseDown
        ProcThis(20)
    End Sub
    Private Sub Num21_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num21.MouseDown
        ProcThis(21)
    End Sub
    Private Sub Num22_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num22.MouseDown
        ProcThis(22)
    End Sub
    Private Sub Num23_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num23.MouseDown
        ProcThis(23)
    End Sub
    Private Sub Num24_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num24.MouseDown
        ProcThis(24)
    End Sub
    Private Sub Num25_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num25.MouseDown
        ProcThis(25)
    End Sub
    Private Sub Num26_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num26.MouseDown
        ProcThis(26)
    End Sub
    Private Sub Num27_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num27.MouseDown
        ProcThis(27)
    End Sub
    Private Sub Num28_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num28.MouseDown
        ProcThis(28)
    End Sub
    Private Sub Num29_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num29.MouseDown
        ProcThis(29)
    End Sub
    Private Sub Num30_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num30.MouseDown
        ProcThis(30)
    End Sub
    Private Sub Num31_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num31.MouseDown
        ProcThis(31)
    End Sub
    Private Sub Num32_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num32.MouseDown
        ProcThis(32)
    End Sub
    Private Sub Num33_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num33.MouseDown
        ProcThis(33)
    End Sub
    Private Sub Num34_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num34.MouseDown
        ProcThis(34)
    End Sub
    Private Sub Num35_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num35.MouseDown
        ProcThis(35)
    End Sub
    Private Sub Num36_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num36.MouseDown
        ProcThis(36)
    End Sub
    Private Sub Num37_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num37.MouseDown
        ProcThis(37)
    End Sub
    Private Sub Num38_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num38.MouseDown
        ProcThis(38)
    End Sub
    Private Sub Num39_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num39.MouseDown
        ProcThis(39)
    End Sub
    Private Sub Num40_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num40.MouseDown
        ProcThis(40)
    End Sub
    Private Sub Num41_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num41.MouseDown
        ProcThis(41)
    End Sub
    Private Sub Num42_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num42.MouseDown
        ProcThis(42)
    End Sub
    Private Sub Num43_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num43.MouseDown
        ProcThis(43)
    End Sub
    Private Sub Num44_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num44.MouseDown
        ProcThis(44)
    End Sub
    Private Sub Num45_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num45.MouseDown
        ProcThis(45)
    End Sub
    Private Sub Num46_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num46.MouseDown
        ProcThis(46)
    End Sub
    Private Sub Num47_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num47.MouseDown
        ProcThis(47)
    End Sub
    Private Sub Num48_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num48.MouseDown
        ProcThis(48)
    End Sub
    Private Sub Num49_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num49.MouseDown
        ProcThis(49)
    End Sub
    Private Sub Num50_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num50.MouseDown
        ProcThis(50)
    End Sub
    Private Sub Num51_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num51.MouseDown
        ProcThis(51)
    End Sub
    Private Sub Num52_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num52.MouseDown
        ProcThis(52)
    End Sub
    Private Sub Num53_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num53.MouseDown
        ProcThis(53)
    End Sub
    Private Sub Num54_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num54.MouseDown
        ProcThis(54)
    End Sub
    Private Sub Num55_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num55.MouseDown
        ProcThis(55)
    End Sub
    Private Sub Num56_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num56.MouseDown
        ProcThis(56)
    End Sub
    Private Sub Num57_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num57.MouseDown
        ProcThis(57)
    End Sub
    Private Sub Num58_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num58.MouseDown
        ProcThis(58)
    End Sub
    Private Sub Num59_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num59.MouseDown
        ProcThis(59)
    End Sub
    Private Sub Num60_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num60.MouseDown
        ProcThis(60)
    End Sub
    Private Sub Num61_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num61.MouseDown
        ProcThis(61)
    End Sub
    Private Sub Num62_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num62.MouseDown
        ProcThis(62)
    End Sub
    Private Sub Num63_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num63.MouseDown
        ProcThis(63)
    End Sub
    Private Sub Num64_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num64.MouseDown
        ProcThis(64)
    End Sub
    Private Sub Num65_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num65.MouseDown
        ProcThis(65)
    End Sub
    Private Sub Num66_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num66.MouseDown
        ProcThis(66)
    End Sub
    Private Sub Num67_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num67.MouseDown
        ProcThis(67)
    End Sub
    Private Sub Num68_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num68.MouseDown
        ProcThis(68)
    End Sub
    Private Sub Num69_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num69.MouseDown
        ProcThis(69)
    End Sub
    Private Sub Num70_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num70.MouseDown
        ProcThis(70)
    End Sub
    Private Sub Num71_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num71.MouseDown
        ProcThis(71)
    End Sub
    ''' <summary>
    ''' Num72 ends the eighth row, cells 64 to 72, and like the others passes its own number
    ''' unchanged.
    ''' </summary>
    Private Sub Num72_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num72.MouseDown
        ProcThis(72)
    End Sub

End Class
