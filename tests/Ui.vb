Imports System.Reflection

''' <summary>
''' Drives Form1 the way a player does: the default instances the program uses, clicks through
''' the controls' own events, and dialogs answered while they are open.
''' </summary>
Friend Module Ui
    Public Const Puzzle As String =
        "53..7...." & vbCrLf & "6..195..." & vbCrLf & ".98....6." & vbCrLf &
        "8...6...3" & vbCrLf & "4..8.3..1" & vbCrLf & "7...2...6" & vbCrLf &
        ".6....28." & vbCrLf & "...419..5" & vbCrLf & "....8..79"
    Public Const Solution As String =
        "534678912672195348198342567859761423426853791713924856961537284287419635345286179"

    ''' <summary>The nine rows of an 81-character board, as a puzzle file holds them.</summary>
    Public Function Rows(cells As String) As String
        Return String.Join(vbCrLf, Enumerable.Range(0, 9).Select(Function(r) cells.Substring(r * 9, 9)))
    End Function

    ''' <summary>A fresh Form1 default instance, shown as the program shows it.</summary>
    Public Function NewBoard() As Form1
        numpre.My.MyProject.Forms.Form2 = Nothing
        numpre.My.MyProject.Forms.Form1 = Nothing
        Dim f As Form1 = numpre.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    ''' <summary>Writes text to a new file in a folder of its own and returns its path.</summary>
    Public Function PuzzleFile(text As String) As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(dir)
        Dim path As String = IO.Path.Combine(dir, "Numpre1.txt")
        IO.File.WriteAllText(path, text)
        Return path
    End Function

    ''' <summary>A board opened from a puzzle file through 問題選択.</summary>
    Public Function Opened(text As String) As Form1
        Dim f As Form1 = NewBoard()
        Answering(Sub() f.Button1.PerformClick(), path:=PuzzleFile(text))
        Return f
    End Function

    Public Function Cell(f As Form1, n As Integer) As Control
        Return Form1.FindControl(f, "Num" & n.ToString)
    End Function

    Public Function Note(f As Form1, n As Integer, digit As Integer) As Control
        Return Form1.FindControl(f, "N" & n.ToString & "L" & digit.ToString)
    End Function

    Public Function Notes(f As Form1, n As Integer) As String
        Dim s As String = ""
        For d As Integer = 1 To 9
            If Note(f, n, d).Visible Then s &= d.ToString
        Next
        Return s
    End Function

    Public Function Board(f As Form1) As String
        Dim s As String = ""
        For n As Integer = 1 To 81
            s &= If(Cell(f, n).Text = "", ".", Cell(f, n).Text)
        Next
        Return s
    End Function

    ''' <summary>Presses the mouse on a cell or picker label, which runs its MouseDown handler.</summary>
    Public Sub Press(c As Control)
        Raise(c, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a snapshot picture.</summary>
    Public Sub ClickOn(c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Private Sub Raise(c As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    ''' <summary>Shows exactly the given note digits on cell n.</summary>
    Public Sub SetNotes(f As Form1, n As Integer, digits As String)
        For d As Integer = 1 To 9
            Note(f, n, d).Visible = digits.Contains(d.ToString)
        Next
    End Sub

    ''' <summary>Picks digit d (10 is the blank picker), then presses cell n.</summary>
    Public Sub Place(f As Form1, d As Integer, n As Integer)
        Press(Form1.FindControl(f, "Label" & d.ToString))
        Press(Cell(f, n))
    End Sub

    ''' <summary>
    ''' Runs action while a timer answers each dialog it opens: a message box gets Yes (or No when
    ''' yes is False, OK when it has only OK) and its text is returned; a file dialog gets path.
    ''' </summary>
    Public Function Answering(action As Action, Optional yes As Boolean = True, Optional path As String = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                For Each dlg As Form In Application.OpenForms.Cast(Of Form).ToList()
                    Dim text As FieldInfo = dlg.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing Then
                        seen.Add(CStr(text.GetValue(dlg)))
                        Dim buttons As Object = dlg.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg)
                        dlg.DialogResult = If(CType(buttons, MessageBoxButtons) = MessageBoxButtons.YesNo, If(yes, DialogResult.Yes, DialogResult.No), DialogResult.OK)
                    ElseIf dlg.GetType().Name = "DialogForm" Then
                        dlg.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = path
                        dlg.AcceptButton.PerformClick()
                    End If
                Next
            End Sub
        t.Start()
        Try
            action()
        Finally
            t.Dispose()
        End Try
        Return seen
    End Function
End Module
