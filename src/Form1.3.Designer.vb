Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.N37L9.Size = New System.Drawing.Size(14, 16)
        Me.N37L9.TabIndex = 1
        Me.N37L9.Text = "9"
        '
        'N39L6
        '
        Me.N39L6.Location = New System.Drawing.Point(123, 66)
        Me.N39L6.Name = "N39L6"
        Me.N39L6.Size = New System.Drawing.Size(14, 16)
        Me.N39L6.TabIndex = 1
        Me.N39L6.Text = "6"
        '
        'N48L6
        '
        Me.N48L6.Location = New System.Drawing.Point(123, 115)
        Me.N48L6.Name = "N48L6"
        Me.N48L6.Size = New System.Drawing.Size(14, 16)
        Me.N48L6.TabIndex = 1
        Me.N48L6.Text = "6"
        '
        'N28L9
        '
        Me.N28L9.Location = New System.Drawing.Point(30, 32)
        Me.N28L9.Name = "N28L9"
        Me.N28L9.Size = New System.Drawing.Size(14, 16)
        Me.N28L9.TabIndex = 1
        Me.N28L9.Text = "9"
        '
        'N47L6
        '
        Me.N47L6.Location = New System.Drawing.Point(76, 114)
        Me.N47L6.Name = "N47L6"
        Me.N47L6.Size = New System.Drawing.Size(14, 16)
        Me.N47L6.TabIndex = 1
        Me.N47L6.Text = "6"
        '
        'N38L6
        '
        Me.N38L6.Location = New System.Drawing.Point(76, 67)
        Me.N38L6.Name = "N38L6"
        Me.N38L6.Size = New System.Drawing.Size(14, 16)
        Me.N38L6.TabIndex = 1
        Me.N38L6.Text = "6"
        '
        'N46L6
        '
        Me.N46L6.Location = New System.Drawing.Point(30, 115)
        Me.N46L6.Name = "N46L6"
        Me.N46L6.Size = New System.Drawing.Size(14, 16)
        Me.N46L6.TabIndex = 1
        Me.N46L6.Text = "6"
        '
        'N29L3
        '
        Me.N29L3.Location = New System.Drawing.Point(76, 4)
        Me.N29L3.Name = "N29L3"
        Me.N29L3.Size = New System.Drawing.Size(14, 16)
        Me.N29L3.TabIndex = 1
        Me.N29L3.Text = "3"
        '
        'N37L6
        '
        Me.N37L6.Location = New System.Drawing.Point(30, 67)
        Me.N37L6.Name = "N37L6"
        Me.N37L6.Size = New System.Drawing.Size(14, 16)
        Me.N37L6.TabIndex = 1
        Me.N37L6.Text = "6"
        '
        'N30L8
        '
        Me.N30L8.Location = New System.Drawing.Point(109, 32)
        Me.N30L8.Name = "N30L8"
        Me.N30L8.Size = New System.Drawing.Size(14, 16)
        Me.N30L8.TabIndex = 1
        Me.N30L8.Text = "8"
        '
        'N39L3
        '
        Me.N39L3.Location = New System.Drawing.Point(123, 52)
        Me.N39L3.Name = "N39L3"
        Me.N39L3.Size = New System.Drawing.Size(14, 16)
        Me.N39L3.TabIndex = 1
        Me.N39L3.Text = "3"
        '
        'N48L3
        '
        Me.N48L3.Location = New System.Drawing.Point(123, 101)
        Me.N48L3.Name = "N48L3"
        Me.N48L3.Size = New System.Drawing.Size(14, 16)
        Me.N48L3.TabIndex = 1
        Me.N48L3.Text = "3"
        '
        'N28L6
        '
        Me.N28L6.Location = New System.Drawing.Point(30, 18)
        Me.N28L6.Name = "N28L6"
        Me.N28L6.Size = New System.Drawing.Size(14, 16)
        Me.N28L6.TabIndex = 1
        Me.N28L6.Text = "6"
        '
        'N47L3
        '
        Me.N47L3.Location = New System.Drawing.Point(76, 100)
        Me.N47L3.Name = "N47L3"
        Me.N47L3.Size = New System.Drawing.Size(14, 16)
        Me.N47L3.TabIndex = 1
        Me.N47L3.Text = "3"
        '
        'N38L3
        '
        Me.N38L3.Location = New System.Drawing.Point(76, 53)
        Me.N38L3.Name = "N38L3"
        Me.N38L3.Size = New System.Drawing.Size(14, 16)
        Me.N38L3.TabIndex = 1
        Me.N38L3.Text = "3"
        '
        'N46L3
        '
        Me.N46L3.Location = New System.Drawing.Point(30, 101)
        Me.N46L3.Name = "N46L3"
        Me.N46L3.Size = New System.Drawing.Size(14, 16)
        Me.N46L3.TabIndex = 1
        Me.N46L3.Text = "3"
        '
        'N29L8
        '
        Me.N29L8.Location = New System.Drawing.Point(62, 32)
        Me.N29L8.Name = "N29L8"
        Me.N29L8.Size = New System.Drawing.Size(14, 16)
        Me.N29L8.TabIndex = 1
        Me.N29L8.Text = "8"
        '
        'N37L3
        '
        Me.N37L3.Location = New System.Drawing.Point(30, 53)
        Me.N37L3.Name = "N37L3"
        Me.N37L3.Size = New System.Drawing.Size(14, 16)
        Me.N37L3.TabIndex = 1
        Me.N37L3.Text = "3"
        '
        'N30L5
        '
        Me.N30L5.Location = New System.Drawing.Point(109, 18)
        Me.N30L5.Name = "N30L5"
        Me.N30L5.Size = New System.Drawing.Size(14, 16)
        Me.N30L5.TabIndex = 1
        Me.N30L5.Text = "5"
        '
        'N39L8
        '
        Me.N39L8.Location = New System.Drawing.Point(109, 80)
        Me.N39L8.Name = "N39L8"
        Me.N39L8.Size = New System.Drawing.Size(14, 16)
        Me.N39L8.TabIndex = 1
        Me.N39L8.Text = "8"
        '
        'N48L8
        '
        Me.N48L8.Location = New System.Drawing.Point(109, 128)
        Me.N48L8.Name = "N48L8"
        Me.N48L8.Size = New System.Drawing.Size(14, 16)
        Me.N48L8.TabIndex = 1
        Me.N48L8.Text = "8"
        '
        'N28L3
        '
        Me.N28L3.Location = New System.Drawing.Point(30, 4)
        Me.N28L3.Name = "N28L3"
        Me.N28L3.Size = New System.Drawing.Size(14, 16)
        Me.N28L3.TabIndex = 1
        Me.N28L3.Text = "3"
        '
        'N47L8
        '
        Me.N47L8.Location = New System.Drawing.Point(62, 127)
        Me.N47L8.Name = "N47L8"
        Me.N47L8.Size = New System.Drawing.Size(14, 16)
        Me.N47L8.TabIndex = 1
        Me.N47L8.Text = "8"
        '
        'N38L8
        '
        Me.N38L8.Location = New System.Drawing.Point(62, 80)
        Me.N38L8.Name = "N38L8"
        Me.N38L8.Size = New System.Drawing.Size(14, 16)
        Me.N38L8.TabIndex = 1
        Me.N38L8.Text = "8"
        '
        'N46L8
        '
        Me.N46L8.Location = New System.Drawing.Point(16, 128)
        Me.N46L8.Name = "N46L8"
        Me.N46L8.Size = New System.Drawing.Size(14, 16)
        Me.N46L8.TabIndex = 1
        Me.N46L8.Text = "8"
        '
        'N29L5
        '
        Me.N29L5.Location = New System.Drawing.Point(62, 18)
        Me.N29L5.Name = "N29L5"
        Me.N29L5.Size = New System.Drawing.Size(14, 16)
        Me.N29L5.TabIndex = 1
        Me.N29L5.Text = "5"
        '
        'N37L8
        '
        Me.N37L8.Location = New System.Drawing.Point(16, 80)
        Me.N37L8.Name = "N37L8"
        Me.N37L8.Size = New System.Drawing.Size(14, 16)
        Me.N37L8.TabIndex = 1
        Me.N37L8.Text = "8"
        '
        'N30L2
        '
        Me.N30L2.Location = New System.Drawing.Point(109, 4)
        Me.N30L2.Name = "N30L2"
        Me.N30L2.Size = New System.Drawing.Size(14, 16)
        Me.N30L2.TabIndex = 1
        Me.N30L2.Text = "2"
        '
        'N39L5
        '
        Me.N39L5.Location = New System.Drawing.Point(109, 66)
        Me.N39L5.Name = "N39L5"
        Me.N39L5.Size = New System.Drawing.Size(14, 16)
        Me.N39L5.TabIndex = 1
        Me.N39L5.Text = "5"
        '
        'N48L5
        '
        Me.N48L5.Location = New System.Drawing.Point(109, 115)
        Me.N48L5.Name = "N48L5"
        Me.N48L5.Size = New System.Drawing.Size(14, 16)
        Me.N48L5.TabIndex = 1
        Me.N48L5.Text = "5"
        '
        'N28L8
        '
        Me.N28L8.Location = New System.Drawing.Point(16, 31)
        Me.N28L8.Name = "N28L8"
        Me.N28L8.Size = New System.Drawing.Size(14, 16)
        Me.N28L8.TabIndex = 1
        Me.N28L8.Text = "8"
        '
        'N47L5
        '
        Me.N47L5.Location = New System.Drawing.Point(62, 114)
        Me.N47L5.Name = "N47L5"
        Me.N47L5.Size = New System.Drawing.Size(14, 16)
        Me.N47L5.TabIndex = 1
        Me.N47L5.Text = "5"
        '
        'N38L5
        '
        Me.N38L5.Location = New System.Drawing.Point(62, 67)
        Me.N38L5.Name = "N38L5"
        Me.N38L5.Size = New System.Drawing.Size(14, 16)
        Me.N38L5.TabIndex = 1
        Me.N38L5.Text = "5"
        '
        'N46L5
        '
        Me.N46L5.Location = New System.Drawing.Point(16, 115)
        Me.N46L5.Name = "N46L5"
        Me.N46L5.Size = New System.Drawing.Size(14, 16)
        Me.N46L5.TabIndex = 1
        Me.N46L5.Text = "5"
        '
        'N29L2
        '
        Me.N29L2.Location = New System.Drawing.Point(62, 4)
        Me.N29L2.Name = "N29L2"
        Me.N29L2.Size = New System.Drawing.Size(14, 16)
        Me.N29L2.TabIndex = 1
        Me.N29L2.Text = "2"
        '
        'N37L5
        '
        Me.N37L5.Location = New System.Drawing.Point(16, 67)
        Me.N37L5.Name = "N37L5"
        Me.N37L5.Size = New System.Drawing.Size(14, 16)
        Me.N37L5.TabIndex = 1
        Me.N37L5.Text = "5"
        '
        'N30L7
        '
        Me.N30L7.Location = New System.Drawing.Point(96, 32)
        Me.N30L7.Name = "N30L7"
        Me.N30L7.Size = New System.Drawing.Size(14, 16)
        Me.N30L7.TabIndex = 1
        Me.N30L7.Text = "7"
        '
        'N39L2
        '
        Me.N39L2.Location = New System.Drawing.Point(109, 52)
        Me.N39L2.Name = "N39L2"
        Me.N39L2.Size = New System.Drawing.Size(14, 16)
        Me.N39L2.TabIndex = 1
        Me.N39L2.Text = "2"
        '
        'N48L2
        '
        Me.N48L2.Location = New System.Drawing.Point(109, 101)
        Me.N48L2.Name = "N48L2"
        Me.N48L2.Size = New System.Drawing.Size(14, 16)
        Me.N48L2.TabIndex = 1
        Me.N48L2.Text = "2"
        '
        'N28L5
        '
        Me.N28L5.Location = New System.Drawing.Point(16, 18)
        Me.N28L5.Name = "N28L5"
        Me.N28L5.Size = New System.Drawing.Size(14, 16)
        Me.N28L5.TabIndex = 1
        Me.N28L5.Text = "5"
        '
        'N47L2
        '
        Me.N47L2.Location = New System.Drawing.Point(62, 100)
        Me.N47L2.Name = "N47L2"
        Me.N47L2.Size = New System.Drawing.Size(14, 16)
        Me.N47L2.TabIndex = 1
        Me.N47L2.Text = "2"
        '
        'N38L2
        '
        Me.N38L2.Location = New System.Drawing.Point(62, 53)
        Me.N38L2.Name = "N38L2"
        Me.N38L2.Size = New System.Drawing.Size(14, 16)
        Me.N38L2.TabIndex = 1
        Me.N38L2.Text = "2"
        '
        'N46L2
        '
        Me.N46L2.Location = New System.Drawing.Point(16, 101)
        Me.N46L2.Name = "N46L2"
        Me.N46L2.Size = New System.Drawing.Size(14, 16)
        Me.N46L2.TabIndex = 1
        Me.N46L2.Text = "2"
        '
        'N29L7
        '
        Me.N29L7.Location = New System.Drawing.Point(49, 32)
        Me.N29L7.Name = "N29L7"
        Me.N29L7.Size = New System.Drawing.Size(14, 16)
        Me.N29L7.TabIndex = 1
        Me.N29L7.Text = "7"
        '
        'N37L2
        '
        Me.N37L2.Location = New System.Drawing.Point(16, 53)
        Me.N37L2.Name = "N37L2"
        Me.N37L2.Size = New System.Drawing.Size(14, 16)
        Me.N37L2.TabIndex = 1
        Me.N37L2.Text = "2"
        '
        'N30L4
        '
        Me.N30L4.Location = New System.Drawing.Point(96, 18)
        Me.N30L4.Name = "N30L4"
        Me.N30L4.Size = New System.Drawing.Size(14, 16)
        Me.N30L4.TabIndex = 1
        Me.N30L4.Text = "4"
        '
        'N39L7
        '
        Me.N39L7.Location = New System.Drawing.Point(96, 80)
        Me.N39L7.Name = "N39L7"
        Me.N39L7.Size = New System.Drawing.Size(14, 16)
        Me.N39L7.TabIndex = 1
        Me.N39L7.Text = "7"
        '
        'N48L7
        '
        Me.N48L7.Location = New System.Drawing.Point(96, 129)
        Me.N48L7.Name = "N48L7"
        Me.N48L7.Size = New System.Drawing.Size(14, 16)
        Me.N48L7.TabIndex = 1
        Me.N48L7.Text = "7"
        '
        'N28L2
        '
        Me.N28L2.Location = New System.Drawing.Point(16, 4)
        Me.N28L2.Name = "N28L2"
        Me.N28L2.Size = New System.Drawing.Size(14, 16)
        Me.N28L2.TabIndex = 1
        Me.N28L2.Text = "2"
        '
        'N47L7
        '
        Me.N47L7.Location = New System.Drawing.Point(49, 128)
        Me.N47L7.Name = "N47L7"
        Me.N47L7.Size = New System.Drawing.Size(14, 16)
        Me.N47L7.TabIndex = 1
        Me.N47L7.Text = "7"
        '
        'N38L7
        '
        Me.N38L7.Location = New System.Drawing.Point(49, 81)
        Me.N38L7.Name = "N38L7"
        Me.N38L7.Size = New System.Drawing.Size(14, 16)
        Me.N38L7.TabIndex = 1
        Me.N38L7.Text = "7"
        '
        'N46L7
        '
        Me.N46L7.Location = New System.Drawing.Point(3, 129)
        Me.N46L7.Name = "N46L7"
        Me.N46L7.Size = New System.Drawing.Size(14, 16)
        Me.N46L7.TabIndex = 1
        Me.N46L7.Text = "7"
        '
        'N29L4
        '
        Me.N29L4.Location = New System.Drawing.Point(49, 18)
        Me.N29L4.Name = "N29L4"
        Me.N29L4.Size = New System.Drawing.Size(14, 16)
        Me.N29L4.TabIndex = 1
        Me.N29L4.Text = "4"
        '
        'N37L7
        '
        Me.N37L7.Location = New System.Drawing.Point(3, 81)
        Me.N37L7.Name = "N37L7"
        Me.N37L7.Size = New System.Drawing.Size(14, 16)
        Me.N37L7.TabIndex = 1
        Me.N37L7.Text = "7"
        '
        'N39L4
        '
        Me.N39L4.Location = New System.Drawing.Point(96, 66)
        Me.N39L4.Name = "N39L4"
        Me.N39L4.Size = New System.Drawing.Size(14, 16)
        Me.N39L4.TabIndex = 1
        Me.N39L4.Text = "4"
        '
        'N39L1
        '
        Me.N39L1.Location = New System.Drawing.Point(96, 52)
        Me.N39L1.Name = "N39L1"
        Me.N39L1.Size = New System.Drawing.Size(14, 16)
        Me.N39L1.TabIndex = 1
        Me.N39L1.Text = "1"
        '
        'N48L4
        '
        Me.N48L4.Location = New System.Drawing.Point(96, 115)
        Me.N48L4.Name = "N48L4"
        Me.N48L4.Size = New System.Drawing.Size(14, 16)
        Me.N48L4.TabIndex = 1
        Me.N48L4.Text = "4"
        '
        'N30L1
        '
        Me.N30L1.Location = New System.Drawing.Point(96, 4)
        Me.N30L1.Name = "N30L1"
        Me.N30L1.Size = New System.Drawing.Size(14, 16)
        Me.N30L1.TabIndex = 1
        Me.N30L1.Text = "1"
        '
        'N48L1
        '
        Me.N48L1.Location = New System.Drawing.Point(96, 101)
        Me.N48L1.Name = "N48L1"
        Me.N48L1.Size = New System.Drawing.Size(14, 16)
        Me.N48L1.TabIndex = 1
        Me.N48L1.Text = "1"
        '
        'N47L4
        '
        Me.N47L4.Location = New System.Drawing.Point(49, 114)
        Me.N47L4.Name = "N47L4"
        Me.N47L4.Size = New System.Drawing.Size(14, 16)
        Me.N47L4.TabIndex = 1
        Me.N47L4.Text = "4"
        '
        'N47L1
        '
        Me.N47L1.Location = New System.Drawing.Point(49, 100)
        Me.N47L1.Name = "N47L1"
        Me.N47L1.Size = New System.Drawing.Size(14, 16)
        Me.N47L1.TabIndex = 1
        Me.N47L1.Text = "1"
        '
        'N38L4
        '
        Me.N38L4.Location = New System.Drawing.Point(49, 67)
        Me.N38L4.Name = "N38L4"
        Me.N38L4.Size = New System.Drawing.Size(14, 16)
        Me.N38L4.TabIndex = 1
        Me.N38L4.Text = "4"
        '
        'N46L4
        '
        Me.N46L4.Location = New System.Drawing.Point(3, 115)
        Me.N46L4.Name = "N46L4"
        Me.N46L4.Size = New System.Drawing.Size(14, 16)
        Me.N46L4.TabIndex = 1
        Me.N46L4.Text = "4"
        '
        'N28L7
        '
        Me.N28L7.Location = New System.Drawing.Point(3, 32)
        Me.N28L7.Name = "N28L7"
        Me.N28L7.Size = New System.Drawing.Size(14, 16)
        Me.N28L7.TabIndex = 1
        Me.N28L7.Text = "7"
        '
        'N37L4
        '
        Me.N37L4.Location = New System.Drawing.Point(3, 67)
        Me.N37L4.Name = "N37L4"
        Me.N37L4.Size = New System.Drawing.Size(14, 16)
        Me.N37L4.TabIndex = 1
        Me.N37L4.Text = "4"
        '
        'N29L1
        '
        Me.N29L1.Location = New System.Drawing.Point(49, 4)
        Me.N29L1.Name = "N29L1"
        Me.N29L1.Size = New System.Drawing.Size(14, 16)
        Me.N29L1.TabIndex = 1
        Me.N29L1.Text = "1"
        '
        'N28L4
        '
        Me.N28L4.Location = New System.Drawing.Point(3, 18)
        Me.N28L4.Name = "N28L4"
        Me.N28L4.Size = New System.Drawing.Size(14, 16)
        Me.N28L4.TabIndex = 1
        Me.N28L4.Text = "4"
        '
        'Num48
        '
        Me.Num48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num48.Location = New System.Drawing.Point(94, 99)
        Me.Num48.Name = "Num48"
        Me.Num48.Size = New System.Drawing.Size(45, 47)
        Me.Num48.TabIndex = 0
        '
        'Num39
        '
        Me.Num39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num39.Location = New System.Drawing.Point(94, 51)
        Me.Num39.Name = "Num39"
        Me.Num39.Size = New System.Drawing.Size(45, 47)
        Me.Num39.TabIndex = 0
        '
        'Num47
        '
        Me.Num47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num47.Location = New System.Drawing.Point(48, 99)
        Me.Num47.Name = "Num47"
        Me.Num47.Size = New System.Drawing.Size(45, 47)
        Me.Num47.TabIndex = 0
        '
        'Num30
        '
        Me.Num30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num30.Location = New System.Drawing.Point(94, 2)
        Me.Num30.Name = "Num30"
        Me.Num30.Size = New System.Drawing.Size(45, 47)
        Me.Num30.TabIndex = 0
        '
        'N38L1
        '
        Me.N38L1.Location = New System.Drawing.Point(49, 53)
        Me.N38L1.Name = "N38L1"
        Me.N38L1.Size = New System.Drawing.Size(14, 16)
        Me.N38L1.TabIndex = 1
        Me.N38L1.Text = "1"
        '
        'N46L1
        '
        Me.N46L1.Location = New System.Drawing.Point(3, 101)
        Me.N46L1.Name = "N46L1"
        Me.N46L1.Size = New System.Drawing.Size(14, 16)
        Me.N46L1.TabIndex = 1
        Me.N46L1.Text = "1"
        '
        'Num38
        '
        Me.Num38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num38.Location = New System.Drawing.Point(48, 51)
        Me.Num38.Name = "Num38"
        Me.Num38.Size = New System.Drawing.Size(45, 47)
        Me.Num38.TabIndex = 0
        '
        'N37L1
        '
        Me.N37L1.Location = New System.Drawing.Point(3, 53)
        Me.N37L1.Name = "N37L1"
        Me.N37L1.Size = New System.Drawing.Size(14, 16)
        Me.N37L1.TabIndex = 1
        Me.N37L1.Text = "1"
        '
        'Num46
        '
        Me.Num46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num46.Location = New System.Drawing.Point(2, 99)
        Me.Num46.Name = "Num46"
        Me.Num46.Size = New System.Drawing.Size(45, 47)
        Me.Num46.TabIndex = 0
        '
        'N28L1
        '
        Me.N28L1.Location = New System.Drawing.Point(3, 4)
        Me.N28L1.Name = "N28L1"
        Me.N28L1.Size = New System.Drawing.Size(14, 16)
        Me.N28L1.TabIndex = 1
        Me.N28L1.Text = "1"
        '
        'Num37
        '
        Me.Num37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num37.Location = New System.Drawing.Point(2, 51)
        Me.Num37.Name = "Num37"
        Me.Num37.Size = New System.Drawing.Size(45, 47)
        Me.Num37.TabIndex = 0
        '
        'Num29
        '
        Me.Num29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num29.Location = New System.Drawing.Point(48, 2)
        Me.Num29.Name = "Num29"
        Me.Num29.Size = New System.Drawing.Size(45, 47)
        Me.Num29.TabIndex = 0
        '
        'Num28
        '
        Me.Num28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num28.Location = New System.Drawing.Point(2, 2)
        Me.Num28.Name = "Num28"
        Me.Num28.Size = New System.Drawing.Size(45, 47)
        Me.Num28.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox5.Controls.Add(Me.N33L9)
        Me.GroupBox5.Controls.Add(Me.N33L6)
        Me.GroupBox5.Controls.Add(Me.N32L9)
        Me.GroupBox5.Controls.Add(Me.N32L6)
        Me.GroupBox5.Controls.Add(Me.N33L3)
        Me.GroupBox5.Controls.Add(Me.N42L9)
        Me.GroupBox5.Controls.Add(Me.N41L9)
        Me.GroupBox5.Controls.Add(Me.N51L9)
        Me.GroupBox5.Controls.Add(Me.N50L9)
        Me.GroupBox5.Controls.Add(Me.N49L9)
        Me.GroupBox5.Controls.Add(Me.N40L9)
        Me.GroupBox5.Controls.Add(Me.N42L6)
        Me.GroupBox5.Controls.Add(Me.N51L6)
        Me.GroupBox5.Controls.Add(Me.N31L9)
        Me.GroupBox5.Controls.Add(Me.N50L6)
        Me.GroupBox5.Controls.Add(Me.N41L6)
        Me.GroupBox5.Controls.Add(Me.N49L6)
        Me.GroupBox5.Controls.Add(Me.N32L3)
        Me.GroupBox5.Controls.Add(Me.N40L6)
        Me.GroupBox5.Controls.Add(Me.N33L8)
        Me.GroupBox5.Controls.Add(Me.N42L3)
        Me.GroupBox5.Controls.Add(Me.N51L3)
        Me.GroupBox5.Controls.Add(Me.N31L6)
        Me.GroupBox5.Controls.Add(Me.N50L3)
        Me.GroupBox5.Controls.Add(Me.N41L3)
        Me.GroupBox5.Controls.Add(Me.N49L3)
        Me.GroupBox5.Controls.Add(Me.N32L8)
        Me.GroupBox5.Controls.Add(Me.N40L3)
        Me.GroupBox5.Controls.Add(Me.N33L5)
        Me.GroupBox5.Controls.Add(Me.N42L8)
        Me.GroupBox5.Controls.Add(Me.N51L8)
        Me.GroupBox5.Controls.Add(Me.N31L3)
        Me.GroupBox5.Controls.Add(Me.N50L8)
        Me.GroupBox5.Controls.Add(Me.N41L8)
        Me.GroupBox5.Controls.Add(Me.N49L8)
        Me.GroupBox5.Controls.Add(Me.N32L5)
        Me.GroupBox5.Controls.Add(Me.N40L8)
        Me.GroupBox5.Controls.Add(Me.N33L2)
        Me.GroupBox5.Controls.Add(Me.N42L5)
        Me.GroupBox5.Controls.Add(Me.N51L5)
        Me.GroupBox5.Controls.Add(Me.N31L8)
        Me.GroupBox5.Controls.Add(Me.N50L5)
        Me.GroupBox5.Controls.Add(Me.N41L5)
        Me.GroupBox5.Controls.Add(Me.N49L5)
        Me.GroupBox5.Controls.Add(Me.N32L2)
        Me.GroupBox5.Controls.Add(Me.N40L5)
        Me.GroupBox5.Controls.Add(Me.N33L7)
        Me.GroupBox5.Controls.Add(Me.N42L2)
        Me.GroupBox5.Controls.Add(Me.N51L2)
        Me.GroupBox5.Controls.Add(Me.N31L5)
        Me.GroupBox5.Controls.Add(Me.N50L2)
        Me.GroupBox5.Controls.Add(Me.N41L2)
        Me.GroupBox5.Controls.Add(Me.N49L2)
        Me.GroupBox5.Controls.Add(Me.N32L7)
        Me.GroupBox5.Controls.Add(Me.N40L2)
        Me.GroupBox5.Controls.Add(Me.N33L4)
        Me.GroupBox5.Controls.Add(Me.N42L7)
        Me.GroupBox5.Controls.Add(Me.N51L7)
        Me.GroupBox5.Controls.Add(Me.N31L2)
        Me.GroupBox5.Controls.Add(Me.N50L7)
        Me.GroupBox5.Controls.Add(Me.N41L7)
        Me.GroupBox5.Controls.Add(Me.N49L7)
        Me.GroupBox5.Controls.Add(Me.N32L4)
        Me.GroupBox5.Controls.Add(Me.N40L7)
        Me.GroupBox5.Controls.Add(Me.N42L4)
        Me.GroupBox5.Controls.Add(Me.N42L1)
        Me.GroupBox5.Controls.Add(Me.N51L4)
        Me.GroupBox5.Controls.Add(Me.N33L1)
        Me.GroupBox5.Controls.Add(Me.N51L1)
        Me.GroupBox5.Controls.Add(Me.N50L4)
        Me.GroupBox5.Controls.Add(Me.N50L1)
        Me.GroupBox5.Controls.Add(Me.N41L4)
        Me.GroupBox5.Controls.Add(Me.N49L4)
        Me.GroupBox5.Controls.Add(Me.N31L7)
        Me.GroupBox5.Controls.Add(Me.N40L4)
        Me.GroupBox5.Controls.Add(Me.N32L1)
        Me.GroupBox5.Controls.Add(Me.N31L4)
        Me.GroupBox5.Controls.Add(Me.Num51)
        Me.GroupBox5.Controls.Add(Me.Num42)
        Me.GroupBox5.Controls.Add(Me.Num50)
        Me.GroupBox5.Controls.Add(Me.Num33)
        Me.GroupBox5.Controls.Add(Me.N41L1)
        Me.GroupBox5.Controls.Add(Me.N49L1)
        Me.GroupBox5.Controls.Add(Me.Num41)
        Me.GroupBox5.Controls.Add(Me.N40L1)
        Me.GroupBox5.Controls.Add(Me.Num49)
        Me.GroupBox5.Controls.Add(Me.N31L1)
        Me.GroupBox5.Controls.Add(Me.Num40)
        Me.GroupBox5.Controls.Add(Me.Num32)
        Me.GroupBox5.Controls.Add(Me.Num31)
        Me.GroupBox5.Location = New System.Drawing.Point(161, 176)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(140, 148)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        '
        'N33L9
        '
        Me.N33L9.Location = New System.Drawing.Point(123, 32)
        Me.N33L9.Name = "N33L9"
        Me.N33L9.Size = New System.Drawing.Size(14, 16)
        Me.N33L9.TabIndex = 1
        Me.N33L9.Text = "9"
        '
        'N33L6
        '
        Me.N33L6.Location = New System.Drawing.Point(123, 18)
        Me.N33L6.Name = "N33L6"
        Me.N33L6.Size = New System.Drawing.Size(14, 16)
        Me.N33L6.TabIndex = 1
        Me.N33L6.Text = "6"
        '
        'N32L9
        '
        Me.N32L9.Location = New System.Drawing.Point(76, 32)
        Me.N32L9.Name = "N32L9"
        Me.N32L9.Size = New System.Drawing.Size(14, 16)
        Me.N32L9.TabIndex = 1
        Me.N32L9.Text = "9"
        '
        'N32L6
        '
        Me.N32L6.Location = New System.Drawing.Point(76, 18)
        Me.N32L6.Name = "N32L6"
        Me.N32L6.Size = New System.Drawing.Size(14, 16)
        Me.N32L6.TabIndex = 1
        Me.N32L6.Text = "6"
        '
        'N33L3
        '
        Me.N33L3.Location = New System.Drawing.Point(123, 4)
        Me.N33L3.Name = "N33L3"
        Me.N33L3.Size = New System.Drawing.Size(14, 16)
        Me.N33L3.TabIndex = 1
        Me.N33L3.Text = "3"
        '
        'N42L9
        '
        Me.N42L9.Location = New System.Drawing.Point(123, 81)
        Me.N42L9.Name = "N42L9"
        Me.N42L9.Size = New System.Drawing.Size(14, 16)
        Me.N42L9.TabIndex = 1
        Me.N42L9.Text = "9"
        '
        'N41L9
        '
        Me.N41L9.Location = New System.Drawing.Point(76, 81)
        Me.N41L9.Name = "N41L9"
        Me.N41L9.Size = New System.Drawing.Size(14, 16)
        Me.N41L9.TabIndex = 1
        Me.N41L9.Text = "9"
        '
        'N51L9
        '
        Me.N51L9.Location = New System.Drawing.Point(123, 129)
        Me.N51L9.Name = "N51L9"
        Me.N51L9.Size = New System.Drawing.Size(14, 16)
        Me.N51L9.TabIndex = 1
        Me.N51L9.Text = "9"
        '
        'N50L9
        '
        Me.N50L9.Location = New System.Drawing.Point(76, 128)
        Me.N50L9.Name = "N50L9"
        Me.N50L9.Size = New System.Drawing.Size(14, 16)
        Me.N50L9.TabIndex = 1
        Me.N50L9.Text = "9"
        '
        'N49L9
        '
        Me.N49L9.Location = New System.Drawing.Point(30, 129)
        Me.N49L9.Name = "N49L9"
        Me.N49L9.Size = New System.Drawing.Size(14, 16)
        Me.N49L9.TabIndex = 1
        Me.N49L9.Text = "9"
        '
        'N40L9
        '
        Me.N40L9.Location = New System.Drawing.Point(30, 81)
        Me.N40L9.Name = "N40L9"
        Me.N40L9.Size = New System.Drawing.Size(14, 16)
        Me.N40L9.TabIndex = 1
        Me.N40L9.Text = "9"
        '
        'N42L6
        '
        Me.N42L6.Location = New System.Drawing.Point(123, 66)
        Me.N42L6.Name = "N42L6"
        Me.N42L6.Size = New System.Drawing.Size(14, 16)
        Me.N42L6.TabIndex = 1
        Me.N42L6.Text = "6"
        '
        'N51L6
        '
        Me.N51L6.Location = New System.Drawing.Point(123, 115)
        Me.N51L6.Name = "N51L6"
        Me.N51L6.Size = New System.Drawing.Size(14, 16)
        Me.N51L6.TabIndex = 1
        Me.N51L6.Text = "6"
        '
        'N31L9
        '
        Me.N31L9.Location = New System.Drawing.Point(30, 32)
        Me.N31L9.Name = "N31L9"
        Me.N31L9.Size = New System.Drawing.Size(14, 16)
        Me.N31L9.TabIndex = 1
        Me.N31L9.Text = "9"
        '
        'N50L6
        '
        Me.N50L6.Location = New System.Drawing.Point(76, 114)
        Me.N50L6.Name = "N50L6"
        Me.N50L6.Size = New System.Drawing.Size(14, 16)
        Me.N50L6.TabIndex = 1
        Me.N50L6.Text = "6"
        '
        'N41L6
        '
        Me.N41L6.Location = New System.Drawing.Point(76, 67)
        Me.N41L6.Name = "N41L6"
        Me.N41L6.Size = New System.Drawing.Size(14, 16)
        Me.N41L6.TabIndex = 1
        Me.N41L6.Text = "6"
        '
        'N49L6
        '
        Me.N49L6.Location = New System.Drawing.Point(30, 115)
        Me.N49L6.Name = "N49L6"
        Me.N49L6.Size = New System.Drawing.Size(14, 16)
        Me.N49L6.TabIndex = 1
        Me.N49L6.Text = "6"
        '
        'N32L3
        '
        Me.N32L3.Location = New System.Drawing.Point(76, 4)
        Me.N32L3.Name = "N32L3"
        Me.N32L3.Size = New System.Drawing.Size(14, 16)
        Me.N32L3.TabIndex = 1
        Me.N32L3.Text = "3"
        '
        'N40L6
        '
        Me.N40L6.Location = New System.Drawing.Point(30, 67)
        Me.N40L6.Name = "N40L6"
        Me.N40L6.Size = New System.Drawing.Size(14, 16)
        Me.N40L6.TabIndex = 1
        Me.N40L6.Text = "6"
        '
        'N33L8
        '
        Me.N33L8.Location = New System.Drawing.Point(109, 32)
        Me.N33L8.Name = "N33L8"
        Me.N33L8.Size = New System.Drawing.Size(14, 16)
        Me.N33L8.TabIndex = 1
        Me.N33L8.Text = "8"
        '
        'N42L3
        '
        Me.N42L3.Location = New System.Drawing.Point(123, 52)
        Me.N42L3.Name = "N42L3"
        Me.N42L3.Size = New System.Drawing.Size(14, 16)
        Me.N42L3.TabIndex = 1
        Me.N42L3.Text = "3"
        '
        'N51L3
        '
        Me.N51L3.Location = New System.Drawing.Point(123, 101)
        Me.N51L3.Name = "N51L3"
        Me.N51L3.Size = New System.Drawing.Size(14, 16)
        Me.N51L3.TabIndex = 1
        Me.N51L3.Text = "3"
        '
        'N31L6
        '
        Me.N31L6.Location = New System.Drawing.Point(30, 18)
        Me.N31L6.Name = "N31L6"
        Me.N31L6.Size = New System.Drawing.Size(14, 16)
        Me.N31L6.TabIndex = 1
        Me.N31L6.Text = "6"
        '
        'N50L3
        '
        Me.N50L3.Location = New System.Drawing.Point(76, 100)
        Me.N50L3.Name = "N50L3"
        Me.N50L3.Size = New System.Drawing.Size(14, 16)
        Me.N50L3.TabIndex = 1
        Me.N50L3.Text = "3"
        '
        'N41L3
        '
        Me.N41L3.Location = New System.Drawing.Point(76, 53)
        Me.N41L3.Name = "N41L3"
        Me.N41L3.Size = New System.Drawing.Size(14, 16)
        Me.N41L3.TabIndex = 1
        Me.N41L3.Text = "3"
        '
        'N49L3
        '
        Me.N49L3.Location = New System.Drawing.Point(30, 101)
        Me.N49L3.Name = "N49L3"
        Me.N49L3.Size = New System.Drawing.Size(14, 16)
        Me.N49L3.TabIndex = 1
        Me.N49L3.Text = "3"
        '
        'N32L8
        '
        Me.N32L8.Location = New System.Drawing.Point(62, 32)
        Me.N32L8.Name = "N32L8"
        Me.N32L8.Size = New System.Drawing.Size(14, 16)
        Me.N32L8.TabIndex = 1
        Me.N32L8.Text = "8"
        '
        'N40L3
        '
        Me.N40L3.Location = New System.Drawing.Point(30, 53)
        Me.N40L3.Name = "N40L3"
        Me.N40L3.Size = New System.Drawing.Size(14, 16)
        Me.N40L3.TabIndex = 1
        Me.N40L3.Text = "3"
        '
        'N33L5
        '
        Me.N33L5.Location = New System.Drawing.Point(109, 18)
        Me.N33L5.Name = "N33L5"
        Me.N33L5.Size = New System.Drawing.Size(14, 16)
        Me.N33L5.TabIndex = 1
        Me.N33L5.Text = "5"
        '
        'N42L8
        '
        Me.N42L8.Location = New System.Drawing.Point(109, 80)
        Me.N42L8.Name = "N42L8"
        Me.N42L8.Size = New System.Drawing.Size(14, 16)
        Me.N42L8.TabIndex = 1
        Me.N42L8.Text = "8"
        '
        'N51L8
        '
        Me.N51L8.Location = New System.Drawing.Point(109, 128)
        Me.N51L8.Name = "N51L8"
        Me.N51L8.Size = New System.Drawing.Size(14, 16)
        Me.N51L8.TabIndex = 1
        Me.N51L8.Text = "8"
        '
        'N31L3
        '
        Me.N31L3.Location = New System.Drawing.Point(30, 4)
        Me.N31L3.Name = "N31L3"
        Me.N31L3.Size = New System.Drawing.Size(14, 16)
        Me.N31L3.TabIndex = 1
        Me.N31L3.Text = "3"
        '
        'N50L8
        '
        Me.N50L8.Location = New System.Drawing.Point(62, 127)
        Me.N50L8.Name = "N50L8"
        Me.N50L8.Size = New System.Drawing.Size(14, 16)
        Me.N50L8.TabIndex = 1
        Me.N50L8.Text = "8"
        '
        'N41L8
        '
        Me.N41L8.Location = New System.Drawing.Point(62, 80)
        Me.N41L8.Name = "N41L8"
        Me.N41L8.Size = New System.Drawing.Size(14, 16)
        Me.N41L8.TabIndex = 1
        Me.N41L8.Text = "8"
        '
        'N49L8
        '
        Me.N49L8.Location = New System.Drawing.Point(16, 128)
        Me.N49L8.Name = "N49L8"
        Me.N49L8.Size = New System.Drawing.Size(14, 16)
        Me.N49L8.TabIndex = 1
        Me.N49L8.Text = "8"
        '
        'N32L5
        '
        Me.N32L5.Location = New System.Drawing.Point(62, 18)
        Me.N32L5.Name = "N32L5"
        Me.N32L5.Size = New System.Drawing.Size(14, 16)
        Me.N32L5.TabIndex = 1
        Me.N32L5.Text = "5"
        '
        'N40L8
        '
        Me.N40L8.Location = New System.Drawing.Point(16, 80)
        Me.N40L8.Name = "N40L8"
        Me.N40L8.Size = New System.Drawing.Size(14, 16)
        Me.N40L8.TabIndex = 1
        Me.N40L8.Text = "8"
        '
        'N33L2
        '
        Me.N33L2.Location = New System.Drawing.Point(109, 4)
        Me.N33L2.Name = "N33L2"
        Me.N33L2.Size = New System.Drawing.Size(14, 16)
        Me.N33L2.TabIndex = 1
        Me.N33L2.Text = "2"
        '
        'N42L5
        '
        Me.N42L5.Location = New System.Drawing.Point(109, 66)
        Me.N42L5.Name = "N42L5"
        Me.N42L5.Size = New System.Drawing.Size(14, 16)
        Me.N42L5.TabIndex = 1
        Me.N42L5.Text = "5"
        '
        'N51L5
        '
        Me.N51L5.Location = New System.Drawing.Point(109, 115)
        Me.N51L5.Name = "N51L5"
        Me.N51L5.Size = New System.Drawing.Size(14, 16)
        Me.N51L5.TabIndex = 1
        Me.N51L5.Text = "5"
        '
        'N31L8
        '
        Me.N31L8.Location = New System.Drawing.Point(16, 31)
        Me.N31L8.Name = "N31L8"
        Me.N31L8.Size = New System.Drawing.Size(14, 16)
        Me.N31L8.TabIndex = 1
        Me.N31L8.Text = "8"
        '
        'N50L5
        '
        Me.N50L5.Location = New System.Drawing.Point(62, 114)
        Me.N50L5.Name = "N50L5"
        Me.N50L5.Size = New System.Drawing.Size(14, 16)
        Me.N50L5.TabIndex = 1
        Me.N50L5.Text = "5"
        '
        'N41L5
        '
        Me.N41L5.Location = New System.Drawing.Point(62, 67)
        Me.N41L5.Name = "N41L5"
        Me.N41L5.Size = New System.Drawing.Size(14, 16)
        Me.N41L5.TabIndex = 1
        Me.N41L5.Text = "5"
        '
        'N49L5
        '
        Me.N49L5.Location = New System.Drawing.Point(16, 115)
        Me.N49L5.Name = "N49L5"
        Me.N49L5.Size = New System.Drawing.Size(14, 16)
        Me.N49L5.TabIndex = 1
        Me.N49L5.Text = "5"
        '
        'N32L2
        '
        Me.N32L2.Location = New System.Drawing.Point(62, 4)
        Me.N32L2.Name = "N32L2"
        Me.N32L2.Size = New System.Drawing.Size(14, 16)
        Me.N32L2.TabIndex = 1
        Me.N32L2.Text = "2"
        '
        'N40L5
        '
        Me.N40L5.Location = New System.Drawing.Point(16, 67)
        Me.N40L5.Name = "N40L5"
        Me.N40L5.Size = New System.Drawing.Size(14, 16)
        Me.N40L5.TabIndex = 1
        Me.N40L5.Text = "5"
        '
        'N33L7
        '
        Me.N33L7.Location = New System.Drawing.Point(96, 32)
        Me.N33L7.Name = "N33L7"
        Me.N33L7.Size = New System.Drawing.Size(14, 16)
        Me.N33L7.TabIndex = 1
        Me.N33L7.Text = "7"
        '
        'N42L2
        '
        Me.N42L2.Location = New System.Drawing.Point(109, 52)
        Me.N42L2.Name = "N42L2"
        Me.N42L2.Size = New System.Drawing.Size(14, 16)
        Me.N42L2.TabIndex = 1
        Me.N42L2.Text = "2"
        '
        'N51L2
        '
        Me.N51L2.Location = New System.Drawing.Point(109, 101)
        Me.N51L2.Name = "N51L2"
        Me.N51L2.Size = New System.Drawing.Size(14, 16)
        Me.N51L2.TabIndex = 1
        Me.N51L2.Text = "2"
        '
        'N31L5
        '
        Me.N31L5.Location = New System.Drawing.Point(16, 18)
        Me.N31L5.Name = "N31L5"
        Me.N31L5.Size = New System.Drawing.Size(14, 16)
        Me.N31L5.TabIndex = 1
        Me.N31L5.Text = "5"
        '
        'N50L2
        '
        Me.N50L2.Location = New System.Drawing.Point(62, 100)
        Me.N50L2.Name = "N50L2"
        Me.N50L2.Size = New System.Drawing.Size(14, 16)
        Me.N50L2.TabIndex = 1
        Me.N50L2.Text = "2"
        '
        'N41L2
        '
        Me.N41L2.Location = New System.Drawing.Point(62, 53)
        Me.N41L2.Name = "N41L2"
        Me.N41L2.Size = New System.Drawing.Size(14, 16)
        Me.N41L2.TabIndex = 1
        Me.N41L2.Text = "2"
        '
        'N49L2
        '
        Me.N49L2.Location = New System.Drawing.Point(16, 101)
        Me.N49L2.Name = "N49L2"
        Me.N49L2.Size = New System.Drawing.Size(14, 16)
        Me.N49L2.TabIndex = 1
        Me.N49L2.Text = "2"
        '
        'N32L7
        '
        Me.N32L7.Location = New System.Drawing.Point(49, 32)
        Me.N32L7.Name = "N32L7"
        Me.N32L7.Size = New System.Drawing.Size(14, 16)
        Me.N32L7.TabIndex = 1
        Me.N32L7.Text = "7"
        '
        'N40L2
        '
        Me.N40L2.Location = New System.Drawing.Point(16, 53)
        Me.N40L2.Name = "N40L2"
        Me.N40L2.Size = New System.Drawing.Size(14, 16)
        Me.N40L2.TabIndex = 1
        Me.N40L2.Text = "2"
        '
        'N33L4
        '
        Me.N33L4.Location = New System.Drawing.Point(96, 18)
        Me.N33L4.Name = "N33L4"
        Me.N33L4.Size = New System.Drawing.Size(14, 16)
        Me.N33L4.TabIndex = 1
        Me.N33L4.Text = "4"
        '
        'N42L7
        '
        Me.N42L7.Location = New System.Drawing.Point(96, 80)
        Me.N42L7.Name = "N42L7"
        Me.N42L7.Size = New System.Drawing.Size(14, 16)
        Me.N42L7.TabIndex = 1
        Me.N42L7.Text = "7"
        '
        'N51L7
        '
        Me.N51L7.Location = New System.Drawing.Point(96, 129)
        Me.N51L7.Name = "N51L7"
        Me.N51L7.Size = New System.Drawing.Size(14, 16)
        Me.N51L7.TabIndex = 1
        Me.N51L7.Text = "7"
        '
        'N31L2
        '
        Me.N31L2.Location = New System.Drawing.Point(16, 4)
        Me.N31L2.Name = "N31L2"
        Me.N31L2.Size = New System.Drawing.Size(14, 16)
        Me.N31L2.TabIndex = 1
        Me.N31L2.Text = "2"
        '
        'N50L7
        '
        Me.N50L7.Location = New System.Drawing.Point(49, 128)
        Me.N50L7.Name = "N50L7"
        Me.N50L7.Size = New System.Drawing.Size(14, 16)
        Me.N50L7.TabIndex = 1
        Me.N50L7.Text = "7"
        '
        'N41L7
        '
        Me.N41L7.Location = New System.Drawing.Point(49, 81)
        Me.N41L7.Name = "N41L7"
        Me.N41L7.Size = New System.Drawing.Size(14, 16)
        Me.N41L7.TabIndex = 1
        Me.N41L7.Text = "7"
        '
        'N49L7
        '
        Me.N49L7.Location = New System.Drawing.Point(3, 129)
        Me.N49L7.Name = "N49L7"
        Me.N49L7.Size = New System.Drawing.Size(14, 16)
        Me.N49L7.TabIndex = 1
        Me.N49L7.Text = "7"
        '
        'N32L4
        '
        Me.N32L4.Location = New System.Drawing.Point(49, 18)
        Me.N32L4.Name = "N32L4"
        Me.N32L4.Size = New System.Drawing.Size(14, 16)
        Me.N32L4.TabIndex = 1
        Me.N32L4.Text = "4"
        '
        'N40L7
        '
        Me.N40L7.Location = New System.Drawing.Point(3, 81)
        Me.N40L7.Name = "N40L7"
        Me.N40L7.Size = New System.Drawing.Size(14, 16)
        Me.N40L7.TabIndex = 1
        Me.N40L7.Text = "7"
        '
        'N42L4
        '
        Me.N42L4.Location = New System.Drawing.Point(96, 66)
        Me.N42L4.Name = "N42L4"
        Me.N42L4.Size = New System.Drawing.Size(14, 16)
        Me.N42L4.TabIndex = 1
        Me.N42L4.Text = "4"
        '
        'N42L1
        '
        Me.N42L1.Location = New System.Drawing.Point(96, 52)
        Me.N42L1.Name = "N42L1"
        Me.N42L1.Size = New System.Drawing.Size(14, 16)
        Me.N42L1.TabIndex = 1
        Me.N42L1.Text = "1"
        '
        'N51L4
        '
        Me.N51L4.Location = New System.Drawing.Point(96, 115)
        Me.N51L4.Name = "N51L4"
        Me.N51L4.Size = New System.Drawing.Size(14, 16)
        Me.N51L4.TabIndex = 1
        Me.N51L4.Text = "4"
        '
        'N33L1
        '
        Me.N33L1.Location = New System.Drawing.Point(96, 4)
        Me.N33L1.Name = "N33L1"
        Me.N33L1.Size = New System.Drawing.Size(14, 16)
        Me.N33L1.TabIndex = 1
        Me.N33L1.Text = "1"
        '
        'N51L1
        '
        Me.N51L1.Location = New System.Drawing.Point(96, 101)
        Me.N51L1.Name = "N51L1"
        Me.N51L1.Size = New System.Drawing.Size(14, 16)
        Me.N51L1.TabIndex = 1
        Me.N51L1.Text = "1"
        '
        'N50L4
        '
        Me.N50L4.Location = New System.Drawing.Point(49, 114)
        Me.N50L4.Name = "N50L4"
        Me.N50L4.Size = New System.Drawing.Size(14, 16)
        Me.N50L4.TabIndex = 1
        Me.N50L4.Text = "4"
        '
        'N50L1
        '
        Me.N50L1.Location = New System.Drawing.Point(49, 100)
        Me.N50L1.Name = "N50L1"
    End Sub

End Class
