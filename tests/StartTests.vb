''' <summary>
''' Runs the program's real startup and checks the two routes a puzzle takes from Form2: straight
''' onto Form1's board, and into a saved file that reads back the same. The tests work on the
''' default form instances and answer dialogs through timers.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub TheProgramsStartOpensForm1AsItsMainWindow()
        ' Clearing the default Form1 lets the run create a fresh one to compare against the main
        ' form.
        numpre.My.MyProject.Forms.Form1 = Nothing
        Dim app As numpre.My.MyApplication = numpre.My.MyProject.Application
        Dim isDefaultForm1 As Boolean
        Dim level As String = Nothing
        ' Run blocks in its message loop until the main form closes, so this timer does the
        ' checking from inside and closes it; Stop comes first so it fires once.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                t.Stop()
                Dim main As Form = app.ApplicationContext.MainForm
                isDefaultForm1 = main Is numpre.My.MyProject.Forms.Form1
                level = numpre.My.MyProject.Forms.Form1.Label11.Text
                main.Close()
            End Sub
        t.Start()
        app.Run(New String() {})
        Assert.True(isDefaultForm1)
        Assert.Equal("補助レベル 0", level)
    End Sub

    <Fact>
    Public Sub APuzzleTypedIntoForm2LandsOnTheBoardAsAFileWould()
        Dim fromFile As Form1 = Opened(Puzzle)
        Dim expected As String = Board(fromFile)
        Dim f As Form1 = NewBoard()
        f.Button3.PerformClick()
        Dim entry As Form2 = numpre.My.MyProject.Forms.Form2
        entry.TextBox1.Text = Puzzle
        entry.Button1.PerformClick()
        Assert.Equal(expected, Board(f))
        Assert.Equal(Color.Blue, Cell(f, 1).ForeColor)
        Assert.Equal(Color.Black, Cell(f, 3).ForeColor)
        ' Without a file, Mondai stays empty and Form2 stays open until saved.
        Assert.Equal("", f.Mondai)
        Assert.False(f.labelMondai.Visible)
        Assert.True(f.Button7.Visible)
        Assert.True(entry.Visible)

        entry.TextBox1.Text = "12"
        Assert.Equal({"問題ファイルに問題ありです"}, Answering(Sub() entry.Button1.PerformClick()))
    End Sub

    <Fact>
    Public Sub APuzzleSavedFromForm2ReadsBackTheSame()
        Dim f As Form1 = NewBoard()
        f.Button3.PerformClick()
        Dim entry As Form2 = numpre.My.MyProject.Forms.Form2
        entry.TextBox1.Text = Puzzle
        entry.Button1.PerformClick()
        ' Numpre1.txt becomes Numpre1.saved.txt in the same fresh folder.
        Dim path As String = IO.Path.ChangeExtension(PuzzleFile(""), ".saved.txt")
        Answering(Sub() f.Button7.PerformClick(), path:=path)
        Assert.Equal(Puzzle, IO.File.ReadAllText(path))
        Assert.Equal(path, f.Mondai)
        Assert.Equal(IO.Path.GetFileName(path), f.labelMondai.Text)
        Assert.False(f.Button7.Visible)
        Assert.True(entry.IsDisposed)

        Dim again As Form1 = NewBoard()
        Answering(Sub() again.Button1.PerformClick(), path:=path)
        Assert.Equal(Puzzle.Replace(vbCrLf, ""), Board(again))
    End Sub
End Class
