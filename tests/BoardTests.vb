''' <summary>One test for each job of the main window, driven as a player drives it.</summary>
Public Class BoardTests
    <Fact>
    Public Sub OpeningAPuzzleFilePutsItsGivensOnTheBoard()
        Dim f As Form1 = Opened(Puzzle)
        ' Board shows empty cells as ".", so the puzzle rows joined without breaks equal the
        ' expected board.
        Assert.Equal(Puzzle.Replace(vbCrLf, ""), Board(f))
        ' Given 5 in cell 1 is Blue; empty cell 3 stays Black.
        Assert.Equal(Color.Blue, Cell(f, 1).ForeColor)
        Assert.Equal(Color.Black, Cell(f, 3).ForeColor)
        Assert.Equal("Numpre1.txt", f.labelMondai.Text)
        Assert.True(f.labelMondai.Visible)

        ' Comma form of the same rows: "53..7...." becomes "5,3,,,7,,,,".
        Dim commas As String = String.Join(vbCrLf, Puzzle.Split({vbCrLf}, StringSplitOptions.None).
            Select(Function(row) String.Join(",", row.Select(Function(c) If(c = "."c, "", c.ToString)))))
        Assert.Equal(Board(f), Board(Opened(commas)))

        Dim bad As Form1 = NewBoard()
        ' A file holding only "12" brings exactly this one message.
        Assert.Equal({"問題ファイルに問題ありです"}, Answering(Sub() bad.Button1.PerformClick(), path:=PuzzleFile("12")))
    End Sub

    <Fact>
    Public Sub PlacingADigitStrikesItsNotesAndTheBlankPickerErases()
        Dim f As Form1 = Opened(Puzzle)
        ' Hint level 1: pressing an empty cell shows its candidates as notes.
        f.Button5.PerformClick()
        For Each n As Integer In {3, 6, 12, 24}
            Press(Cell(f, n))
        Next
        ' Placing 4 in cell 3 strikes 4 from cell 6 (row) and cell 12 (box); cell 24 is no peer of
        ' cell 3 and keeps its 4.
        Place(f, 4, 3)
        Assert.Equal("4", Cell(f, 3).Text)
        Assert.Equal("", Notes(f, 3))
        Assert.Equal("268", Notes(f, 6))
        Assert.Equal("27", Notes(f, 12))
        Assert.Equal("24", Notes(f, 24))

        ' Cell 1 is a given, so it keeps its 5.
        Place(f, 2, 1)
        Assert.Equal("5", Cell(f, 1).Text)
        Place(f, 10, 3)
        Assert.Equal("", Cell(f, 3).Text)

        ' After a second press on picker 4 the cell press places nothing.
        Press(f.Label4)
        Press(f.Label4)
        Press(Cell(f, 3))
        Assert.Equal("", Cell(f, 3).Text)

        ' Cells 1 and 2 blank: placing 5 completes the nine 5s, hiding picker 5 while picker 3
        ' stays.
        Dim g As Form1 = Opened(Rows(".." & Solution.Substring(2)))
        Place(g, 5, 1)
        Assert.False(g.Label5.Visible)
        Assert.True(g.Label3.Visible)
        Place(g, 10, 1)
        Assert.True(g.Label5.Visible)
    End Sub

    <Fact>
    Public Sub CheckingTheAnswerByButtonAndOnTheLastCell()
        Dim f As Form1 = Opened(Puzzle)
        Assert.Equal({"Wrong"}, Answering(Sub() f.Button2.PerformClick()))

        Dim g As Form1 = Opened(Rows("." & Solution.Substring(1)))
        ' Filling the last cell correctly reports success unasked and paints cell 81 OrangeRed.
        Assert.Equal({"正解"}, Answering(Sub() Place(g, 5, 1)))
        Assert.Equal(Color.OrangeRed, Cell(g, 81).BackColor)
        Assert.Equal({"正解"}, Answering(Sub() g.Button2.PerformClick()))

        ' Cells 1 and 2 hold the solution's 5 and 3 swapped, so the full board is wrong.
        Dim swapped As Form1 = Opened(Rows("35." & Solution.Substring(3)))
        Assert.Equal({"Wrong"}, Answering(Sub() Place(swapped, 4, 3)))
        Assert.NotEqual(Color.OrangeRed, Cell(swapped, 81).BackColor)
    End Sub

    <Fact>
    Public Sub MemoModeTogglesTheNotesOfTheChosenCell()
        Dim f As Form1 = Opened(Puzzle)
        f.Button6.PerformClick()
        Assert.Equal(New Rectangle(196, 516, 16, 16), f.Label5.Bounds)
        Press(Cell(f, 11))
        Assert.Equal(New Point(82, 97), f.Label5.Location)
        ' In memo mode picker 5 toggles note 5 on the chosen cell 11.
        Press(f.Label5)
        Assert.Equal("5", Notes(f, 11))
        Press(f.Label5)
        Assert.Equal("", Notes(f, 11))
        Press(f.Label5)

        ' Leaving memo mode restores the picker but keeps the note until Button16 clears it.
        f.Button4.PerformClick()
        Assert.Equal(New Rectangle(24 + 4 * 41, 498, 35, 39), f.Label5.Bounds)
        Assert.Equal("5", Notes(f, 11))
        f.Button16.PerformClick()
        Assert.Equal("", Notes(f, 11))
    End Sub

    <Fact>
    Public Sub SnapshotsKeepTheBoardAndAPictureBringsItBack()
        Dim f As Form1 = Opened(Puzzle)
        Place(f, 4, 3)
        f.Button8.PerformClick()
        Place(f, 6, 4)
        f.Button8.PerformClick()
        Place(f, 8, 6)
        f.Button8.PerformClick()
        Assert.True(f.PictureBox3.Visible)
        Assert.False(f.PictureBox4.Visible)
        Place(f, 2, 24)

        ' The newest picture restores without asking and then hides.
        Assert.Empty(Answering(Sub() ClickOn(f.PictureBox3)))
        Assert.Equal("", Cell(f, 24).Text)
        Assert.Equal("8", Cell(f, 6).Text)
        Assert.False(f.PictureBox3.Visible)

        ' An older picture asks first; No keeps the board.
        Assert.Single(Answering(Sub() ClickOn(f.PictureBox1), yes:=False))
        Assert.Equal("8", Cell(f, 6).Text)
        Assert.Single(Answering(Sub() ClickOn(f.PictureBox1)))
        Assert.Equal("4", Cell(f, 3).Text)
        Assert.Equal("", Cell(f, 4).Text)

        ' Eleven more snapshots leave SnapID at 11 and the board still takes digits.
        For i As Integer = 1 To 11
            f.Button8.PerformClick()
        Next
        Assert.True(f.PictureBox10.Visible)
        Assert.Equal(11, f.SnapID)
        Place(f, 6, 4)
        Assert.Equal("6", Cell(f, 4).Text)
    End Sub

    <Fact>
    Public Sub UndoPutsBackTheLastChangedCells()
        Dim f As Form1 = Opened(Puzzle)
        f.Button9.PerformClick()
        Assert.Equal(Puzzle.Replace(vbCrLf, ""), Board(f))
        Place(f, 4, 3)
        Place(f, 6, 4)
        ' Undo takes placements back newest first.
        f.Button9.PerformClick()
        Assert.Equal("", Cell(f, 4).Text)
        Assert.Equal("4", Cell(f, 3).Text)
        f.Button9.PerformClick()
        Assert.Equal("", Cell(f, 3).Text)

        Place(f, 4, 3)
        f.Button8.PerformClick()
        Place(f, 6, 4)
        f.Button8.PerformClick()
        Place(f, 8, 6)
        ' Undo history survives restoring PictureBox2.
        ClickOn(f.PictureBox2)
        f.Button9.PerformClick()
        Assert.Equal("", Cell(f, 4).Text)
        Assert.Equal("4", Cell(f, 3).Text)
        f.Button9.PerformClick()
        Assert.Equal("", Cell(f, 3).Text)
    End Sub

    <Fact>
    Public Sub ResetAsksThenReloadsThePuzzleFileOrForm2sPuzzle()
        Dim f As Form1 = Opened(Puzzle)
        Place(f, 4, 3)
        ' Reset asks once; No keeps the placed 4.
        Assert.Single(Answering(Sub() f.Button10.PerformClick(), yes:=False))
        Assert.Equal("4", Cell(f, 3).Text)
        Answering(Sub() f.Button10.PerformClick())
        Assert.Equal(Puzzle.Replace(vbCrLf, ""), Board(f))

        ' A puzzle typed into Form2 has no file, yet reset restores it.
        Dim g As Form1 = NewBoard()
        g.Button3.PerformClick()
        numpre.My.MyProject.Forms.Form2.TextBox1.Text = Puzzle
        numpre.My.MyProject.Forms.Form2.Button1.PerformClick()
        Place(g, 4, 3)
        Answering(Sub() g.Button10.PerformClick())
        Assert.Equal(Puzzle.Replace(vbCrLf, ""), Board(g))
    End Sub

    <Fact>
    Public Sub ClearAllColorClearsThePaintedRun()
        Dim f As Form1 = Opened(Puzzle)
        ' Two presses at level 0 paint the straight run between cells 3 and 6; Button11 whitens
        ' it.
        Press(Cell(f, 3))
        Press(Cell(f, 6))
        Assert.Equal(Color.YellowGreen, Cell(f, 4).BackColor)
        f.Button11.PerformClick()
        For Each n As Integer In {3, 4, 6}
            Assert.Equal(Color.White, Cell(f, n).BackColor)
        Next
    End Sub
End Class
