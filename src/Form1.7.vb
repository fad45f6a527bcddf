' Handles clicks on the 81 cells of a 9×9 number grid and on the candidate-digit memo labels under
' each cell, and removes candidates with pair, triple and quad eliminations. ProcThis is the click
' path. Depending on HojoLevel, InMode and MemoMode, it swaps between two memo digits, places a
' digit and strikes it from row, column and box memos through MemoUpdate, highlights cells, or
' rebuilds and checks candidates. StrMemo copies the visible memos into the LabelMemo strings. The
' CheckNaked procedures edit those strings by row, by column and, through TempMemo and Blocks, by
' box, and RestrMemo writes them back to the labels. At HojoLevel above 3, ProcThis also steps
' through snapshots by SnapID: it calls BackToSS and KateihoBack when IntegrityCheck reports NG,
' and NoMoreKateiho once SnapID reaches 11.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replays the entry MemoMemoL(SnapID), where part 0 is a cell number and the second character
    ''' of part 1 is a digit. ProcThis calls it right after BackToSS(SnapID - 1). When part 1 is
    ''' three characters long and that digit differs from part 2, the digit is entered into the cell
    ''' by ProcThis in input mode, the cell turns Aqua and Button8 is clicked. Otherwise ProcThis
    ''' simply runs on the cell.
    ''' </summary>
    Public Sub KateihoBack()
        Dim KateP() As String = MemoMemoL(SnapID).Split(",")
        Dim KillSuuji As String = KateP(1).Substring(1, 1)
        Dim KillPosi As Integer = Integer.Parse(KateP(0))
        ' The entry needs at least three comma-separated parts, because And evaluates both
        ' operands and so KateP(2) is read even when part 1 is not three characters long. Part 1
        ' also needs two characters for Substring(1, 1).
        If KateP(1).Length = 3 And KillSuuji <> KateP(2) Then
            InSuuji = KateP(1).Substring(1, 1)
            InMode = 1
            ProcThis(KillPosi)
            FindControl(Me, "Num" & KillPosi.ToString).BackColor = Color.Aqua
            Button8.PerformClick()
        Else
            ProcThis(KillPosi)
        End If
        ' Control then passes to the first cell in order 1 to 81 that holds no number. If every
        ' cell is filled, nothing more happens.
        For i = 1 To 81
            If Not IsNumeric(FindControl(Me, "Num" & i.ToString).Text) Then
                ProcThis(i)
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Flips RevSW between 0 and 1, where any value other than 0 becomes 0, then restarts from the
    ''' first snapshot through BackToSS(1). ProcThis calls it instead of Kateiho once SnapID is 11
    ''' or more.
    ''' </summary>
    Public Sub NoMoreKateiho()
        If RevSW = 0 Then
            RevSW = 1
        Else
            RevSW = 0
        End If
        SnapID = 1
        BackToSS(SnapID)
    End Sub

    ''' <summary>
    ''' Responds to a click on cell N. The branches are tried in order, and each early Exit Sub ends
    ''' the click: a memo swap on a filled cell, a stop when RedLabelIn sets JudgeRed to 1, memo
    ''' placement when MemoMode is 1 and InMode is not, digit entry when InMode is 1, and finally
    ''' highlighting or candidate work chosen by HojoLevel.
    ''' </summary>
    Public Sub ProcThis(N As Integer)
        Dim L As Integer
        Dim C As Integer
        Dim Mx As Integer
        Dim PossiB As String = ""
        Dim JudgeRed As Integer
        Dim PreS As String = ""
        Dim Cell As Control

        Cell = FindControl(Me, "Num" & N.ToString)
        ' PlaySync blocks until the sound finishes, so every click waits for it before the grid
        ' changes. The player is disposed right afterwards.
        Dim sndPlayer As New System.Media.SoundPlayer(My.Resources.Resource1.putting_a_mobile_phone)
        sndPlayer.PlaySync()
        sndPlayer.Dispose()

        ' A filled cell whose memo labels show exactly two digits swaps between them. With memos 3
        ' and 7 shown, a cell showing 3 becomes 7 and any other value becomes 3. MemoUndo runs and
        ' the memos are cleared before the swap.
        If IsNumeric(Cell.Text) Then
            Dim rStr As String = ""
            For i = 1 To 9
                If FindControl(Me, "N" & N.ToString & "L" & i.ToString).Visible Then
                    rStr = rStr & i.ToString
                End If
            Next
            If rStr.Length = 2 Then
                MemoUndo(N)
                ClearMemoNum(N)
                If Cell.Text = rStr.Substring(0, 1) Then
                    Cell.Text = rStr.Substring(1, 1)
                Else
                    Cell.Text = rStr.Substring(0, 1)
                End If
                Exit Sub
            End If
        End If
        ' JudgeRed is reset first, so only a 1 set by this RedLabelIn call ends the click here.
        JudgeRed = 0
        RedLabelIn(JudgeRed)
        If JudgeRed = 1 Then
            Exit Sub
        End If
        ' The fourth output is the box number, named Mx as in CheckZenMasu; it is later handed to
        ' CheckPossibleNumber.
        GetLandC(N, L, C, Mx)
        ' The trimmed cell text is compared with InSuuji below, and it is the digit searched for
        ' when HojoLevel is above 1.
        Dim InSuujiA As String = Cell.Text.Trim
        ' Memo placement applies only when InMode is not 1. The memo labels move to cell N,
        ' highlighting is reset to this cell, and MemoPosi remembers it.
        If InMode = 1 Then
        Else
            If MemoMode = 1 Then
                MemoLabelMove(N)
                ClearColor()
                ChangeBC(N)
                MemoPosi = N
                Exit Sub
            End If
        End If
        ' Digit entry happens only when InSuuji differs from the cell text. A cell drawn in black
        ' takes the digit, or is emptied when InSuuji is "10", loses its memos, and through
        ' MemoUpdate strikes the digit from its row, column and box memos. A cell in any other
        ' colour keeps its text; only LblReset runs, and the click falls through to the
        ' highlighting below.
        If InMode = 1 Then
            If InSuuji <> InSuujiA Then
                If Cell.ForeColor = Color.Black Then
                    ' PreS is still empty at this point, so RecMemoL receives an empty string
                    ' along with the cell number.
                    RecMemoL(N, PreS)
                    MemoUndo(N)
                    ClearMemoNum(N)
                    If InSuuji = "10" Then
                        Cell.Text = ""
                    Else
                        Cell.Text = InSuuji
                        MemoUpdate(N, InSuuji)
                    End If
                    Cell.BackColor = Color.White
                    ' Integer.Parse needs InSuuji to hold an integer, so "10" reaches LblReset as
                    ' 10.
                    LblReset(Integer.Parse(InSuuji))
                    CheckTotal()
                    Exit Sub
                Else
                    LblReset(Integer.Parse(InSuuji))
                End If
            End If
        End If
        ' Lets pending window messages such as repaints be handled before highlighting. Other
        ' events can also run during this call.
        Application.DoEvents()
        ' At HojoLevel 0, clicks paint YellowGreen ranges. A YellowGreen cell is reset to white.
        ' Otherwise the first click stores N in PrevPos, and the second click paints from PrevPos
        ' to N and puts PrevPos back to 0.
        If HojoLevel = 0 Then
            If Cell.BackColor = Color.YellowGreen Then
                Cell.BackColor = Color.White
            Else
                If PrevPos = 0 Then
                    Cell.BackColor = Color.YellowGreen
                    PrevPos = N
                Else
                    Dim bskip As Integer
                    ' Cells fewer than 9 apart are walked one by one; others are walked in steps
                    ' of 9. PrevPos 10 and N 37 paint 10, 19, 28 and 37, while PrevPos 7 and N 3
                    ' paint 7, 6, 5, 4 and 3. With a step of 9, the walk stops at the last cell
                    ' not past N.
                    If Math.Abs(N - PrevPos) < 9 Then
                        If N < PrevPos Then
                            bskip = -1
                        Else
                            bskip = 1
                        End If
                    Else
                        If N < PrevPos Then
                            bskip = -9
                        Else
                            bskip = 9
                        End If
                    End If
                    For i = PrevPos To N Step bskip
                        FindControl(Me, "Num" & i.ToString).BackColor = Color.YellowGreen
                    Next
                    PrevPos = 0
                End If
            End If
        Else
            If IsNumeric(Cell.Text) Then
                ' At HojoLevel 1, clicking a cell that is already yellow clears all highlighting.
                ' A cell with the same digit as the previous click is added to the highlighting,
                ' and a different digit starts over. PreviousSuuji records the digit for the next
                ' click.
                If HojoLevel = 1 Then
                    If Cell.BackColor = Color.Yellow Then
                        ClearColor()
                        Exit Sub
                    Else
                        If Cell.Text.Trim = PreviousSuuji Then
                            ChangeBC(N)
                        Else
                            ClearColor()
                            ChangeBC(N)
                        End If
                    End If
                    PreviousSuuji = Cell.Text.Trim
                End If
                ' Above 1, every cell showing the clicked digit is highlighted, unless the clicked
                ' cell is already yellow, in which case highlighting is only cleared.
                If HojoLevel > 1 Then
                    If Cell.BackColor = Color.Yellow Then
                        ClearColor()
                    Else
                        ClearColor()
                        ' sNum holds cell numbers as strings. Slots 1 to 9 start as "" so
                        ' IsNumeric skips unused ones, and every matching cell is highlighted.
                        Dim sNum(9) As String
                        Dim searchLen As Integer
                        For i As Integer = 1 To 9
                            sNum(i) = ""
                        Next
                        searchLen = 0
                        For i = 1 To 81
                            Cell = FindControl(Me, "Num" & i.ToString)
                            If Cell.Text.Trim = InSuujiA Then
                                searchLen = searchLen + 1
                                ' On Error Resume Next stays active until the On Error GoTo 0
                                ' below, which runs only when HojoLevel is above 2. A tenth match
                                ' would index past slot 9, and that assignment is then skipped
                                ' without an error. The integer i is stored as its string form.
                                On Error Resume Next
                                sNum(searchLen) = i
                            End If
                        Next
                        For i = 1 To 9
                            If IsNumeric(sNum(i)) Then
                                ChangeBC(CInt(sNum(i)))
                            End If
                        Next
                        If HojoLevel > 2 Then
                            CheckNext(InSuujiA)
                            On Error GoTo 0
                        End If
                    End If
                End If
            Else
                ' For an empty cell at HojoLevel 1, a click toggles its memos. Any visible memo
                ' means they are all cleared. Otherwise CheckPossibleNumber fills PossiB from the
                ' cell and its box Mx, and each digit 1 to 9 found in PossiB is shown.
                If HojoLevel = 1 Then
                    For i = 1 To 9
                        If FindControl(Me, "N" & N.ToString & "L" & i.ToString).Visible Then
                            ClearMemoNum(N)
                            Exit Sub
                        End If
                    Next
                    CheckPossibleNumber(N, Mx, PossiB)
                    For i = 1 To 9
                        If PossiB.Contains(i.ToString) Then
                            FindControl(Me, "N" & N.ToString & "L" & i.ToString).Visible = True
                        End If
                    Next
                Else
1:
                    ' Reached first for an empty cell when HojoLevel is neither 0 nor 1, and again
                    ' through GoTo 1. Above 1, CheckZenMasu rebuilds every empty cell's memos; at
                    ' exactly 2 the click ends there.
                    If HojoLevel > 1 Then
                        CheckZenMasu()
                    End If
                    If HojoLevel = 2 Then
                        Exit Sub
                    End If
                    ' When CheckOne returns JudgeOne as 1, Button12 to Button15 are hidden and
                    ' IntegrityCheck runs.
                    Dim JudgeOne As Integer
                    CheckOne(JudgeOne)
                    If JudgeOne = 1 Then
                        Button15.Visible = False
                        Button14.Visible = False
                        Button13.Visible = False
                        Button12.Visible = False
                        Dim CheckNG As String = ""
                        IntegrityCheck(CheckNG)
                        ' On NG with HojoLevel above 3 and SnapID above 1, the grid goes back to
                        ' snapshot SnapID - 1 and KateihoBack replays it. In every other NG case
                        ' the click ends with the buttons still hidden.
                        If CheckNG = "NG" Then
                            If HojoLevel > 3 Then
                                If SnapID > 1 Then
                                    BackToSS(SnapID - 1)
                                    KateihoBack()
                                Else
                                    Exit Sub
                                End If
                            Else
                                Exit Sub
                            End If
                        End If
                    End If
                    RedLabelIn(JudgeRed)
                    ' When no red label is reported and HojoLevel is above 3, Kateiho runs while
                    ' SnapID is below 11. At 11 or more, NoMoreKateiho flips RevSW and restarts
                    ' from snapshot 1.
                    If JudgeRed = 0 And HojoLevel > 3 Then
                        If SnapID < 11 Then
                            Kateiho()
                        Else
                            NoMoreKateiho()
                        End If
                    End If
                    ' The sequence from CheckZenMasu onward repeats each time RedLabelIn sets
                    ' JudgeRed to 1, so the buttons below reappear only after a pass ends with
                    ' JudgeRed at 0. Button15 is not shown again here.
                    If JudgeRed = 1 Then
                        GoTo 1
                    End If
                    Button12.Visible = True
                    Button13.Visible = True
                    Button14.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the memo label for digit InSuuji in every cell of N's row, column and box, cell N
    ''' included. As used here, GetLandC gives row L and column C from 1 to 9 and box Mx. An InSuuji
    ''' outside "1" to "9", such as "10", matches no label and changes nothing.
    ''' </summary>
    Public Sub MemoUpdate(N As Integer, InSuuji As String)
        Dim L As Integer
        Dim C As Integer
        Dim LBx As Integer
        Dim RBx As Integer
        Dim Mx As Integer
        Dim Sx As Integer

        GetLandC(N, L, C, Mx)
        ' Row L covers cells L*9-8 to L*9, so row 3 is cells 19 to 27.
        LBx = L * 9 - 8
        RBx = L * 9
        For k = LBx To RBx
            For j = 1 To 9
                If j.ToString = InSuuji Then
                    FindControl(Me, "N" & k.ToString & "L" & j.ToString).Visible = False
                End If
            Next
        Next
        ' Column C runs from C to C+72 in steps of 9, so column 2 is 2, 11, and so on up to 74.
        RBx = C + 72
        For k = C To RBx Step 9
            For j = 1 To 9
                If j.ToString = InSuuji Then
                    FindControl(Me, "N" & k.ToString & "L" & j.ToString).Visible = False
                End If
            Next
        Next
        ' Sx*3+1 is the top-left cell of box Mx, with boxes counted left to right and top to
        ' bottom. Box 5 gives Sx 10, so its rows are cells 31-33, 40-42 and 49-51. An Mx outside 1
        ' to 9 leaves Sx at 0, which is box 1.
        Select Case Mx
            Case 1
                Sx = 0
            Case 2
                Sx = 1
            Case 3
                Sx = 2
            Case 4
                Sx = 9
            Case 5
                Sx = 10
            Case 6
                Sx = 11
            Case 7
                Sx = 18
            Case 8
                Sx = 19
            Case 9
                Sx = 20
        End Select
        LBx = Sx * 3 + 1
        RBx = Sx * 3 + 3
        For k = LBx To RBx
            For j = 1 To 9
                If j.ToString = InSuuji Then
                    FindControl(Me, "N" & k.ToString & "L" & j.ToString).Visible = False
                End If
            Next
        Next
        ' Each following row of the box starts 9 cells further on.
        LBx = Sx * 3 + 10
        RBx = Sx * 3 + 12
        For k = LBx To RBx
            For J = 1 To 9
                If J.ToString = InSuuji Then
                    FindControl(Me, "N" & k.ToString & "L" & J.ToString).Visible = False
                End If
            Next
        Next
        LBx = Sx * 3 + 19
        RBx = Sx * 3 + 21
        For k = LBx To RBx
            For J = 1 To 9
                If J.ToString = InSuuji Then
                    FindControl(Me, "N" & k.ToString & "L" & J.ToString).Visible = False
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the memos of every cell that holds no number. Shown memos are cleared, then each
    ''' digit in the string CheckPossibleNumber returns for the cell and its box Mx is shown. At
    ''' HojoLevel 2, Button12 to Button15 are made visible afterwards.
    ''' </summary>
    Public Sub CheckZenMasu()
        Dim L As Integer
        Dim C As Integer
        Dim Mx As Integer
        Dim Possi As String = ""
        For j = 1 To 81
            If Not IsNumeric(FindControl(Me, "Num" & j.ToString).Text) Then
                ' ClearMemoNum is called at most once per cell, as soon as one visible memo is
                ' found.
                For ii = 1 To 9
                    If FindControl(Me, "N" & j.ToString & "L" & ii.ToString).Visible Then
                        ClearMemoNum(j)
                        Exit For
                    End If
                Next
                GetLandC(j, L, C, Mx)
                CheckPossibleNumber(j, Mx, Possi)
                For ii = 1 To 9
                    If Possi.Contains(ii.ToString) Then
                        FindControl(Me, "N" & j.ToString & "L" & ii.ToString).Visible = True
                    End If
                Next
            End If
        Next
        If HojoLevel = 2 Then
            Button12.Visible = True
            Button13.Visible = True
            Button14.Visible = True
            Button15.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Snapshots the memos into LabelMemo(1 to 81) for the CheckNaked procedures. Each empty cell
    ''' gets its visible digits in ascending order, such as "147", and a filled cell gets "". Digits
    ''' are never repeated, which the length tests on UniqPlus results rely on, and the fixed order
    ''' lets equal strings stand for equal candidate sets.
    ''' </summary>
    Public Sub StrMemo()
        For i = 1 To 81
            LabelMemo(i) = ""
            If Not (IsNumeric(FindControl(Me, "Num" & i.ToString).Text)) Then
                For j = 1 To 9
                    If FindControl(Me, "N" & i.ToString & "L" & j.ToString).Visible Then
                        LabelMemo(i) &= j.ToString
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes LabelMemo back onto the labels after the eliminations: in each empty cell, the label
    ''' for digit j is shown exactly when j occurs in LabelMemo(i). Filled cells keep their labels,
    ''' and their LabelMemo is reset to "".
    ''' </summary>
    Public Sub RestrMemo()
        For i = 1 To 81
            Dim cont As Control
            If Not (IsNumeric(FindControl(Me, "Num" & i.ToString).Text)) Then
                For j = 1 To 9
                    cont = FindControl(Me, "N" & i.ToString & "L" & j.ToString)
                    If LabelMemo(i).Contains(j.ToString) Then
                        cont.Visible = True
                    Else
                        cont.Visible = False
                    End If
                Next
            Else
                LabelMemo(i) = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' NakedT comes back as 2 when nothing was removed and 1 when a candidate was removed; any
    ''' removal also sets the NakedP and NakedQ fields to 0. Here NakedT is the ByRef parameter, which
    ''' hides the field of the same name.
    ''' </summary>
    Public Sub CheckNakedTriple(ByRef NakedT As Integer)
        Dim strSum As String = ""
        Dim ansList As String = ""
        Dim CX1 As Integer
        Dim CX2 As Integer
        Dim CX3 As Integer

        ' Rows, then columns, then boxes are scanned on the same LabelMemo, so a removal made in a
        ' row pass is already seen by the column and box passes.
        NakedT = 2
        ' In each row, starting from every cell j with one to three candidates, the first later
        ' cell k whose union with j has at most three digits is taken, then the first later cell m
        ' that makes the union exactly three. Those three digits are removed from every other
        ' non-empty cell of the row. For example, "12", "23" and "13" give "123", and a fourth
        ' cell "1245" becomes "45".
        For i = 1 To 73 Step 9
            For j = i To i + 8
                strSum = ""
                ansList = ""
                CX1 = 0
                CX2 = 0
                CX3 = 0
                ' An empty string marks a filled cell, which can never be part of a triple.
                If LabelMemo(j).Length < 4 And LabelMemo(j) <> "" Then
                    For k = j + 1 To i + 8
                        If LabelMemo(k).Length < 4 And LabelMemo(k) <> "" Then
                            UniqPlus(LabelMemo(j), LabelMemo(k), strSum)
                            If strSum.Length < 4 Then
                                CX1 = j
                                CX2 = k
                                Exit For
                            End If
                        End If
                    Next
                    If CX1 <> 0 And CX2 <> 0 Then
                        For m = CX2 + 1 To i + 8
                            If LabelMemo(m).Length < 4 And LabelMemo(m) <> "" Then
                                UniqPlus(strSum, LabelMemo(m), ansList)
                                If ansList.Length = 3 Then
                                    CX3 = m
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                End If
                If CX3 <> 0 Then
                    For n = i To i + 8
                        If LabelMemo(n) <> "" And n <> CX1 And n <> CX2 And n <> CX3 Then
                            ' Cx keeps the old string so that only an actual removal reports 1
                            ' through NakedT.
                            Dim Cx = LabelMemo(n)
                            LabelMemo(n) = LabelMemo(n).Replace(ansList.Substring(0, 1), "")
                            LabelMemo(n) = LabelMemo(n).Replace(ansList.Substring(1, 1), "")
                            LabelMemo(n) = LabelMemo(n).Replace(ansList.Substring(2, 1), "")
                            If Cx <> LabelMemo(n) Then
                                NakedT = 1
                                NakedP = 0
                                NakedQ = 0
                            End If
                        End If
                    Next
                End If
            Next
        Next
        ' The column pass repeats the same search down column i, over cells i, i+9 and so on up to
        ' i+72.
        For i = 1 To 9
            For j = i To i + 72 Step 9
                strSum = ""
                ansList = ""
                CX1 = 0
                CX2 = 0
                CX3 = 0
                If LabelMemo(j).Length < 4 And LabelMemo(j) <> "" Then
                    For k = j + 9 To i + 72 Step 9
                        If LabelMemo(k).Length < 4 And LabelMemo(k) <> "" Then
                            UniqPlus(LabelMemo(j), LabelMemo(k), strSum)
                            If strSum.Length < 4 Then
                                CX1 = j
                                CX2 = k
                                Exit For
                            End If
                        End If
                    Next
                    If CX1 <> 0 And CX2 <> 0 Then
                        For m = CX2 + 9 To i + 72 Step 9
                            If LabelMemo(m).Length < 4 And LabelMemo(m) <> "" Then
                                UniqPlus(strSum, LabelMemo(m), ansList)
                                If ansList.Length = 3 Then
                                    CX3 = m
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                End If
                If CX3 <> 0 Then
                    For n = i To i + 72 Step 9
                        If LabelMemo(n) <> "" And n <> CX1 And n <> CX2 And n <> CX3 Then
                            Dim Cx = LabelMemo(n)
                            LabelMemo(n) = LabelMemo(n).Replace(ansList.Substring(0, 1), "")
                            LabelMemo(n) = LabelMemo(n).Replace(ansList.Substring(1, 1), "")
                            LabelMemo(n) = LabelMemo(n).Replace(ansList.Substring(2, 1), "")
                            If Cx <> LabelMemo(n) Then
                                NakedT = 1
                                NakedP = 0
                                NakedQ = 0
                            End If
                        End If
                    Next
                End If
            Next
        Next
        ' Each box is copied into TempMemo(1 to 9) in the order Blocks(i) lists its cells, handled
        ' by BlockTripleProc, and copied back in the same order, so slot s always maps to the s-th
        ' cell of Blocks(i).
        For i = 0 To 8
            Dim Sstr As Integer = 0
            For Each index As Integer In Blocks(i)
                Sstr = Sstr + 1
                TempMemo(Sstr) = LabelMemo(index)
            Next
            BlockTripleProc(NakedT)
            Sstr = 0
            For Each index As Integer In Blocks(i)
                Sstr = Sstr + 1
                LabelMemo(index) = TempMemo(Sstr)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Follows the pattern of CheckNakedTriple with four cells. From each cell with one to four
    ''' candidates, the first later cells k and m that keep the union at four digits or fewer are
    ''' taken, then the first n that makes it exactly four, and those digits are removed from the
    ''' rest of the unit. For example, "12", "34", "13" and "24" give "1234", so "1256" becomes
    ''' "56". The parameter NakedQ returns 2 when nothing changed and 1 after a removal, which also
    ''' sets NakedP and NakedT to 0.
    ''' </summary>
    Public Sub CheckNakedQuad(ByRef NakedQ As Integer)
        Dim strsum As String = ""
        Dim ansList As String = ""
        Dim BanList As String = ""
        Dim CX1 As Integer
        Dim CX2 As Integer
        Dim CX3 As Integer
        Dim CX4 As Integer

        NakedQ = 2
        For i = 1 To 73 Step 9
            For j = i To i + 8
                strsum = ""
                ansList = ""
                BanList = ""
                CX1 = 0
                CX2 = 0
                CX3 = 0
                CX4 = 0
                If LabelMemo(j).Length < 5 And LabelMemo(j) <> "" Then
                    For k = j + 1 To i + 8
                        If LabelMemo(k).Length < 5 And LabelMemo(k) <> "" Then
                            UniqPlus(LabelMemo(j), LabelMemo(k), strsum)
                            If strsum.Length < 5 Then
                                CX1 = j
                                CX2 = k
                                Exit For
                            End If
                        End If
                    Next
                    If CX1 <> 0 And CX2 <> 0 Then
                        For m = CX2 + 1 To i + 8
                            If LabelMemo(m).Length < 5 And LabelMemo(m) <> "" Then
                                UniqPlus(strsum, LabelMemo(m), ansList)
                                If ansList.Length < 5 Then
                                    CX3 = m
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                    If CX1 <> 0 And CX2 <> 0 And CX3 <> 0 Then
                        For n = CX3 + 1 To i + 8
                            If LabelMemo(n).Length < 5 And LabelMemo(n) <> "" Then
                                UniqPlus(ansList, LabelMemo(n), BanList)
                                If BanList.Length = 4 Then
                                    CX4 = n
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                End If
                ' BanList holds the four digits in the order they were first seen, and each one is
                ' stripped with Replace.
                If CX4 <> 0 Then
                    For jj = i To i + 8
                        If LabelMemo(jj) <> "" And jj <> CX1 And jj <> CX2 And jj <> CX3 And jj <> CX4 Then
                            Dim Cx = LabelMemo(jj)
                            LabelMemo(jj) = LabelMemo(jj).Replace(BanList.Substring(0, 1), "")
                            LabelMemo(jj) = LabelMemo(jj).Replace(BanList.Substring(1, 1), "")
                            LabelMemo(jj) = LabelMemo(jj).Replace(BanList.Substring(2, 1), "")
                            LabelMemo(jj) = LabelMemo(jj).Replace(BanList.Substring(3, 1), "")
                            If Cx <> LabelMemo(jj) Then
                                NakedQ = 1
                                NakedP = 0
                                NakedT = 0
                            End If
                        End If
                    Next
                End If
            Next
        Next
        ' The column pass walks cells i, i+9 and so on up to i+72, with each partner lying below
        ' the previous one.
        For i = 1 To 9
            For j = i To i + 72 Step 9
                strsum = ""
                ansList = ""
                BanList = ""
                CX1 = 0
                CX2 = 0
                CX3 = 0
                CX4 = 0
                If LabelMemo(j).Length < 5 And LabelMemo(j) <> "" Then
                    For k = j + 9 To i + 72 Step 9
                        If LabelMemo(k).Length < 5 And LabelMemo(k) <> "" Then
                            UniqPlus(LabelMemo(j), LabelMemo(k), strsum)
                            If strsum.Length < 5 Then
                                CX1 = j
                                CX2 = k
                                Exit For
                            End If
                        End If
                    Next
                    If CX1 <> 0 And CX2 <> 0 Then
                        For m = CX2 + 9 To i + 72 Step 9
                            If LabelMemo(m).Length < 5 And LabelMemo(m) <> "" Then
                                UniqPlus(strsum, LabelMemo(m), ansList)
                                If ansList.Length < 5 Then
                                    CX3 = m
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                    If CX1 <> 0 And CX2 <> 0 And CX3 <> 0 Then
                        For n = CX3 + 9 To i + 72 Step 9
                            If LabelMemo(n).Length < 5 And LabelMemo(n) <> "" Then
                                UniqPlus(ansList, LabelMemo(n), BanList)
                                If BanList.Length = 4 Then
                                    CX4 = n
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                End If
                If CX4 <> 0 Then
                    For jj = i To i + 72 Step 9
                        If LabelMemo(jj) <> "" And jj <> CX1 And jj <> CX2 And jj <> CX3 And jj <> CX4 Then
                            Dim Cx = LabelMemo(jj)
                            LabelMemo(jj) = LabelMemo(jj).Replace(BanList.Substring(0, 1), "")
                            LabelMemo(jj) = LabelMemo(jj).Replace(BanList.Substring(1, 1), "")
                            LabelMemo(jj) = LabelMemo(jj).Replace(BanList.Substring(2, 1), "")
                            LabelMemo(jj) = LabelMemo(jj).Replace(BanList.Substring(3, 1), "")
                            If Cx <> LabelMemo(jj) Then
                                NakedQ = 1
                                NakedT = 0
                                NakedP = 0
                            End If
                        End If
                    Next
                End If
            Next
        Next
        ' Boxes go through TempMemo and BlockQuadProc with the same copy-in and copy-back order as
        ' the triple search.
        For i = 0 To 8
            Dim Sstr As Integer = 0
            For Each index As Integer In Blocks(i)
                Sstr = Sstr + 1
                TempMemo(Sstr) = LabelMemo(index)
            Next
            BlockQuadProc(NakedQ)
            Sstr = 0
            For Each index As Integer In Blocks(i)
                Sstr = Sstr + 1
                LabelMemo(index) = TempMemo(Sstr)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Returns Str1 followed by each character of Str2 that Str1 lacks, and leaves the same string
    ''' in Str3, which is what the callers read. For example, "13" and "235" give "1325". The length
    ''' equals the number of distinct digits only when neither input repeats a character, which
    ''' holds for LabelMemo strings.
    ''' </summary>
    Public Shared Function UniqPlus(Str1 As String, Str2 As String, ByRef Str3 As String)
        Str3 = ""
        For i = 0 To Str2.Length - 1
            If Not Str1.Contains(Str2.Substring(i, 1)) Then
                Str3 = Str3 & Str2.Substring(i, 1)
            End If
        Next
        Str3 = Str1 & Str3
        Return Str3
    End Function

    ''' <summary>
    ''' A cell with exactly two candidates and the first later cell in the same row or column with
    ''' the identical string form a pair. Both digits are removed from every other cell of that
    ''' unit, so "37" twice in a row turns a third cell "357" into "5". NakedP returns 2 if nothing
    ''' changed and 1 after a removal, which also sets the fields NakedT and NakedQ to 0.
    ''' </summary>
    Public Sub CheckNakedPair(ByRef NakedP As Integer)
        NakedP = 2
        For i = 1 To 73 Step 9
            For j = i To i + 8
                If LabelMemo(j).Length = 2 Then
                    For k = j + 1 To i + 8
                        ' Plain string equality works because StrMemo writes digits in ascending
                        ' order and Replace keeps the order of the digits that remain.
                        If LabelMemo(j) = LabelMemo(k) Then
                            For jj = i To i + 8
                                If jj <> j And jj <> k Then
                                    Dim Cx = LabelMemo(jj)
                                    LabelMemo(jj) = LabelMemo(jj).Replace(LabelMemo(j).Substring(0, 1), "")
                                    LabelMemo(jj) = LabelMemo(jj).Replace(LabelMemo(j).Substring(1, 1), "")
                                    If Cx <> LabelMemo(jj) Then
                                        NakedP = 1
                                        NakedT = 0
                                        NakedQ = 0
                                    End If
                                End If
                            Next
                            ' Exit For keeps only the first partner k found for each j.
                            Exit For
                        End If
                    Next
                End If
            Next
        Next
        ' Here j runs i, i+9 and so on up to 81, which covers the same cells as an end of i+72,
        ' and every partner k lies below j.
        For i = 1 To 9
            For j = i To 81 Step 9
                If LabelMemo(j).Length = 2 Then
                    For k = j + 9 To i + 72 Step 9
                        If LabelMemo(j) = LabelMemo(k) Then
                            For jj = i To i + 72 Step 9
                                If jj <> j And jj <> k Then
                                    Dim Cx = LabelMemo(jj)
                                    LabelMemo(jj) = LabelMemo(jj).Replace(LabelMemo(j).Substring(0, 1), "")
                                    LabelMemo(jj) = LabelMemo(jj).Replace(LabelMemo(j).Substring(1, 1), "")
                                    If Cx <> LabelMemo(jj) Then
                                        NakedP = 1
                                        NakedT = 0
                                        NakedQ = 0
                                    End If
                                End If
                            Next
                            Exit For
                        End If
                    Next
                End If
            Next
        Next
        ' Boxes are handled by BlockPairProc through TempMemo, copied in and back in the order of
        ' Blocks(i).
        For i = 0 To 8
            Dim Sstr As Integer = 0
            For Each index As Integer In Blocks(i)
                Sstr = Sstr + 1
                TempMemo(Sstr) = LabelMemo(index)
            Next
            BlockPairProc(NakedP)
            Sstr = 0
            For Each index As Integer In Blocks(i)
                Sstr = Sstr + 1
                LabelMemo(index) = TempMemo(Sstr)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Applies pair elimination inside one box held in TempMemo(1 to 9): a two-digit string and the
    ''' first later identical string remove both digits from the other seven slots. A removal sets
    ''' the parameter NakedP to 1 and the fields NakedT and NakedQ to 0. NakedP is never set to 2
    ''' here, so the caller's value stands when nothing changes.
    ''' </summary>
    Public Sub BlockPairProc(ByRef NakedP As Integer)
        ' i stops at 8 because its partner j must come after it.
        For i = 1 To 8
            If TempMemo(i).Length = 2 Then
                For j = i + 1 To 9
                    If TempMemo(i) = TempMemo(j) Then
                        For jj = 1 To 9
                            If jj <> i And jj <> j Then
                                Dim Cx = TempMemo(jj)
                                TempMemo(jj) = TempMemo(jj).Replace(TempMemo(i).Substring(0, 1), "")
                                TempMemo(jj) = TempMemo(jj).Replace(TempMemo(i).Substring(1, 1), "")
                                If Cx <> TempMemo(jj) Then
                                    NakedP = 1
                                    NakedT = 0
                                    NakedQ = 0
                                End If
                            End If
                        Next jj
                        Exit For
                    End If
                Next j
            End If
        Next i
    End Sub
End Class
