''' <summary>The hint levels and the candidate rules they rest on.</summary>
Public Class HintTests
    <Fact>
    Public Sub TheHintLevelsPaintLightAndFillCandidates()
        Dim f As Form1 = Opened(Puzzle)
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
        Press(Cell(f, 3))
        Assert.Equal("124", Notes(f, 3))
        Press(Cell(f, 3))
        Assert.Equal("", Notes(f, 3))

        f.Button5.PerformClick()
        Assert.True(f.Button12.Visible And f.Button13.Visible And f.Button14.Visible And f.Button15.Visible)
        Press(Cell(f, 3))
        Assert.Equal("124", Notes(f, 3))
        Assert.Equal("2468", Notes(f, 6))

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
        For i As Integer = 1 To 3
            f.Button5.PerformClick()
        Next
        Assert.Equal({"正解"}, Answering(Sub() Press(Cell(f, 3))))
        Assert.Equal(Solution, Board(f))
    End Sub

    <Fact>
    Public Sub LevelFourGuessesWithSnapshotsWhereSinglesRunOut()
        Dim hard As String = "1....7.9..3..2...8..96..5....53..9...1..8...26....4...3......1..4......7..7...3.."
        Dim f As Form1 = Opened(Rows(hard))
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
        SetNotes(f, 1, "12")
        SetNotes(f, 2, "12")
        SetNotes(f, 3, "123")
        f.Button12.PerformClick()
        Assert.Equal("3", Notes(f, 3))
        Assert.Equal(Color.Red, Note(f, 3, 3).BackColor)
        Assert.False(f.Button12.Visible Or f.Button13.Visible Or f.Button14.Visible Or f.Button15.Visible)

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
        SetNotes(h, 41, "")
        Dim said As List(Of String) = Answering(Sub() h.Button15.PerformClick())
        Assert.Equal({"Box 41 label表示数=0 赤 Label=0", "NG"}, said)
    End Sub
End Class
