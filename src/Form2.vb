''' <summary>
''' Puzzle-entry window: its single handler passes the typed text to Form1 through a temporary file,
''' so typed puzzles go through the same ReadMondai reading as puzzle files.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' 入力された問題を問題ファイルと同じ形で一時ファイルに書き、Form1 の ReadMondai で盤面に並べる。
    ''' 問題ファイルはまだ無いので Mondai は空にしてファイル名の表示を消し、保存ボタンを出す。保存するまでこの画面は開いたまま。
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim TempFile As String = System.IO.Path.GetTempFileName()
        System.IO.File.WriteAllText(TempFile, TextBox1.Text)
        Form1.ReadMondai(TempFile)
        System.IO.File.Delete(TempFile)
        Form1.Mondai = ""
        Form1.labelMondai.Visible = False
        Form1.Button7.Visible = True
    End Sub
End Class
