' Sets up and drives a 9×9 number-placement grid whose cells are the controls Num1 to Num81,
' numbered row by row, each with nine small candidate labels named N{cell}L{digit}. Every method
' reaches these controls through FindControl by composed name, so control names must keep these
' patterns. CheckPossibleNumber works out which digits a cell may still take from its row, column
' and 3×3 block, and ChangeBC highlights those same three groups around a cell until ClearColor
' resets them. Kateiho reads the visible candidate labels to place one trial digit, and RecMemoL
' stores a cell's candidate labels in the MemoMemoL slot chosen by SnapID.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '９マスブロックの定義
        Blocks.Add(New Integer() {1, 2, 3, 10, 11, 12, 19, 20, 21})
        Blocks.Add(New Integer() {4, 5, 6, 13, 14, 15, 22, 23, 24})
        Blocks.Add(New Integer() {7, 8, 9, 16, 17, 18, 25, 26, 27})
        Blocks.Add(New Integer() {28, 29, 30, 37, 38, 39, 46, 47, 48})
        Blocks.Add(New Integer() {31, 32, 33, 40, 41, 42, 49, 50, 51})
        Blocks.Add(New Integer() {34, 35, 36, 43, 44, 45, 52, 53, 54})
        Blocks.Add(New Integer() {55, 56, 57, 64, 65, 66, 73, 74, 75})
        Blocks.Add(New Integer() {58, 59, 60, 67, 68, 69, 76, 77, 78})
        Blocks.Add(New Integer() {61, 62, 63, 70, 71, 72, 79, 80, 81})

        ' Every cell gets the large digit font, and all nine of its candidate labels start hidden
        ' on white, so the grid begins with no candidates shown.
        For i As Integer = 1 To 81
            FindControl(Me, "Num" + i.ToString).Font = New Font("Yu Gothic UI", 26, FontStyle.Bold)
            For j As Integer = 1 To 9
                Dim obj2 As Control = FindControl(Me, "N" + i.ToString + "L" + j.ToString)
                obj2.Visible = False
                obj2.BackColor = Color.White
            Next
        Next
        ' Button4 starts as the yellow INPUT button, while buttons 12 to 15 start hidden.
        Button4.Text = "INPUT"
        Button12.Visible = False
        Button13.Visible = False
        Button14.Visible = False
        Button15.Visible = False
        Button4.BackColor = Color.Yellow

        ' Lays Label1 to Label10 out in one row at y = 498, 41 pixels apart (35 wide plus a
        ' 6-pixel gap), so Label1 sits at x = 24 and Label10 at x = 24 + 9 × 41 = 393.
        For i As Integer = 1 To 10
            Dim obj As Control = FindControl(Me, "Label" + i.ToString)
            obj.BackColor = Color.CornflowerBlue
            obj.Size = New Size(35, 39)
            obj.Font = New Font("Yu Gothic UI", 20.25, FontStyle.Bold)
            obj.Location = New Point(24 + (i - 1) * 41, 498)
        Next

        ' The caption and HojoLevel both start at level 0 and need to stay in step.
        Label11.Text = "補助レベル 0"
        HojoLevel = 0

        ' Centres the text of all 81 cells; the loop above sets their font but not their
        ' alignment.
        Num1.TextAlign = ContentAlignment.MiddleCenter
        Num2.TextAlign = ContentAlignment.MiddleCenter
        Num3.TextAlign = ContentAlignment.MiddleCenter
        Num4.TextAlign = ContentAlignment.MiddleCenter
        Num5.TextAlign = ContentAlignment.MiddleCenter
        Num6.TextAlign = ContentAlignment.MiddleCenter
        Num7.TextAlign = ContentAlignment.MiddleCenter
        Num8.TextAlign = ContentAlignment.MiddleCenter
        Num9.TextAlign = ContentAlignment.MiddleCenter
        Num10.TextAlign = ContentAlignment.MiddleCenter
        Num11.TextAlign = ContentAlignment.MiddleCenter
        Num12.TextAlign = ContentAlignment.MiddleCenter

        Num13.TextAlign = ContentAlignment.MiddleCenter
        Num14.TextAlign = ContentAlignment.MiddleCenter
        Num15.TextAlign = ContentAlignment.MiddleCenter
        Num16.TextAlign = ContentAlignment.MiddleCenter
        Num17.TextAlign = ContentAlignment.MiddleCenter
        Num18.TextAlign = ContentAlignment.MiddleCenter
        Num19.TextAlign = ContentAlignment.MiddleCenter
        Num20.TextAlign = ContentAlignment.MiddleCenter
        Num21.TextAlign = ContentAlignment.MiddleCenter
        Num22.TextAlign = ContentAlignment.MiddleCenter
        Num23.TextAlign = ContentAlignment.MiddleCenter
        Num24.TextAlign = ContentAlignment.MiddleCenter

        Num25.TextAlign = ContentAlignment.MiddleCenter
        Num26.TextAlign = ContentAlignment.MiddleCenter
        Num27.TextAlign = ContentAlignment.MiddleCenter
        Num28.TextAlign = ContentAlignment.MiddleCenter
        Num29.TextAlign = ContentAlignment.MiddleCenter
        Num30.TextAlign = ContentAlignment.MiddleCenter
        Num31.TextAlign = ContentAlignment.MiddleCenter
        Num32.TextAlign = ContentAlignment.MiddleCenter
        Num33.TextAlign = ContentAlignment.MiddleCenter
        Num34.TextAlign = ContentAlignment.MiddleCenter
        Num35.TextAlign = ContentAlignment.MiddleCenter
        Num36.TextAlign = ContentAlignment.MiddleCenter

        Num37.TextAlign = ContentAlignment.MiddleCenter
        Num38.TextAlign = ContentAlignment.MiddleCenter
        Num39.TextAlign = ContentAlignment.MiddleCenter
        Num40.TextAlign = ContentAlignment.MiddleCenter
        Num41.TextAlign = ContentAlignment.MiddleCenter
        Num42.TextAlign = ContentAlignment.MiddleCenter
        Num43.TextAlign = ContentAlignment.MiddleCenter
        Num44.TextAlign = ContentAlignment.MiddleCenter
        Num45.TextAlign = ContentAlignment.MiddleCenter
        Num46.TextAlign = ContentAlignment.MiddleCenter
        Num47.TextAlign = ContentAlignment.MiddleCenter
        Num48.TextAlign = ContentAlignment.MiddleCenter

        Num49.TextAlign = ContentAlignment.MiddleCenter
        Num50.TextAlign = ContentAlignment.MiddleCenter
        Num51.TextAlign = ContentAlignment.MiddleCenter
        Num52.TextAlign = ContentAlignment.MiddleCenter
        Num53.TextAlign = ContentAlignment.MiddleCenter
        Num54.TextAlign = ContentAlignment.MiddleCenter
        Num55.TextAlign = ContentAlignment.MiddleCenter
        Num56.TextAlign = ContentAlignment.MiddleCenter
        Num57.TextAlign = ContentAlignment.MiddleCenter
        Num58.TextAlign = ContentAlignment.MiddleCenter
        Num59.TextAlign = ContentAlignment.MiddleCenter
        Num60.TextAlign = ContentAlignment.MiddleCenter

        Num61.TextAlign = ContentAlignment.MiddleCenter
        Num62.TextAlign = ContentAlignment.MiddleCenter
        Num63.TextAlign = ContentAlignment.MiddleCenter
        Num64.TextAlign = ContentAlignment.MiddleCenter
        Num65.TextAlign = ContentAlignment.MiddleCenter
        Num66.TextAlign = ContentAlignment.MiddleCenter
        Num67.TextAlign = ContentAlignment.MiddleCenter
        Num68.TextAlign = ContentAlignment.MiddleCenter
        Num69.TextAlign = ContentAlignment.MiddleCenter
        Num70.TextAlign = ContentAlignment.MiddleCenter
        Num71.TextAlign = ContentAlignment.MiddleCenter
        Num72.TextAlign = ContentAlignment.MiddleCenter

        Num73.TextAlign = ContentAlignment.MiddleCenter
        Num74.TextAlign = ContentAlignment.MiddleCenter
        Num75.TextAlign = ContentAlignment.MiddleCenter
        Num76.TextAlign = ContentAlignment.MiddleCenter
        Num77.TextAlign = ContentAlignment.MiddleCenter
        Num78.TextAlign = ContentAlignment.MiddleCenter
        Num79.TextAlign = ContentAlignment.MiddleCenter
        Num80.TextAlign = ContentAlignment.MiddleCenter
        Num81.TextAlign = ContentAlignment.MiddleCenter

    End Sub

    ''' <summary>
    ''' Appends, in ascending order, each digit whose candidate label is visible in cell N to
    ''' MLabels, which is not cleared first, so any text the caller passes in stays as a prefix. The
    ''' record is stored at MemoMemoL(SnapID) as cell, digits and InSuuji joined by commas: cell 5
    ''' showing candidates 2 and 7, with InSuuji "7" and an empty MLabels, gives "5,27,7".
    ''' </summary>
    Sub RecMemoL(N As Integer, ByRef MLabels As String)

        For i As Integer = 1 To 9
            If FindControl(Me, "N" + N.ToString + "L" + i.ToString).Visible = True Then
                MLabels = MLabels + i.ToString
            End If
        Next
        MemoMemoL(SnapID) = N.ToString + "," + MLabels + "," + InSuuji

    End Sub

    ''' <summary>
    ''' Returns in suuji, in ascending order, the digits found nowhere in the row, column and block
    ''' of cell TBN. Digits starts with one entry per digit and each digit seen is blanked, so a
    ''' cell whose row holds 1 and 2, column holds 4 and block holds 9 gets "35678". Blo is not
    ''' derived from TBN, so the caller must pass the block that contains TBN.
    ''' </summary>
    Sub CheckPossibleNumber(TBN As Integer, Blo As Integer, ByRef suuji As String)

        '入力可能な数字を検索   
        Dim Digits(8) As String
        Digits(0) = "1"
        Digits(1) = "2"
        Digits(2) = "3"
        Digits(3) = "4"
        Digits(4) = "5"
        Digits(5) = "6"
        Digits(6) = "7"
        Digits(7) = "8"
        Digits(8) = "9"

        ' suuji is overwritten here, unlike MLabels in RecMemoL, which is appended to.
        suuji = "" 'この時点での入力可能な数字
        Dim Jj As Integer
        ' C is the 1-based column. Cell 20 gives 20 Mod 9 = 2. Multiples of 9 give 0, which
        ' must become 9.
        Dim C As Integer = TBN Mod 9
        If C = 0 Then C = 9

        ' For cell 20 with C = 2, this covers cells 19 to 27.
        For Num = TBN - C + 1 To TBN + (9 - C) 'ヨコ列
            Dim obj As Control = FindControl(Me, "Num" + Num.ToString)
            ' Any numeric cell text must be a single digit 1–9, because it indexes Digits directly.
            If IsNumeric(obj.Text) = True Then    '＃ヨコ列に数字があったら・・・
                Digits(CDbl(obj.Text) - 1) = ""  'それを以降除外
            End If
        Next

        ' Starting at C and stepping by 9 walks down the column: column 2 gives cells 2, 11, 20
        ' and so on up to 74.
        For Num = C To C + 72 Step 9 'タテ列  
            Dim obj As Control = FindControl(Me, "Num" + Num.ToString)
            If IsNumeric(obj.Text) = True Then    '＃タテ列に数字があったら・・・
                Digits(CDbl(obj.Text) - 1) = ""  'それを以降除外
            End If
        Next

        ' Jj * 3 + 1 is the top-left cell of the block: block 5 gives Jj = 10 and cell 31,
        ' matching the fifth entry of Blocks. A Blo outside 1 to 9 leaves Jj at 0, so block 1 is
        ' scanned.
        Select Case Blo
            Case 1
                Jj = 0
            Case 2
                Jj = 1
            Case 3
                Jj = 2
            Case 4
                Jj = 9
            Case 5
                Jj = 10
            Case 6
                Jj = 11
            Case 7
                Jj = 18
            Case 8
                Jj = 19
            Case 9
                Jj = 20
        End Select

        ' These three loops read the block's three rows; each row starts 9 cells after the one
        ' above it.
        For Num = Jj * 3 + 1 To Jj * 3 + 3 'ブロック列
            Dim obj As Control = FindControl(Me, "Num" + Num.ToString)
            If IsNumeric(obj.Text) = True Then    '＃ブロック列に数字があったら・・
                Digits(CDbl(obj.Text) - 1) = ""  'それを以降除外
            End If
        Next

        For Num = Jj * 3 + 10 To Jj * 3 + 12 'ブロック列
            Dim obj As Control = FindControl(Me, "Num" + Num.ToString)
            If IsNumeric(obj.Text) = True Then    '＃ブロック列に数字があったら・・
                Digits(CDbl(obj.Text) - 1) = ""  'それを以降除外
            End If
        Next
        For Num = Jj * 3 + 19 To Jj * 3 + 21 'ブロック列
            Dim obj As Control = FindControl(Me, "Num" + Num.ToString)
            If IsNumeric(obj.Text) = True Then    '＃ブロック列に数字があったら・・
                Digits(CDbl(obj.Text) - 1) = ""  'それを以降除外
            End If
        Next

        ' Blanked entries add nothing, so only the digits still allowed are joined.
        For i As Integer = 0 To 8
            suuji = suuji + Digits(i)  '入力可能な数字
        Next
    End Sub

    ''' <summary>
    ''' Highlights the row, column and block of cell b in yellow-green, then the cell itself in
    ''' yellow; GetLandC fills in the row, column and block number used here.
    ''' </summary>
    Sub ChangeBC(b As Integer)

        Dim L As Integer
        Dim C As Integer

        Dim Mx As Integer

        GetLandC(b, L, C, Mx)

        ' L is the 1-based row. Row 3 covers cells 19 to 27.
        For i As Integer = L * 9 - 8 To L * 9
            FindControl(Me, "Num" + i.ToString).BackColor = Color.YellowGreen
        Next

        ' C is the 1-based column, and Mx below the block number.
        For i As Integer = C To C + 72 Step 9
            FindControl(Me, "Num" + i.ToString).BackColor = Color.YellowGreen
        Next

        ' Same block-origin mapping as in CheckPossibleNumber; the two tables need to change
        ' together.
        Dim Jj As Integer
        Select Case Mx
            Case 1
                Jj = 0
            Case 2
                Jj = 1
            Case 3
                Jj = 2
            Case 4
                Jj = 9
            Case 5
                Jj = 10
            Case 6
                Jj = 11
            Case 7
                Jj = 18
            Case 8
                Jj = 19
            Case 9
                Jj = 20
        End Select

        For Num = Jj * 3 + 1 To Jj * 3 + 3 'ブロック列
            FindControl(Me, "Num" + Num.ToString).BackColor = Color.YellowGreen
        Next
        For Num = Jj * 3 + 10 To Jj * 3 + 12 'ブロック列
            FindControl(Me, "Num" + Num.ToString).BackColor = Color.YellowGreen
        Next
        For Num = Jj * 3 + 19 To Jj * 3 + 21 'ブロック列
            FindControl(Me, "Num" + Num.ToString).BackColor = Color.YellowGreen
        Next
        ' Painted last so the selected cell's yellow replaces the yellow-green it received from
        ' all three groups; (L - 1) * 9 + C rebuilds the cell number, e.g. row 3, column 2 gives
        ' 20.
        FindControl(Me, "Num" + ((L - 1) * 9 + C).ToString).BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Filled cells turn yellow-green only while MemoMode is 0; in any other mode, and for every
    ''' empty cell, the background becomes white, which also removes ChangeBC's highlighting.
    ''' </summary>
    Public Sub ClearColor()
        '色を消す
        For k As Integer = 1 To 81
            Dim obj4 As Control = FindControl(Me, "Num" + k.ToString)
            If IsNumeric(obj4.Text) = True And MemoMode = 0 Then
                obj4.BackColor = Color.YellowGreen
            Else
                obj4.BackColor = Color.White
            End If
        Next

    End Sub


    ''' <summary>
    ''' Makes at most one trial placement per call: it takes the lowest-numbered cell with exactly
    ''' two visible candidates and, only if there is none, the lowest-numbered cell with exactly
    ''' three. If neither exists, nothing changes.
    ''' </summary>
    Sub Kateiho()

        'まず、ラベルの数が２つのものを探す
        For N As Integer = 1 To 81

            Dim str2 As String = ""
            For J As Integer = 1 To 9
                Dim obj2 As Control = FindControl(Me, "N" + N.ToString + "L" + J.ToString)

                If obj2.Visible = True Then
                    str2 = str2 + J.ToString
                End If
            Next


            ' Candidates were gathered in ascending order, so RevSW = 0 tries the smaller digit
            ' and any other value the larger; candidates "38" give 3 or 8.
            If str2.Length = 2 Then
                Dim Obj3 As Control = FindControl(Me, "Num" + N.ToString)
                If RevSW = 0 Then
                    InSuuji = str2.Substring(0, 1)
                Else
                    InSuuji = str2.Substring(1, 1)
                End If
                ' InSuuji and InMode = 1 are set before ProcThis(N) so that call places the chosen
                ' digit; the cell is then marked aqua as a two-candidate guess.
                InMode = 1
                ProcThis(N)
                Obj3.BackColor = Color.Aqua
                Button8.PerformClick()

                ' After the placement, selects the first cell whose text is still not numeric and
                ' stops; if every cell is filled, no cell matches and the method simply returns.
                For J As Integer = 1 To 81
                    Dim obj4 As Control = FindControl(Me, "Num" + J.ToString)
                    If IsNumeric(obj4.Text) = False Then
                        ProcThis(J)
                        Return
                    End If
                Next

                Return
            End If
        Next

        For N As Integer = 1 To 81

            Dim str2 As String = ""
            For J As Integer = 1 To 9
                Dim obj2 As Control = FindControl(Me, "N" + N.ToString + "L" + J.ToString)

                If obj2.Visible = True Then
                    str2 = str2 + J.ToString
                End If
            Next


            ' Three-candidate cells always try their smallest digit, whatever RevSW holds, and are
            ' marked orange instead of aqua.
            If str2.Length = 3 Then
                Dim Obj3 As Control = FindControl(Me, "Num" + N.ToString)

                InSuuji = str2.Substring(0, 1)

                InMode = 1
                ProcThis(N)
                Obj3.BackColor = Color.Orange
                Button8.PerformClick()
                For J As Integer = 1 To 81
                    Dim obj4 As Control = FindControl(Me, "Num" + J.ToString)
                    If IsNumeric(obj4.Text) = False Then
                        ProcThis(J)
                        Return
                    End If
                Next
                Return
            End If
        Next

    End Sub
End Class
