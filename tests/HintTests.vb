''' <summary>The hint levels and the candidate rules they rest on.</summary>
Public Class HintTests
    <Fact>
    Public Sub TheHintLevelsPaintLightAndFillCandidates()
        Dim f As Form1 = Opened(Puzzle)
        ' Two presses at level 0 paint the run between them: 10 to 13 in row 2, then 5 to 32 down
        ' column 5.
        Press(Cell(f, 10))
        Press(Cell(f, 13))
        Press(Cell(f, 5))
        Press(Cell(f, 32))
        For Each n As Integer In {10, 11, 12, 13, 5, 14, 23, 32}
            Assert.Equal(Color.YellowGreen, Cell(f, n).BackColor)
        Next
        Assert.Equal(Color.White, Cell(f, 41).BackColor)

        f.Button5.PerformClick()
        Assert.Equal("補助レベル 1", f.Label11.Text)
        Press(Cell(f, 1))
        Assert.Equal(Color.Yellow, Cell(f, 1).BackColor)
        For Each n As Integer In {9, 19, 11}
            Assert.Equal(Color.YellowGreen, Cell(f, n).BackColor)
        Next
        Assert.Equal(Color.White, Cell(f, 41).BackColor)
        ' Cell 3: row 1 holds 5, 3, 7, column 3 holds 8, box 1 adds 6, 9, leaving 1, 2, 4.
        Press(Cell(f, 3))
        Assert.Equal("124", Notes(f, 3))
        Press(Cell(f, 3))
        Assert.Equal("", Notes(f, 3))

        ' Pressing cell 3 at level 2 fills cell 6 too: row 1, column 6 and box 2 leave 2, 4, 6, 8.
        f.Button5.PerformClick()
        Assert.True(f.Button12.Visible And f.Button13.Visible And f.Button14.Visible And f.Button15.Visible)
        Press(Cell(f, 3))
        Assert.Equal("124", Notes(f, 3))
        Assert.Equal("2468", Notes(f, 6))
        ' Pressing the 5 in cell 1 at level 2 yellows nine cells, one per 5 on this board.
        Dim nines As Form1 = Opened(Rows("5." & Solution.Substring(2)))
        nines.Button5.PerformClick()
        nines.Button5.PerformClick()
        Press(Cell(nines, 1))
        Assert.Equal(9, Enumerable.Range(1, 81).Count(Function(n) Cell(nines, n).BackColor = Color.Yellow))

        f.Button5.PerformClick()
        Assert.Equal("補助レベル 3", f.Label11.Text)
        Assert.False(f.Button12.Visible Or f.Button15.Visible)
        f.Button5.PerformClick()
        Assert.False(f.Button6.Visible)
        f.Button5.PerformClick()
        Assert.Equal("補助レベル 0", f.Label11.Text)
        Assert.True(f.Button6.Visible)
    End Sub

    <Fact>
    Public Sub LevelThreePlacesForcedDigitsAndSinglesUntilTheBoardIsSolved()
        Dim f As Form1 = Opened(Puzzle)
        ' Level 3: pressing cell 1 places a forced 5 in cell 25, shown Red.
        For i As Integer = 1 To 3
            f.Button5.PerformClick()
        Next
        Press(Cell(f, 1))
        Assert.Equal("5", Cell(f, 25).Text)
        Assert.Equal(Color.Red, Cell(f, 25).BackColor)
        Assert.Equal({"正解"}, Answering(Sub() Press(Cell(f, 3))))
        Assert.Equal(Solution, Board(f))

        Dim dots As String = New String("."c, 54)
        ' Each board leaves 1 the only fit for one cell, by row, column and box in turn, yet
        ' CheckNext("9") places nothing.
        For Each held As String In {".23456789.................." & dots,
                                    ".........2........3........4........5........6........7........8........9........",
                                    "923.......45......678......" & dots}
            Dim g As Form1 = Opened(Rows(held))
            g.CheckNext("9")
            Assert.Equal(held, Board(g))
        Next
    End Sub

    <Fact>
    Public Sub LevelFourGuessesWithSnapshotsWhereSinglesRunOut()
        Dim hard As String = "1....7.9..3..2...8..96..5....53..9...1..8...26....4...3......1..4......7..7...3.."
        Dim f As Form1 = Opened(Rows(hard))
        ' Four presses reach level 4, where one press solves this board.
        For i As Integer = 1 To 4
            f.Button5.PerformClick()
        Next
        Assert.Equal({"正解"}, Answering(Sub() Press(Cell(f, 2))))
        Assert.Equal("162857493534129678789643521475312986913586742628794135356478219241935867897261354", Board(f))
        Assert.True(f.PictureBox1.Visible)
    End Sub

    <Fact>
    Public Sub TheCheckButtonsStrikeAndMarkCandidates()
        Dim f As Form1 = NewBoard()
        f.Button5.PerformClick()
        f.Button5.PerformClick()
        ' The pair 1, 2 in cells 1 and 2 leaves cell 3 only 3, marked Red, and Button12 then hides
        ' all four buttons.
        SetNotes(f, 1, "12")
        SetNotes(f, 2, "12")
        SetNotes(f, 3, "123")
        f.Button12.PerformClick()
        Assert.Equal("3", Notes(f, 3))
        Assert.Equal(Color.Red, Note(f, 3, 3).BackColor)
        Assert.False(f.Button12.Visible Or f.Button13.Visible Or f.Button14.Visible Or f.Button15.Visible)

        ' On an empty board, Button12, 13 and 14 in turn leave only Button15 showing.
        Dim e As Form1 = NewBoard()
        e.Button5.PerformClick()
        e.Button5.PerformClick()
        e.Button12.PerformClick()
        e.Button13.PerformClick()
        Assert.True(e.Button14.Visible)
        e.Button14.PerformClick()
        Assert.False(e.Button12.Visible Or e.Button13.Visible Or e.Button14.Visible)
        Assert.True(e.Button15.Visible)

        ' Cell 41's row, column and box hold every digit but 5, so Button15 marks note 5 Red
        ' silently.
        Dim g As Form1 = Opened(Puzzle)
        g.Button5.PerformClick()
        g.Button5.PerformClick()
        Press(Cell(g, 3))
        Assert.Empty(Answering(Sub() g.Button15.PerformClick()))
        Assert.Equal(Color.Red, Note(g, 41, 5).BackColor)

        Dim h As Form1 = Opened(Puzzle)
        h.Button5.PerformClick()
        h.Button5.PerformClick()
        Press(Cell(h, 3))
        ' With cell 41's notes all hidden, Button15 reports two messages, the last "NG".
        SetNotes(h, 41, "")
        Dim said As List(Of String) = Answering(Sub() h.Button15.PerformClick())
        Assert.Equal({"Box 41 label表示数=0 赤 Label=0", "NG"}, said)
    End Sub

    ''' <summary>An empty board whose candidate strings are set cell by cell, as StrMemo leaves them.</summary>
    Private Shared Function Candidates(ParamArray cells() As Object) As Form1
        ' Arguments pair cell and candidates: (37, "12") sets LabelMemo(37) to "12" over what
        ' StrMemo leaves.
        Dim f As Form1 = NewBoard()
        f.StrMemo()
        For i As Integer = 0 To cells.Length - 1 Step 2
            f.LabelMemo(CInt(cells(i))) = CStr(cells(i + 1))
        Next
        Return f
    End Function

    <Fact>
    Public Sub ANakedPairStrikesItsDigitsFromTheRestOfItsRowColumnAndBox()
        ' Pairs in row 5, column 5 and box 9 strike their digits from cells 45, 50 and 71 but not
        ' from themselves.
        Dim f As Form1 = Candidates(37, "12", 38, "12", 45, "129", 5, "34", 77, "34", 50, "345", 61, "67", 81, "67", 71, "678")
        f.CheckNakedPair(f.NakedP)
        Assert.Equal({"9", "5", "8"}, {f.LabelMemo(45), f.LabelMemo(50), f.LabelMemo(71)})
        Assert.Equal({"12", "34", "67"}, {f.LabelMemo(38), f.LabelMemo(77), f.LabelMemo(81)})
        Assert.Equal(1, f.NakedP)
        ' NakedP is passed in and read back: 1 after one call, 2 after another.
        f.CheckNakedPair(f.NakedP)
        Assert.Equal(2, f.NakedP)
    End Sub

    <Fact>
    Public Sub ANakedTripleStrikesItsDigitsFromTheRestOfItsRowColumnAndBox()
        ' Triple 37-39 covers 1, 2, 3 in row 5, leaving 4 in cell 45; NakedQ drops from 2 to 0.
        Dim f As Form1 = Candidates(37, "12", 38, "23", 39, "13", 45, "1234")
        f.NakedQ = 2
        f.CheckNakedTriple(f.NakedT)
        Assert.Equal("4", f.LabelMemo(45))
        Assert.Equal(0, f.NakedQ)

        ' Column 5: cells 5, 14, 23 cover 4, 5, 6, leaving 7 in cell 77.
        Dim g As Form1 = Candidates(5, "45", 14, "56", 23, "46", 77, "4567")
        g.NakedQ = 2
        g.CheckNakedTriple(g.NakedT)
        Assert.Equal("7", g.LabelMemo(77))
        Assert.Equal(0, g.NakedQ)

        ' Box 9: cells 61, 71, 81 cover 7, 8, 9, leaving 6 in cell 63.
        Dim h As Form1 = Candidates(61, "78", 71, "89", 81, "79", 63, "6789")
        h.CheckNakedTriple(h.NakedT)
        Assert.Equal("6", h.LabelMemo(63))
        Assert.Equal(1, h.NakedT)
    End Sub

    <Fact>
    Public Sub ANakedQuadStrikesItsDigitsFromTheRestOfItsRowColumnAndBox()
        ' Quads covering 1-4 in row 5, 5-8 in column 5 and 1-4 in box 9 leave 5, 9 and 9 in cells
        ' 45, 77 and 81.
        Dim f As Form1 = Candidates(37, "12", 38, "23", 39, "34", 40, "14", 45, "12345",
                                    5, "56", 14, "67", 23, "78", 32, "58", 77, "56789",
                                    61, "12", 62, "23", 70, "34", 80, "14", 81, "12349")
        f.CheckNakedQuad(f.NakedQ)
        Assert.Equal({"5", "9", "9"}, {f.LabelMemo(45), f.LabelMemo(77), f.LabelMemo(81)})
        Assert.Equal("12", f.LabelMemo(61))
        Assert.Equal(1, f.NakedQ)
    End Sub
End Class
