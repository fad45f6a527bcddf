' Handles the events of a 9x9 number puzzle form. Its 81 cells (Num1 to Num81), digit labels
' (Label1 to Label10) and per-cell memo markers (named N, cell, L, digit) are all looked up by
' name through FindControl, so control names must follow these patterns. Clicking a digit label
' selects it through InMode and InSuuji and changes the cell cursors, and cell handlers pass their
' number to ProcThis. MemoUndo records cell changes in a 100 slot ring that Button9 walks back,
' while Button8 stores up to ten full-board snapshots that BackToSS restores. CheckTotal keeps the
' digit labels in step with the board and starts the answer check once the board is complete.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each cell handler passes its fixed cell number (73 to 81 here) to ProcThis, so the handler,
    ''' the control name and the number passed must agree.
    ''' </summary>
    Private Sub Num73_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num73.MouseDown
        ProcThis(73)
    End Sub

    Private Sub Num74_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num74.MouseDown
        ProcThis(74)
    End Sub

    Private Sub Num75_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num75.MouseDown
        ProcThis(75)
    End Sub

    Private Sub Num76_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num76.MouseDown
        ProcThis(76)
    End Sub

    Private Sub Num77_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num77.MouseDown
        ProcThis(77)
    End Sub

    Private Sub Num78_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num78.MouseDown
        ProcThis(78)
    End Sub

    Private Sub Num79_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num79.MouseDown
        ProcThis(79)
    End Sub

    Private Sub Num80_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num80.MouseDown
        ProcThis(80)
    End Sub

    Private Sub Num81_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num81.MouseDown
        ProcThis(81)
    End Sub

    ''' <summary>
    ''' Clears the digit selection and paints label N back to its idle colour; it is the counterpart
    ''' of InSet.
    ''' </summary>
    Sub LblReset(ByVal N As Integer)
        Dim LblObj As Control
        LblObj = FindControl(Me, "Label" & N.ToString)

        ' Only a visible label leaves input mode and restores the cursors. For a hidden label,
        ' such as one CheckTotal hid for a finished digit, InMode keeps its value while InSuuji is
        ' still cleared.
        If LblObj.Visible Then
            InMode = 0
            CursorDefault()
        End If

        InSuuji = ""
        LblObj.BackColor = Color.CornflowerBlue

        ' Lets the colour change paint before the caller continues.
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Selects digit label N for entry. InMode 1 and InSuuji hold the selected value, which the
    ''' label handlers later compare against and parse to find the label to deselect.
    ''' </summary>
    Sub InSet(ByVal N As Integer)
        Dim LblObj As Control
        LblObj = FindControl(Me, "Label" & N.ToString)

        InMode = 1
        InSuuji = LblObj.Text.Trim
        ' A label with blank text is stored as "10", so a later Integer.Parse(InSuuji) resolves to
        ' Label10, and this matches the test in Label10_MouseDown.
        If InSuuji = "" Then InSuuji = "10"

        LblObj.BackColor = Color.Yellow

        ' Cells get the cross cursor according to the selected value; see SetCursor.
        SetCursor(InSuuji)


    End Sub

    ''' <summary>
    ''' Toggles the memo marker for digit N in the cell at MemoPosi and colours the palette label to
    ''' match: Wheat when the marker is now shown, White when it is hidden. For example, MemoPosi 12
    ''' and N 3 toggle N12L3.
    ''' </summary>
    Sub MemoIt(ByVal N As Integer)
        Dim BObj As Control
        Dim LblObj As Control


        ' MemoPosi 0 means no cell is chosen for memos (Button4 sets it to 0), so nothing is
        ' toggled.
        If MemoPosi = 0 Then Exit Sub

        BObj = FindControl(Me, "N" & MemoPosi.ToString & "L" & N.ToString)
        LblObj = FindControl(Me, "Label" & N.ToString)

        If Not BObj.Visible Then
            BObj.Visible = True
            LblObj.BackColor = Color.Wheat
        Else
            BObj.Visible = False
            LblObj.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' In memo mode the click toggles a marker instead of selecting. Otherwise, clicking the digit
    ''' already selected deselects it, and clicking another digit first resets the previous label,
    ''' then selects this one. Label2 to Label9 repeat the same pattern.
    ''' </summary>
    Private Sub Label1_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseDown
        If MemoMode = 1 Then
            MemoIt(1)
            Exit Sub
        End If

        If InSuuji = Label1.Text.Trim Then
            LblReset(1)
        Else
            ' The previous label is found by parsing InSuuji, so this relies on InSuuji holding a
            ' number whenever InMode is 1.
            If InMode = 1 Then LblReset(Integer.Parse(InSuuji))
            InSet(1)
        End If


    End Sub

    Private Sub Label2_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseDown
        If MemoMode = 1 Then
            MemoIt(2)
            Exit Sub
        End If

        If InSuuji = Label2.Text.Trim Then


            LblReset(2)
        Else

            If InMode = 1 Then LblReset(Integer.Parse(InSuuji))
            InSet(2)
        End If
    End Sub

    Private Sub Label3_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseDown
        If MemoMode = 1 Then
            MemoIt(3)
            Exit Sub
        End If

        If InSuuji = Label3.Text.Trim Then


            LblReset(3)
        Else

            If InMode = 1 Then LblReset(Integer.Parse(InSuuji))
            InSet(3)
        End If
    End Sub

    Private Sub Label4_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseDown
        If MemoMode = 1 Then
            MemoIt(4)
            Exit Sub
        End If

        If InSuuji = Label4.Text.Trim Then


            LblReset(4)
        Else

            If InMode = 1 Then LblReset(Integer.Parse(InSuuji))
            InSet(4)
        End If
    End Sub

    Private Sub Label5_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseDown
        If MemoMode = 1 Then
            MemoIt(5)
            Exit Sub
        End If

        If InSuuji = Label5.Text.Trim Then


            LblReset(5)
        Else

            If InMode = 1 Then LblReset(Integer.Parse(InSuuji))
            InSet(5)
        End If
    End Sub

    Private Sub Label6_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseDown
        If MemoMode = 1 Then
            MemoIt(6)
            Exit Sub
        End If

        If InSuuji = Label6.Text.Trim Then


            LblReset(6)
        Else

            If InMode = 1 Then LblReset(Integer.Parse(InSuuji))
            InSet(6)
        End If
    End Sub

    Private Sub Label7_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseDown
        If MemoMode = 1 Then
            MemoIt(7)
            Exit Sub
        End If

        If InSuuji = Label7.Text.Trim Then


            LblReset(7)
        Else

            If InMode = 1 Then LblReset(Integer.Parse(InSuuji))
            InSet(7)
        End If
    End Sub

    Private Sub Label8_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseDown
        If MemoMode = 1 Then
            MemoIt(8)
            Exit Sub
        End If

        If InSuuji = Label8.Text.Trim Then


            LblReset(8)
        Else

            If InMode = 1 Then LblReset(Integer.Parse(InSuuji))
            InSet(8)
        End If
    End Sub

    Private Sub Label9_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseDown
        If MemoMode = 1 Then
            MemoIt(9)
            Exit Sub
        End If

        If InSuuji = Label9.Text.Trim Then


            LblReset(9)
        Else

            If InMode = 1 Then LblReset(Integer.Parse(InSuuji))
            InSet(9)
        End If
    End Sub

    ''' <summary>
    ''' Label10 has no memo branch. It counts as selected when InSuuji is "10", the value InSet
    ''' stores for a blank label, and clicking it again while selected deselects it.
    ''' </summary>
    Private Sub Label10_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseDown
        If InMode = 1 And InSuuji = "10" Then

            LblReset(10)
        Else

            If InMode = 1 And InSuuji IsNot "10" Then LblReset(Integer.Parse(InSuuji))
            InSet(10)
        End If
    End Sub


    ''' <summary>
    ''' Runs AnserCheck on demand; A equal to 1 means wrong, and any other value is treated as
    ''' correct. PlaySync blocks until the sound ends, so the message box appears after it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim A As Integer
        AnserCheck(A)

        If A = 1 Then
            Dim SP As New System.Media.SoundPlayer(My.Resources.Resource1.blip01)
            SP.PlaySync()
            SP.Dispose()
            MsgBox("Wrong")
        Else
            Dim SP As New System.Media.SoundPlayer(My.Resources.Resource1.crrect_answer3)
            SP.PlaySync()
            SP.Dispose()
            MsgBox("正解")
        End If


    End Sub

    ''' <summary>
    ''' Gives a cross cursor to every empty cell and to every black-text cell whose value differs
    ''' from InSuu. Unmatched cells keep their current cursor, so only CursorDefault clears them.
    ''' For example, with InSuu "5", a blank cell and a black "3" get the cross but a black "5" does
    ''' not.
    ''' </summary>
    Sub SetCursor(ByVal InSuu As String)

        Dim OBJ As Control
        Dim I As Integer

        For I = 1 To 81
            OBJ = FindControl(Me, "Num" & I.ToString)
            If OBJ.Text.Trim = "" Then
                OBJ.Cursor = Cursors.Cross
            End If

            '数字のみ　
            If OBJ.Text.Trim <> InSuu And OBJ.ForeColor = Color.Black Then OBJ.Cursor = Cursors.Cross


        Next

    End Sub
    ''' <summary>
    ''' Restores the default cursor on all 81 cells; LblReset calls it when input mode ends and
    ''' Button6 calls it when memo mode begins.
    ''' </summary>
    Sub CursorDefault()
        Dim I As Integer

        For I = 1 To 81
            FindControl(Me, "Num" & I.ToString).Cursor = Cursors.Default

        Next I
    End Sub

    ''' <summary>
    ''' Before Form2 opens, snapshot numbering restarts at 1 and the undo ring pointer at 0.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        SnapID = 1
        Pointer = 0
        Form2.Show()
    End Sub
    ''' <summary>
    ''' Counts how often each digit appears on the board and hides the label of every digit placed
    ''' nine times. Once all nine labels are hidden it runs the answer check. Undo, snapshot restore
    ''' and Button4 call it to re-sync the labels with the board.
    ''' </summary>
    Sub CheckTotal()
        Dim SuuZ(9) As Integer
        Dim I As Integer
        Dim M As Integer

        For I = 1 To 81
            Dim OBJ As Control = FindControl(Me, "Num" & I.ToString)
            ' SuuZ is indexed by digit minus 1, so a cell showing "7" adds to SuuZ(6); non-numeric
            ' text such as a blank cell is skipped.
            If IsNumeric(OBJ.Text) Then SuuZ(Integer.Parse(OBJ.Text) - 1) += 1

        Next

        For I = 0 To 8
            Dim LObj As Control = FindControl(Me, "Label" & (I + 1).ToString)
            ' A count over 8 means all nine copies are placed. A visible label is reset first, so
            ' an active selection of that digit is dropped before the label vanishes. When a count
            ' falls back under 9, for example after an undo, the label is shown again.
            If SuuZ(I) > 8 Then
                If LObj.Visible Then
                    LblReset(I + 1)
                    LObj.Visible = False
                End If
            Else
                LObj.Visible = True
            End If

        Next

        Application.DoEvents()

        ' Any visible label from 1 to 9 means the board is not complete, so the answer check is
        ' skipped.
        For I = 1 To 9
            If FindControl(Me, "Label" & I.ToString).Visible Then Exit Sub
        Next
        M = 0
        AnserCheck(M)
        If M = 1 Then
            Dim SP As New System.Media.SoundPlayer(My.Resources.Resource1.blip01)
            SP.PlaySync()
            SP.Dispose()
            MsgBox("Wrong")
        Else
            ' On a correct answer the whole board is painted OrangeRed before the sound and
            ' message.
            For I = 1 To 81
                FindControl(Me, "Num" & I.ToString).BackColor = Color.OrangeRed
            Next
            Dim SP As New System.Media.SoundPlayer(My.Resources.Resource1.crrect_answer3)
            SP.PlaySync()
            SP.Dispose()
            MsgBox("正解")

        End If
    End Sub

    ''' <summary>
    ''' Switches back to digit entry. It clears memo mode and the memo cell, then restores labels 1
    ''' to 9 to full size in a row at y 498 with a 41 pixel step (Label1 at x 24, Label9 at x 352).
    ''' Finally CheckTotal hides digits already complete.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim I As Integer
        Dim OBJ As Control

        Button6.BackColor = Color.White
        Button4.BackColor = Color.Yellow

        MemoPosi = 0
        MemoMode = 0

        For I = 1 To 9
            OBJ = FindControl(Me, "Label" & I.ToString)
            OBJ.BackColor = Color.CornflowerBlue
            OBJ.Size = New Size(35, 39)
            OBJ.Font = New Font("Yu Gothic UI", 20.25, FontStyle.Bold)
            OBJ.Location = New Point(24 + (I - 1) * 41, 498)

        Next

        CheckTotal()

    End Sub

    ''' <summary>
    ''' Cycles the level shown in Label11 through 0, 1, 2, 3, 4 and back to 0, keeping HojoLevel
    ''' equal to the shown number and setting which helper buttons are visible. The current level is
    ''' read from the label text, so text that matches no case changes nothing.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'Button11はカラークリアー


        Select Case Label11.Text

            Case "補助レベル 0"
                Label11.Text = "補助レベル 1"
                HojoLevel = 1
                Button6.Visible = True

            ' Only the step into level 2 shows Button12 to Button15; the step into level 3 hides
            ' them again.
            Case "補助レベル 1"

                Label11.Text = "補助レベル 2"
                HojoLevel = 2
                Button6.Visible = True
                Button12.Visible = True
                Button13.Visible = True
                Button14.Visible = True
                Button15.Visible = True

            Case "補助レベル 2"
                Label11.Text = "補助レベル 3"
                HojoLevel = 3
                Button6.Visible = True
                Button12.Visible = False
                Button13.Visible = False
                Button14.Visible = False
                Button15.Visible = False

            ' Level 4 is the only level that hides Button6, the button that enters memo mode.
            Case "補助レベル 3"
                Label11.Text = "補助レベル 4"
                HojoLevel = 4
                Button6.Visible = False

            Case "補助レベル 4"
                Label11.Text = "補助レベル 0"
                HojoLevel = 0
                Button6.Visible = True

            ' A level 5 text also maps back to level 0.
            Case "補助レベル 5"
                Label11.Text = "補助レベル 0"
                HojoLevel = 0
                Button6.Visible = True

        End Select
    End Sub
    ''' <summary>
    ''' Moves the nine small labels onto cell N as a 3x3 grid, so each sits over its own memo
    ''' marker. A label turns MediumVioletRed when that digit's marker in the cell is shown.
    ''' </summary>
    Sub MemoLabelMove(ByVal N As Integer)
        Dim LabelObj As Control
        Dim Bx As Double
        Dim By As Double
        Dim I As Double
        Dim Y As Double
        ' The cell origin is column (N-1) Mod 9 times 47 plus 19 and row Truncate((N-1)/9) times
        ' 49 plus 32. For example, N 11 gives column 1 and row 1, so Bx 66 and By 81.
        Bx = ((N - 1) Mod 9) * 47 + 19
        By = Math.Truncate((N - 1) / 9) * 49 + 32


        For I = 0 To 8

            LabelObj = FindControl(Me, "N" & N.ToString & "L" & (I + 1).ToString)
            Dim LblObj As Control = FindControl(Me, "Label" & (I + 1).ToString)
            Y = Math.Truncate(I / 3)
            If LabelObj.Visible Then
                LblObj.BackColor = Color.MediumVioletRed
            Else
                LblObj.BackColor = Color.White
            End If

            ' Label I+1 goes to column I Mod 3 and row Truncate(I/3) at 16 pixel spacing; for
            ' example, Label5 (I 4) lands at Bx+16, By+16.
            LblObj.Location = New Point(Bx + (I Mod 3) * 16, By + Y * 16)
            ' Raises the label in z-order so it is drawn above the cell controls it overlaps.
            LblObj.BringToFront()
        Next
    End Sub

    ''' <summary>
    ''' Enters memo mode: input mode is cleared and cursors are reset. Labels 1 to 9 are then shown
    ''' at 16x16 in a 3x3 block starting at (180, 500), forced visible even if CheckTotal had hidden
    ''' them, and ClearColor runs last.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim I As Double
        Dim Y As Double
        Dim OBJ As Control

        Button6.BackColor = Color.Yellow
        Button4.BackColor = Color.White

        InMode = 0
        MemoMode = 1

        CursorDefault()

        For I = 0 To 8
            OBJ = FindControl(Me, "Label" & (I + 1).ToString)
            OBJ.Visible = True
            OBJ.BackColor = Color.White
            OBJ.Size = New Size(16, 16)
            OBJ.Font = New Font("Yu Gothic UI", 9, FontStyle.Bold)
            Y = Math.Truncate(I / 3)
            OBJ.Location = New Point(180 + (I Mod 3) * 16, 500 + Y * 16)
        Next

        ClearColor()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Saves the text of Form2.TextBox1 to a file the user chooses. It records the full path in
        ' Mondai, which Button10 reloads from, and shows only the file name in labelMondai.
        Dim theSFD As New SaveFileDialog()
        Dim R() As String

        'デフォルトでつぎのファイル名が表示される
        theSFD.FileName = "Numpre*.txt"
        'デフォルトでカレントディレクトリが表示される
        theSFD.InitialDirectory = CurDir()
        'テキストファイル全てのファイルが表示されるようにする
        theSFD.Filter = "Numpreファイル(Numpre*.txt)|*.txt|すべてのファイル(*.*)|*.*"
        'フィルタ（テキストファイル）を選択状態にする
        theSFD.FilterIndex = 1
        'タイトルを設定する
        theSFD.Title = "保存先のファイルを選択してください"
        'ダイアログボックスを閉じる前に現在のディレクトリを復元するようにする
        theSFD.RestoreDirectory = True
        theSFD.OverwritePrompt = True
        'ファイル名が指定されていないとき警告メッセージを表示
        theSFD.CheckPathExists = True


        'ダイアログを表示する
        If theSFD.ShowDialog() = DialogResult.OK Then
            ' When OpenFile gives Nothing, nothing is written and the form is left unchanged.
            Dim fs As System.IO.Stream = theSFD.OpenFile()
            If Not fs Is Nothing Then
                Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(fs)
                sw.Write(Form2.TextBox1.Text)
                sw.Close()
                fs.Close()
                Button7.Visible = False
                ' Splitting on the directory separator and taking the last piece keeps just the
                ' file name.
                R = Split(theSFD.FileName, IO.Path.DirectorySeparatorChar)
                labelMondai.Text = R(R.Length - 1)
                labelMondai.Visible = True
                Mondai = theSFD.FileName
                ' Form2 is disposed only after its text has been written out.
                Form2.Dispose()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Converts a cell number B (1 to 81, counted row by row) into its row LineN, column Colum and
    ''' 3x3 block Block, each 1 to 9, with blocks numbered left to right then top to bottom. It is
    ''' Shared and reads no form state.
    ''' </summary>
    Shared Sub GetLandC(ByVal B As Integer, ByRef LineN As Integer, ByRef Colum As Integer, ByRef Block As Integer)

        Dim F As Double

        ' The branch chain yields the ceiling of B/9; for example, B 23 gives 2.56 and so row 3. A
        ' B above 81 matches no branch and leaves LineN as the caller passed it.
        F = B / 9
        If F <= 1 Then
            LineN = 1
        ElseIf F <= 2 Then
            LineN = 2
        ElseIf F <= 3 Then
            LineN = 3
        ElseIf F <= 4 Then
            LineN = 4
        ElseIf F <= 5 Then
            LineN = 5
        ElseIf F <= 6 Then
            LineN = 6
        ElseIf F <= 7 Then
            LineN = 7
        ElseIf F <= 8 Then
            LineN = 8
        ElseIf F <= 9 Then
            LineN = 9
        End If

        ' A remainder of 0 means the last column, so B 18 is column 9, while B 23 is column 5.
        Select Case B Mod 9
            Case 0
                Colum = 9
            Case 1
                Colum = 1
            Case 2
                Colum = 2
            Case 3
                Colum = 3
            Case 4
                Colum = 4
            Case 5
                Colum = 5
            Case 6
                Colum = 6
            Case 7
                Colum = 7
            Case 8
                Colum = 8
        End Select

        ' The row band and the column band together pick the block; for example, B 23 (row 3,
        ' column 5) is block 2.
        Select Case LineN


            Case Is <= 3
                Select Case Colum
                    Case Is <= 3
                        Block = 1
                    Case Is <= 6
                        Block = 2
                    Case Is <= 9
                        Block = 3
                End Select
            Case Is <= 6
                Select Case Colum
                    Case Is <= 3
                        Block = 4
                    Case Is <= 6
                        Block = 5
                    Case Is <= 9
                        Block = 6
                End Select
            Case Is <= 9
                Select Case Colum
                    Case Is <= 3
                        Block = 7
                    Case Is <= 6
                        Block = 8
                    Case Is <= 9
                        Block = 9
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Takes a snapshot of every cell's text and colour into row SnapID of MemoNum and MemoColor,
    ''' along with the current undo pointer. It then reveals PictureBox SnapID, whose click restores
    ''' that snapshot.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        '１０に書かれていれば１に戻してからスナップショットを取る　ここ重要
        Dim I As Integer

        ' IsNumeric skips the empty InSuuji that LblReset leaves, so the parse runs only while a
        ' digit is selected.
        If IsNumeric(InSuuji) Then
            LblReset(Integer.Parse(InSuuji))
        End If

        ' Snapshot IDs run from 1 to 10. Once SnapID reaches 11, further clicks take none until
        ' BackToSS or Button3 lowers it.
        If SnapID < 11 Then
            'ここでシャッター音を出す
            Dim SP As New System.Media.SoundPlayer(My.Resources.Resource1.shutter)
            SP.PlaySync()
            SP.Dispose()
            ' Storing Pointer lets BackToSS put the undo ring back where it was at this moment.
            SnapPointer(SnapID) = Pointer


            For I = 1 To 81
                Dim OBJ As Control = FindControl(Me, "Num" & I.ToString)
                MemoColor(SnapID, I) = OBJ.BackColor
                MemoNum(SnapID, I) = OBJ.Text

            Next
            FindControl(Me, "PictureBox" & SnapID.ToString).Visible = True
            SnapID += 1
        End If
        Application.DoEvents()

    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Records the current text and colour of cell Posi in the undo ring, then advances Pointer.
    ''' The ring has slots 0 to 99 and wraps from 99 to 0, so the oldest entries are overwritten.
    ''' </summary>
    Sub MemoUndo(ByVal Posi As Integer)

        Dim OBJ As Control = FindControl(Me, "Num" & Posi.ToString)
        UndoMemoPosition(Pointer) = Posi
        UndoMemoValue(Pointer) = OBJ.Text
        UndoMemoColor(Pointer) = OBJ.BackColor

        If Pointer = 99 Then
            Pointer = 0
        Else
            Pointer += 1
        End If
    End Sub

    ''' <summary>
    ''' Undoes one step: Pointer moves back one slot, wrapping from 0 to 99, and the saved text and
    ''' colour go back into the cell recorded there. CheckTotal then re-syncs the labels. Because
    ''' Pointer itself moves back, MemoUndo next overwrites the undone slot.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Until On Error GoTo 0, any error makes execution continue with the next statement
        ' instead of raising.
        On Error Resume Next

        '２０１１年10月19日　書き込んで直ぐに戻すとエラーになる＝記録されていない
        Dim OBJ As Control

        ' For example, Pointer 0 becomes 99, the last slot written before the ring wrapped.
        If Pointer = 0 Then
            Pointer = 99
        Else
            Pointer -= 1
        End If

        OBJ = FindControl(Me, "Num" & UndoMemoPosition(Pointer).ToString)

        OBJ.Text = UndoMemoValue(Pointer)
        OBJ.BackColor = UndoMemoColor(Pointer)
        CheckTotal()
        Application.DoEvents()
        On Error GoTo 0

    End Sub
    ''' <summary>
    ''' Restores snapshot SSID: the cells' text and colour, the memo markers of the one cell stored
    ''' in MemoMemoL, and the undo pointer. It then hides this and all later snapshots and sets
    ''' SnapID to SSID, so the next Button8 reuses that slot.
    ''' </summary>
    Sub BackToSS(ByVal SSID As Integer)
        Dim I As Integer
        Dim StrZ() As String
        Dim OBJ As Control
        Dim L As Integer
        Dim N As String

        ' SnapID is one past the newest snapshot, so a gap over 1 means skipping newer ones. For
        ' example, with SnapID 4, snapshot 3 restores without asking and snapshot 2 asks first.
        If SnapID - SSID > 1 Then
            If MessageBox.Show("一つ以上前のスナップショットに戻ろうとしています。" & vbLf & "よろしいですか", "確認メッセージ", MessageBoxButtons.YesNo, MessageBoxIcon.Question) _
        = DialogResult.No Then
                Exit Sub
            End If
        End If
        ' All memo markers are cleared first, so only those stored for the snapshot reappear.
        ClearMemoAll()

        ' The hiding starts at SSID itself, matching SnapID being set to SSID below.
        For I = SSID To 10

            FindControl(Me, "PictureBox" & I.ToString).Visible = False
        Next I

        ' MemoMemoL(SSID) holds a cell number, a comma and a run of digits; for example, "12,357"
        ' shows N12L3, N12L5 and N12L7.
        StrZ = Split(MemoMemoL(SSID), ",")

        For I = 1 To 81
            OBJ = FindControl(Me, "Num" & I.ToString)
            OBJ.BackColor = MemoColor(SSID, I)
            OBJ.Text = MemoNum(SSID, I)
            If StrZ(0) = I.ToString Then
                L = StrZ(1).Length - 1
                For J As Integer = 0 To L
                    N = StrZ(1).Substring(J, 1)
                    FindControl(Me, "N" & StrZ(0) & "L" & N).Visible = True
                Next
            End If
        Next
        Application.DoEvents()
        ' The undo pointer stored with snapshot SSID comes back with it.
        Pointer = SnapPointer(SSID)
        ' Later snapshots remain in the arrays but their PictureBoxes are hidden, and Button8
        ' overwrites them in order.
        SnapID = SSID

        CheckTotal()
    End Sub

    ''' <summary>
    ''' Each PictureBox click restores the snapshot with the same number.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PictureBox1.Click
        BackToSS(1)
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PictureBox2.Click
        BackToSS(2)
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PictureBox3.Click
        BackToSS(3)
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PictureBox4.Click
        BackToSS(4)
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PictureBox5.Click
        BackToSS(5)
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PictureBox6.Click
        BackToSS(6)
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PictureBox7.Click
        BackToSS(7)
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PictureBox8.Click
        BackToSS(8)
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PictureBox9.Click
        BackToSS(9)
    End Sub
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PictureBox10.Click
        BackToSS(10)
    End Sub

    ''' <summary>
    ''' After confirmation, reloads the puzzle from the file in Mondai when Button7 has set it.
    ''' Otherwise it reopens Form2 and triggers its Button1 as if clicked.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If MessageBox.Show("リセットします。" & vbLf & "よろしいですか", "確認メッセージ", MessageBoxButtons.YesNo, MessageBoxIcon.Question) _
             = DialogResult.Yes Then

            If Mondai <> "" Then
                ReadMondai(Mondai)
            Else

                Form2.Show()
                Form2.Button1.PerformClick()
            End If

        End If


    End Sub

    ''' <summary>
    ''' Runs ClearColor alone, without changing input or memo mode.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ClearColor()
    End Sub

    ''' <summary>
    ''' Runs CheckNakedPair on NakedP between StrMemo and RestrMemo, then CheckOne. When A comes
    ''' back 1, all four helper buttons hide and the NakedP, NakedT and NakedQ counters reset to 0.
    ''' Button13 and Button14 follow the same sequence with their own check.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim A As Integer
        Dim SP As New System.Media.SoundPlayer(My.Resources.Resource1.putting_a_mobile_phone)

        SP.PlaySync()
        SP.Dispose()

        StrMemo()
        CheckNakedPair(NakedP)
        RestrMemo()
        CheckOne(A)
        If A = 1 Then
            Button15.Visible = False
            Button14.Visible = False
            Button12.Visible = False
            Button13.Visible = False
            NakedT = 0
            NakedP = 0
            NakedQ = 0

        End If

        ' When all three counters equal 2 they reset, and the three check buttons hide while
        ' Button15 stays visible.
        If NakedP = 2 And NakedT = 2 And NakedQ = 2 Then
            NakedT = 0
            NakedP = 0
            NakedQ = 0
            Button12.Visible = False
            Button13.Visible = False
            Button14.Visible = False
        End If

    End Sub


    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim A As Integer
        Dim SP As New System.Media.SoundPlayer(My.Resources.Resource1.putting_a_mobile_phone)
        SP.PlaySync()
        SP.Dispose()

        StrMemo()
        CheckNakedTriple(NakedT)
        RestrMemo()
        CheckOne(A)
        If A = 1 Then
            Button15.Visible = False
            Button14.Visible = False
            Button13.Visible = False
            Button12.Visible = False
            NakedT = 0
            NakedP = 0
            NakedQ = 0
        End If
        If NakedT = 2 And NakedP = 2 And NakedQ = 2 Then
            NakedQ = 0
            NakedT = 0
            NakedP = 0
            Button14.Visible = False
            Button13.Visible = False
            Button12.Visible = False
        End If

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim A As Integer
        Dim SP As New System.Media.SoundPlayer(My.Resources.Resource1.putting_a_mobile_phone)
        SP.PlaySync()
        SP.Dispose()

        StrMemo()
        CheckNakedQuad(NakedQ)
        RestrMemo()
        CheckOne(A)
        If A = 1 Then
            Button15.Visible = False
            Button14.Visible = False
            Button13.Visible = False
            Button12.Visible = False
            NakedQ = 0
            NakedT = 0
            NakedP = 0
        End If
        If NakedT = 2 And NakedP = 2 And NakedQ = 2 Then
            NakedQ = 0
            NakedT = 0
            NakedP = 0
            Button14.Visible = False
            Button13.Visible = False
            Button12.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Runs CheckOne alone, with no StrMemo and RestrMemo around it, and leaves the counters
    ''' untouched. Only when A is 1 does it hide the helper buttons and run IntegrityCheck,
    ''' reporting "NG" in a message box.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim A As Integer
        Dim SP As New System.Media.SoundPlayer(My.Resources.Resource1.putting_a_mobile_phone)
        SP.PlaySync()
        SP.Dispose()
        CheckOne(A)
        Dim B As String

        If A = 1 Then
            Button15.Visible = False
            Button14.Visible = False
            Button13.Visible = False
            Button12.Visible = False
            IntegrityCheck(B)
            If B = "NG" Then MsgBox("NG")
        End If

    End Sub

    ''' <summary>
    ''' Plays the same sound as the helper buttons, then clears every memo marker through
    ''' ClearMemoAll.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim SP As New System.Media.SoundPlayer(My.Resources.Resource1.putting_a_mobile_phone)
        SP.PlaySync()
        SP.Dispose()
        ClearMemoAll()

    End Sub
End Class
