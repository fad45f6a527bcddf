Partial Public Class Form1
    Inherits Form

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Label02.Size = New Drawing.Size(18, 18)
        Label02.TabIndex = 18
        Label02.Text = "2"
        Label02.TextAlign = ContentAlignment.MiddleCenter
        N73L9.Location = New Point(30, 129)
        N73L9.Name = "N73L9"
        N73L9.Size = New Size(14, 16)
        N73L9.TabIndex = 1
        N73L9.Text = "9"
        N64L9.Location = New Point(30, 81)
        N64L9.Name = "N64L9"
        N64L9.Size = New Size(14, 16)
        N64L9.TabIndex = 1
        N64L9.Text = "9"
        N66L6.Location = New Point(123, 66)
        N66L6.Name = "N66L6"
        N66L6.Size = New Size(14, 16)
        N66L6.TabIndex = 1
        N66L6.Text = "6"
        N75L6.Location = New Point(123, 115)
        N75L6.Name = "N75L6"
        N75L6.Size = New Size(14, 16)
        N75L6.TabIndex = 1
        N75L6.Text = "6"
        N55L9.Location = New Point(30, 32)
        N55L9.Name = "N55L9"
        N55L9.Size = New Size(14, 16)
        N55L9.TabIndex = 1
        N55L9.Text = "9"
        N74L6.Location = New Point(76, 114)
        N74L6.Name = "N74L6"
        N74L6.Size = New Size(14, 16)
        N74L6.TabIndex = 1
        N74L6.Text = "6"
        N65L6.Location = New Point(76, 67)
        N65L6.Name = "N65L6"
        N65L6.Size = New Size(14, 16)
        N65L6.TabIndex = 1
        N65L6.Text = "6"
        N73L6.Location = New Point(30, 115)
        N73L6.Name = "N73L6"
        N73L6.Size = New Size(14, 16)
        N73L6.TabIndex = 1
        N73L6.Text = "6"
        N56L3.Location = New Point(76, 4)
        N56L3.Name = "N56L3"
        N56L3.Size = New Size(14, 16)
        N56L3.TabIndex = 1
        N56L3.Text = "3"
        N64L6.Location = New Point(30, 67)
        N64L6.Name = "N64L6"
        N64L6.Size = New Size(14, 16)
        N64L6.TabIndex = 1
        N64L6.Text = "6"
        N57L8.Location = New Point(109, 32)
        N57L8.Name = "N57L8"
        N57L8.Size = New Size(14, 16)
        N57L8.TabIndex = 1
        N57L8.Text = "8"
        N66L3.Location = New Point(123, 52)
        N66L3.Name = "N66L3"
        N66L3.Size = New Size(14, 16)
        N66L3.TabIndex = 1
        N66L3.Text = "3"
        N75L3.Location = New Point(123, 101)
        N75L3.Name = "N75L3"
        N75L3.Size = New Size(14, 16)
        N75L3.TabIndex = 1
        N75L3.Text = "3"
        N55L6.Location = New Point(30, 18)
        N55L6.Name = "N55L6"
        N55L6.Size = New Size(14, 16)
        N55L6.TabIndex = 1
        N55L6.Text = "6"
        N74L3.Location = New Point(76, 100)
        N74L3.Name = "N74L3"
        N74L3.Size = New Size(14, 16)
        N74L3.TabIndex = 1
        N74L3.Text = "3"
        N65L3.Location = New Point(76, 53)
        N65L3.Name = "N65L3"
        N65L3.Size = New Size(14, 16)
        N65L3.TabIndex = 1
        N65L3.Text = "3"
        N73L3.Location = New Point(30, 101)
        N73L3.Name = "N73L3"
        N73L3.Size = New Size(14, 16)
        N73L3.TabIndex = 1
        N73L3.Text = "3"
        N56L8.Location = New Point(62, 32)
        N56L8.Name = "N56L8"
        N56L8.Size = New Size(14, 16)
        N56L8.TabIndex = 1
        N56L8.Text = "8"
        N64L3.Location = New Point(30, 53)
        N64L3.Name = "N64L3"
        N64L3.Size = New Size(14, 16)
        N64L3.TabIndex = 1
        N64L3.Text = "3"
        N57L5.Location = New Point(109, 18)
        N57L5.Name = "N57L5"
        N57L5.Size = New Size(14, 16)
        N57L5.TabIndex = 1
        N57L5.Text = "5"
        N66L8.Location = New Point(109, 80)
        N66L8.Name = "N66L8"
        N66L8.Size = New Size(14, 16)
        N66L8.TabIndex = 1
        N66L8.Text = "8"
        N75L8.Location = New Point(109, 128)
        N75L8.Name = "N75L8"
        N75L8.Size = New Size(14, 16)
        N75L8.TabIndex = 1
        N75L8.Text = "8"
        N55L3.Location = New Point(30, 4)
        N55L3.Name = "N55L3"
        N55L3.Size = New Size(14, 16)
        N55L3.TabIndex = 1
        N55L3.Text = "3"
        N74L8.Location = New Point(62, 127)
        N74L8.Name = "N74L8"
        N74L8.Size = New Size(14, 16)
        N74L8.TabIndex = 1
        N74L8.Text = "8"
        N65L8.Location = New Point(62, 80)
        N65L8.Name = "N65L8"
        N65L8.Size = New Size(14, 16)
        N65L8.TabIndex = 1
        N65L8.Text = "8"
        N73L8.Location = New Point(16, 128)
        N73L8.Name = "N73L8"
        N73L8.Size = New Size(14, 16)
        N73L8.TabIndex = 1
        N73L8.Text = "8"
        N56L5.Location = New Point(62, 18)
        N56L5.Name = "N56L5"
        N56L5.Size = New Size(14, 16)
        N56L5.TabIndex = 1
        N56L5.Text = "5"
        N64L8.Location = New Point(16, 80)
        N64L8.Name = "N64L8"
        N64L8.Size = New Size(14, 16)
        N64L8.TabIndex = 1
        N64L8.Text = "8"
        N57L2.Location = New Point(109, 4)
        N57L2.Name = "N57L2"
        N57L2.Size = New Size(14, 16)
        N57L2.TabIndex = 1
        N57L2.Text = "2"
        N66L5.Location = New Point(109, 66)
        N66L5.Name = "N66L5"
        N66L5.Size = New Size(14, 16)
        N66L5.TabIndex = 1
        N66L5.Text = "5"
        N75L5.Location = New Point(109, 115)
        N75L5.Name = "N75L5"
        N75L5.Size = New Size(14, 16)
        N75L5.TabIndex = 1
        N75L5.Text = "5"
        N55L8.Location = New Point(16, 31)
        N55L8.Name = "N55L8"
        N55L8.Size = New Size(14, 16)
        N55L8.TabIndex = 1
        N55L8.Text = "8"
        N74L5.Location = New Point(62, 114)
        N74L5.Name = "N74L5"
        N74L5.Size = New Size(14, 16)
        N74L5.TabIndex = 1
        N74L5.Text = "5"
        N65L5.Location = New Point(62, 67)
        N65L5.Name = "N65L5"
        N65L5.Size = New Size(14, 16)
        N65L5.TabIndex = 1
        N65L5.Text = "5"
        N73L5.Location = New Point(16, 115)
        N73L5.Name = "N73L5"
        N73L5.Size = New Size(14, 16)
        N73L5.TabIndex = 1
        N73L5.Text = "5"
        N56L2.Location = New Point(62, 4)
        N56L2.Name = "N56L2"
        N56L2.Size = New Size(14, 16)
        N56L2.TabIndex = 1
        N56L2.Text = "2"
        N64L5.Location = New Point(16, 67)
        N64L5.Name = "N64L5"
        N64L5.Size = New Size(14, 16)
        N64L5.TabIndex = 1
        N64L5.Text = "5"
        N57L7.Location = New Point(96, 32)
        N57L7.Name = "N57L7"
        N57L7.Size = New Size(14, 16)
        N57L7.TabIndex = 1
        N57L7.Text = "7"
        N66L2.Location = New Point(109, 52)
        N66L2.Name = "N66L2"
        N66L2.Size = New Size(14, 16)
        N66L2.TabIndex = 1
        N66L2.Text = "2"
        N75L2.Location = New Point(109, 101)
        N75L2.Name = "N75L2"
        N75L2.Size = New Size(14, 16)
        N75L2.TabIndex = 1
        N75L2.Text = "2"
        N55L5.Location = New Point(16, 18)
        N55L5.Name = "N55L5"
        N55L5.Size = New Size(14, 16)
        N55L5.TabIndex = 1
        N55L5.Text = "5"
        N74L2.Location = New Point(62, 100)
        N74L2.Name = "N74L2"
        N74L2.Size = New Size(14, 16)
        N74L2.TabIndex = 1
        N74L2.Text = "2"
        N65L2.Location = New Point(62, 53)
        N65L2.Name = "N65L2"
        N65L2.Size = New Size(14, 16)
        N65L2.TabIndex = 1
        N65L2.Text = "2"
        N73L2.Location = New Point(16, 101)
        N73L2.Name = "N73L2"
        N73L2.Size = New Size(14, 16)
        N73L2.TabIndex = 1
        N73L2.Text = "2"
        N56L7.Location = New Point(49, 32)
        N56L7.Name = "N56L7"
        N56L7.Size = New Size(14, 16)
        N56L7.TabIndex = 1
        N56L7.Text = "7"
        N64L2.Location = New Point(16, 53)
        N64L2.Name = "N64L2"
        N64L2.Size = New Size(14, 16)
        N64L2.TabIndex = 1
        N64L2.Text = "2"
        N57L4.Location = New Point(96, 18)
        N57L4.Name = "N57L4"
        N57L4.Size = New Size(14, 16)
        N57L4.TabIndex = 1
        N57L4.Text = "4"
        N66L7.Location = New Point(96, 80)
        N66L7.Name = "N66L7"
        N66L7.Size = New Size(14, 16)
        N66L7.TabIndex = 1
        N66L7.Text = "7"
        N75L7.Location = New Point(96, 129)
        N75L7.Name = "N75L7"
        N75L7.Size = New Size(14, 16)
        N75L7.TabIndex = 1
        N75L7.Text = "7"
        N55L2.Location = New Point(16, 4)
        N55L2.Name = "N55L2"
        N55L2.Size = New Size(14, 16)
        N55L2.TabIndex = 1
        N55L2.Text = "2"
        N74L7.Location = New Point(49, 128)
        N74L7.Name = "N74L7"
        N74L7.Size = New Size(14, 16)
        N74L7.TabIndex = 1
        N74L7.Text = "7"
        N65L7.Location = New Point(49, 81)
        N65L7.Name = "N65L7"
        N65L7.Size = New Size(14, 16)
        N65L7.TabIndex = 1
        N65L7.Text = "7"
        N73L7.Location = New Point(3, 129)
        N73L7.Name = "N73L7"
        N73L7.Size = New Size(14, 16)
        N73L7.TabIndex = 1
        N73L7.Text = "7"
        N56L4.Location = New Point(49, 18)
        N56L4.Name = "N56L4"
        N56L4.Size = New Size(14, 16)
        N56L4.TabIndex = 1
        N56L4.Text = "4"
        N64L7.Location = New Point(3, 81)
        N64L7.Name = "N64L7"
        N64L7.Size = New Size(14, 16)
        N64L7.TabIndex = 1
        N64L7.Text = "7"
        N66L4.Location = New Point(96, 66)
        N66L4.Name = "N66L4"
        N66L4.Size = New Size(14, 16)
        N66L4.TabIndex = 1
        N66L4.Text = "4"
        N66L1.Location = New Point(96, 52)
        N66L1.Name = "N66L1"
        N66L1.Size = New Size(14, 16)
        N66L1.TabIndex = 1
        N66L1.Text = "1"
        N75L4.Location = New Point(96, 115)
        N75L4.Name = "N75L4"
        N75L4.Size = New Size(14, 16)
        N75L4.TabIndex = 1
        N75L4.Text = "4"
        N57L1.Location = New Point(96, 4)
        N57L1.Name = "N57L1"
        N57L1.Size = New Size(14, 16)
        N57L1.TabIndex = 1
        N57L1.Text = "1"
        N75L1.Location = New Point(96, 101)
        N75L1.Name = "N75L1"
        N75L1.Size = New Size(14, 16)
        N75L1.TabIndex = 1
        N75L1.Text = "1"
        N74L4.Location = New Point(49, 114)
        N74L4.Name = "N74L4"
        N74L4.Size = New Size(14, 16)
        N74L4.TabIndex = 1
        N74L4.Text = "4"
        N74L1.Location = New Point(49, 100)
        N74L1.Name = "N74L1"
        N74L1.Size = New Size(14, 16)
        N74L1.TabIndex = 1
        N74L1.Text = "1"
        N65L4.Location = New Point(49, 67)
        N65L4.Name = "N65L4"
        N65L4.Size = New Size(14, 16)
        N65L4.TabIndex = 1
        N65L4.Text = "4"
        N73L4.Location = New Point(3, 115)
        N73L4.Name = "N73L4"
        N73L4.Size = New Size(14, 16)
        N73L4.TabIndex = 1
        N73L4.Text = "4"
        N55L7.Location = New Point(3, 32)
        N55L7.Name = "N55L7"
        N55L7.Size = New Size(14, 16)
        N55L7.TabIndex = 1
        N55L7.Text = "7"
        N64L4.Location = New Point(3, 67)
        N64L4.Name = "N64L4"
        N64L4.Size = New Size(14, 16)
        N64L4.TabIndex = 1
        N64L4.Text = "4"
        N56L1.Location = New Point(49, 4)
        N56L1.Name = "N56L1"
        N56L1.Size = New Size(14, 16)
        N56L1.TabIndex = 1
        N56L1.Text = "1"
        N55L4.Location = New Point(3, 18)
        N55L4.Name = "N55L4"
        N55L4.Size = New Size(14, 16)
        N55L4.TabIndex = 1
        N55L4.Text = "4"
        Num75.BorderStyle = BorderStyle.FixedSingle
        Num75.Location = New Point(94, 99)
        Num75.Name = "Num75"
        Num75.Size = New Size(45, 47)
        Num75.TabIndex = 0
        Num66.BorderStyle = BorderStyle.FixedSingle
        Num66.Location = New Point(94, 51)
        Num66.Name = "Num66"
        Num66.Size = New Size(45, 47)
        Num66.TabIndex = 0
        Num74.BorderStyle = BorderStyle.FixedSingle
        Num74.Location = New Point(48, 99)
        Num74.Name = "Num74"
        Num74.Size = New Size(45, 47)
        Num74.TabIndex = 0
        Num57.BorderStyle = BorderStyle.FixedSingle
        Num57.Location = New Point(94, 2)
        Num57.Name = "Num57"
        Num57.Size = New Size(45, 47)
        Num57.TabIndex = 0
        N65L1.Location = New Point(49, 53)
        N65L1.Name = "N65L1"
        N65L1.Size = New Size(14, 16)
        N65L1.TabIndex = 1
        N65L1.Text = "1"
        N73L1.Location = New Point(3, 101)
        N73L1.Name = "N73L1"
        N73L1.Size = New Size(14, 16)
        N73L1.TabIndex = 1
        N73L1.Text = "1"
        Num65.BorderStyle = BorderStyle.FixedSingle
        Num65.Location = New Point(48, 51)
        Num65.Name = "Num65"
        Num65.Size = New Size(45, 47)
        Num65.TabIndex = 0
        N64L1.Location = New Point(3, 53)
        N64L1.Name = "N64L1"
        N64L1.Size = New Size(14, 16)
        N64L1.TabIndex = 1
        N64L1.Text = "1"
        Num73.BorderStyle = BorderStyle.FixedSingle
        Num73.Location = New Point(2, 99)
        Num73.Name = "Num73"
        Num73.Size = New Size(45, 47)
        Num73.TabIndex = 0
        N55L1.Location = New Point(3, 4)
        N55L1.Name = "N55L1"
        N55L1.Size = New Size(14, 16)
        N55L1.TabIndex = 1
        N55L1.Text = "1"
        Num64.BorderStyle = BorderStyle.FixedSingle
        Num64.Location = New Point(2, 51)
        Num64.Name = "Num64"
        Num64.Size = New Size(45, 47)
        Num64.TabIndex = 0
        Num56.BorderStyle = BorderStyle.FixedSingle
        Num56.Location = New Point(48, 2)
        Num56.Name = "Num56"
        Num56.Size = New Size(45, 47)
        Num56.TabIndex = 0
        Num55.BorderStyle = BorderStyle.FixedSingle
        Num55.Location = New Point(2, 2)
        Num55.Name = "Num55"
        Num55.Size = New Size(45, 47)
        Num55.TabIndex = 0
        GroupBox8.BackColor = Color.FromArgb(CByte(192), CByte(255), CByte(192))
        GroupBox8.Controls.Add(N60L9)
        GroupBox8.Controls.Add(N60L6)
        GroupBox8.Controls.Add(N59L9)
        GroupBox8.Controls.Add(N59L6)
        GroupBox8.Controls.Add(N60L3)
        GroupBox8.Controls.Add(N69L9)
        GroupBox8.Controls.Add(N68L9)
        GroupBox8.Controls.Add(N78L9)
        GroupBox8.Controls.Add(N77L9)
        GroupBox8.Controls.Add(N76L9)
        GroupBox8.Controls.Add(N67L9)
        GroupBox8.Controls.Add(N69L6)
        GroupBox8.Controls.Add(N78L6)
        GroupBox8.Controls.Add(N58L9)
        GroupBox8.Controls.Add(N77L6)
        GroupBox8.Controls.Add(N68L6)
        GroupBox8.Controls.Add(N76L6)
        GroupBox8.Controls.Add(N59L3)
        GroupBox8.Controls.Add(N67L6)
        GroupBox8.Controls.Add(N60L8)
        GroupBox8.Controls.Add(N69L3)
        GroupBox8.Controls.Add(N78L3)
        GroupBox8.Controls.Add(N58L6)
        GroupBox8.Controls.Add(N77L3)
        GroupBox8.Controls.Add(N68L3)
        GroupBox8.Controls.Add(N76L3)
        GroupBox8.Controls.Add(N59L8)
        GroupBox8.Controls.Add(N67L3)
        GroupBox8.Controls.Add(N60L5)
        GroupBox8.Controls.Add(N69L8)
        GroupBox8.Controls.Add(N78L8)
        GroupBox8.Controls.Add(N58L3)
        GroupBox8.Controls.Add(N77L8)
        GroupBox8.Controls.Add(N68L8)
        GroupBox8.Controls.Add(N76L8)
        GroupBox8.Controls.Add(N59L5)
        GroupBox8.Controls.Add(N67L8)
        GroupBox8.Controls.Add(N60L2)
        GroupBox8.Controls.Add(N69L5)
        GroupBox8.Controls.Add(N78L5)
        GroupBox8.Controls.Add(N58L8)
        GroupBox8.Controls.Add(N77L5)
        GroupBox8.Controls.Add(N68L5)
        GroupBox8.Controls.Add(N76L5)
        GroupBox8.Controls.Add(N59L2)
        GroupBox8.Controls.Add(N67L5)
        GroupBox8.Controls.Add(N60L7)
        GroupBox8.Controls.Add(N69L2)
        GroupBox8.Controls.Add(N78L2)
        GroupBox8.Controls.Add(N58L5)
        GroupBox8.Controls.Add(N77L2)
        GroupBox8.Controls.Add(N68L2)
        GroupBox8.Controls.Add(N76L2)
        GroupBox8.Controls.Add(N59L7)
        GroupBox8.Controls.Add(N67L2)
        GroupBox8.Controls.Add(N60L4)
        GroupBox8.Controls.Add(N69L7)
        GroupBox8.Controls.Add(N78L7)
        GroupBox8.Controls.Add(N58L2)
        GroupBox8.Controls.Add(N77L7)
        GroupBox8.Controls.Add(N68L7)
        GroupBox8.Controls.Add(N76L7)
        GroupBox8.Controls.Add(N59L4)
        GroupBox8.Controls.Add(N67L7)
        GroupBox8.Controls.Add(N69L4)
        GroupBox8.Controls.Add(N69L1)
        GroupBox8.Controls.Add(N78L4)
        GroupBox8.Controls.Add(N60L1)
        GroupBox8.Controls.Add(N78L1)
        GroupBox8.Controls.Add(N77L4)
        GroupBox8.Controls.Add(N77L1)
        GroupBox8.Controls.Add(N68L4)
        GroupBox8.Controls.Add(N76L4)
        GroupBox8.Controls.Add(N58L7)
        GroupBox8.Controls.Add(N67L4)
        GroupBox8.Controls.Add(N59L1)
        GroupBox8.Controls.Add(N58L4)
        GroupBox8.Controls.Add(Num78)
        GroupBox8.Controls.Add(Num69)
        GroupBox8.Controls.Add(Num77)
        GroupBox8.Controls.Add(Num60)
        GroupBox8.Controls.Add(N68L1)
        GroupBox8.Controls.Add(N76L1)
        GroupBox8.Controls.Add(Num68)
        GroupBox8.Controls.Add(N67L1)
        GroupBox8.Controls.Add(Num76)
        GroupBox8.Controls.Add(N58L1)
        GroupBox8.Controls.Add(Num67)
        GroupBox8.Controls.Add(Num59)
        GroupBox8.Controls.Add(Num58)
        GroupBox8.Location = New Point(161, 324)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Size = New Size(140, 148)
        GroupBox8.TabIndex = 1
        GroupBox8.TabStop = False
        N60L9.Location = New Point(123, 32)
        N60L9.Name = "N60L9"
        N60L9.Size = New Size(14, 16)
        N60L9.TabIndex = 1
        N60L9.Text = "9"
        N60L6.Location = New Point(123, 18)
        N60L6.Name = "N60L6"
        N60L6.Size = New Size(14, 16)
        N60L6.TabIndex = 1
        N60L6.Text = "6"
        N59L9.Location = New Point(76, 32)
        N59L9.Name = "N59L9"
        N59L9.Size = New Size(14, 16)
        N59L9.TabIndex = 1
        N59L9.Text = "9"
        N59L6.Location = New Point(76, 18)
        N59L6.Name = "N59L6"
        N59L6.Size = New Size(14, 16)
        N59L6.TabIndex = 1
        N59L6.Text = "6"
        N60L3.Location = New Point(123, 4)
        N60L3.Name = "N60L3"
        N60L3.Size = New Size(14, 16)
        N60L3.TabIndex = 1
        N60L3.Text = "3"
        N69L9.Location = New Point(123, 81)
        N69L9.Name = "N69L9"
        N69L9.Size = New Size(14, 16)
        N69L9.TabIndex = 1
        N69L9.Text = "9"
        N68L9.Location = New Point(76, 81)
        N68L9.Name = "N68L9"
        N68L9.Size = New Size(14, 16)
        N68L9.TabIndex = 1
        N68L9.Text = "9"
        N78L9.Location = New Point(123, 129)
        N78L9.Name = "N78L9"
        N78L9.Size = New Size(14, 16)
        N78L9.TabIndex = 1
        N78L9.Text = "9"
        N77L9.Location = New Point(76, 128)
        N77L9.Name = "N77L9"
        N77L9.Size = New Size(14, 16)
        N77L9.TabIndex = 1
        N77L9.Text = "9"
        N76L9.Location = New Point(30, 129)
        N76L9.Name = "N76L9"
        N76L9.Size = New Size(14, 16)
        N76L9.TabIndex = 1
        N76L9.Text = "9"
        N67L9.Location = New Point(30, 81)
        N67L9.Name = "N67L9"
        N67L9.Size = New Size(14, 16)
        N67L9.TabIndex = 1
        N67L9.Text = "9"
        N69L6.Location = New Point(123, 66)
        N69L6.Name = "N69L6"
        N69L6.Size = New Size(14, 16)
        N69L6.TabIndex = 1
        N69L6.Text = "6"
        N78L6.Location = New Point(123, 115)
        N78L6.Name = "N78L6"
        N78L6.Size = New Size(14, 16)
        N78L6.TabIndex = 1
        N78L6.Text = "6"
        N58L9.Location = New Point(30, 32)
        N58L9.Name = "N58L9"
        N58L9.Size = New Size(14, 16)
        N58L9.TabIndex = 1
        N58L9.Text = "9"
        N77L6.Location = New Point(76, 114)
        N77L6.Name = "N77L6"
        N77L6.Size = New Size(14, 16)
        N77L6.TabIndex = 1
        N77L6.Text = "6"
        N68L6.Location = New Point(76, 67)
        N68L6.Name = "N68L6"
        N68L6.Size = New Size(14, 16)
        N68L6.TabIndex = 1
        N68L6.Text = "6"
        N76L6.Location = New Point(30, 115)
        N76L6.Name = "N76L6"
        N76L6.Size = New Size(14, 16)
        N76L6.TabIndex = 1
        N76L6.Text = "6"
        N59L3.Location = New Point(76, 4)
        N59L3.Name = "N59L3"
        N59L3.Size = New Size(14, 16)
        N59L3.TabIndex = 1
        N59L3.Text = "3"
        N67L6.Location = New Point(30, 67)
        N67L6.Name = "N67L6"
        N67L6.Size = New Size(14, 16)
        N67L6.TabIndex = 1
        N67L6.Text = "6"
        N60L8.Location = New Point(109, 32)
        N60L8.Name = "N60L8"
        N60L8.Size = New Size(14, 16)
        N60L8.TabIndex = 1
        N60L8.Text = "8"
        N69L3.Location = New Point(123, 52)
        N69L3.Name = "N69L3"
        N69L3.Size = New Size(14, 16)
        N69L3.TabIndex = 1
        N69L3.Text = "3"
        N78L3.Location = New Point(123, 101)
        N78L3.Name = "N78L3"
        N78L3.Size = New Size(14, 16)
        N78L3.TabIndex = 1
        N78L3.Text = "3"
        N58L6.Location = New Point(30, 18)
        N58L6.Name = "N58L6"
        N58L6.Size = New Size(14, 16)
        N58L6.TabIndex = 1
        N58L6.Text = "6"
        N77L3.Location = New Point(76, 100)
        N77L3.Name = "N77L3"
        N77L3.Size = New Size(14, 16)
        N77L3.TabIndex = 1
        N77L3.Text = "3"
        N68L3.Location = New Point(76, 53)
        N68L3.Name = "N68L3"
        N68L3.Size = New Size(14, 16)
        N68L3.TabIndex = 1
        N68L3.Text = "3"
        N76L3.Location = New Point(30, 101)
        N76L3.Name = "N76L3"
        N76L3.Size = New Size(14, 16)
        N76L3.TabIndex = 1
        N76L3.Text = "3"
        N59L8.Location = New Point(62, 32)
        N59L8.Name = "N59L8"
        N59L8.Size = New Size(14, 16)
        N59L8.TabIndex = 1
        N59L8.Text = "8"
        N67L3.Location = New Point(30, 53)
        N67L3.Name = "N67L3"
        N67L3.Size = New Size(14, 16)
        N67L3.TabIndex = 1
        N67L3.Text = "3"
        N60L5.Location = New Point(109, 18)
        N60L5.Name = "N60L5"
        N60L5.Size = New Size(14, 16)
        N60L5.TabIndex = 1
        N60L5.Text = "5"
        N69L8.Location = New Point(109, 80)
        N69L8.Name = "N69L8"
        N69L8.Size = New Size(14, 16)
        N69L8.TabIndex = 1
        N69L8.Text = "8"
        N78L8.Location = New Point(109, 128)
        N78L8.Name = "N78L8"
        N78L8.Size = New Size(14, 16)
        N78L8.TabIndex = 1
        N78L8.Text = "8"
        N58L3.Location = New Point(30, 4)
        N58L3.Name = "N58L3"
        N58L3.Size = New Size(14, 16)
        N58L3.TabIndex = 1
        N58L3.Text = "3"
        N77L8.Location = New Point(62, 127)
        N77L8.Name = "N77L8"
        N77L8.Size = New Size(14, 16)
        N77L8.TabIndex = 1
        N77L8.Text = "8"
        N68L8.Location = New Point(62, 80)
        N68L8.Name = "N68L8"
        N68L8.Size = New Size(14, 16)
        N68L8.TabIndex = 1
        N68L8.Text = "8"
        N76L8.Location = New Point(16, 128)
        N76L8.Name = "N76L8"
        N76L8.Size = New Size(14, 16)
        N76L8.TabIndex = 1
        N76L8.Text = "8"
        N59L5.Location = New Point(62, 18)
        N59L5.Name = "N59L5"
        N59L5.Size = New Size(14, 16)
        N59L5.TabIndex = 1
        N59L5.Text = "5"
        N67L8.Location = New Point(16, 80)
        N67L8.Name = "N67L8"
        N67L8.Size = New Size(14, 16)
        N67L8.TabIndex = 1
        N67L8.Text = "8"
        N60L2.Location = New Point(109, 4)
        N60L2.Name = "N60L2"
        N60L2.Size = New Size(14, 16)
        N60L2.TabIndex = 1
        N60L2.Text = "2"
        N69L5.Location = New Point(109, 66)
        N69L5.Name = "N69L5"
        N69L5.Size = New Size(14, 16)
        N69L5.TabIndex = 1
        N69L5.Text = "5"
        N78L5.Location = New Point(109, 115)
        N78L5.Name = "N78L5"
        N78L5.Size = New Size(14, 16)
        N78L5.TabIndex = 1
        N78L5.Text = "5"
        N58L8.Location = New Point(16, 31)
        N58L8.Name = "N58L8"
        N58L8.Size = New Size(14, 16)
        N58L8.TabIndex = 1
        N58L8.Text = "8"
        N77L5.Location = New Point(62, 114)
        N77L5.Name = "N77L5"
        N77L5.Size = New Size(14, 16)
        N77L5.TabIndex = 1
        N77L5.Text = "5"
        N68L5.Location = New Point(62, 67)
        N68L5.Name = "N68L5"
        N68L5.Size = New Size(14, 16)
        N68L5.TabIndex = 1
        N68L5.Text = "5"
        N76L5.Location = New Point(16, 115)
        N76L5.Name = "N76L5"
        N76L5.Size = New Size(14, 16)
        N76L5.TabIndex = 1
        N76L5.Text = "5"
        N59L2.Location = New Point(62, 4)
        N59L2.Name = "N59L2"
        N59L2.Size = New Size(14, 16)
        N59L2.TabIndex = 1
        N59L2.Text = "2"
        N67L5.Location = New Point(16, 67)
        N67L5.Name = "N67L5"
        N67L5.Size = New Size(14, 16)
        N67L5.TabIndex = 1
        N67L5.Text = "5"
        N60L7.Location = New Point(96, 32)
        N60L7.Name = "N60L7"
        N60L7.Size = New Size(14, 16)
        N60L7.TabIndex = 1
        N60L7.Text = "7"
        N69L2.Location = New Point(109, 52)
        N69L2.Name = "N69L2"
        N69L2.Size = New Size(14, 16)
        N69L2.TabIndex = 1
        N69L2.Text = "2"
        N78L2.Location = New Point(109, 101)
        N78L2.Name = "N78L2"
        N78L2.Size = New Size(14, 16)
        N78L2.TabIndex = 1
        N78L2.Text = "2"
        N58L5.Location = New Point(16, 18)
        N58L5.Name = "N58L5"
        N58L5.Size = New Size(14, 16)
        N58L5.TabIndex = 1
        N58L5.Text = "5"
        N77L2.Location = New Point(62, 100)
        N77L2.Name = "N77L2"
        N77L2.Size = New Size(14, 16)
        N77L2.TabIndex = 1
        N77L2.Text = "2"
        N68L2.Location = New Point(62, 53)
        N68L2.Name = "N68L2"
        N68L2.Size = New Size(14, 16)
        N68L2.TabIndex = 1
        N68L2.Text = "2"
        N76L2.Location = New Point(16, 101)
        N76L2.Name = "N76L2"
        N76L2.Size = New Size(14, 16)
        N76L2.TabIndex = 1
        N76L2.Text = "2"
        N59L7.Location = New Point(49, 32)
        N59L7.Name = "N59L7"
        N59L7.Size = New Size(14, 16)
        N59L7.TabIndex = 1
        N59L7.Text = "7"
        N67L2.Location = New Point(16, 53)
        N67L2.Name = "N67L2"
        N67L2.Size = New Size(14, 16)
        N67L2.TabIndex = 1
        N67L2.Text = "2"
        N60L4.Location = New Point(96, 18)
        N60L4.Name = "N60L4"
        N60L4.Size = New Size(14, 16)
        N60L4.TabIndex = 1
        N60L4.Text = "4"
        N69L7.Location = New Point(96, 80)
        N69L7.Name = "N69L7"
        N69L7.Size = New Size(14, 16)
        N69L7.TabIndex = 1
        N69L7.Text = "7"
        N78L7.Location = New Point(96, 129)
        N78L7.Name = "N78L7"
        N78L7.Size = New Size(14, 16)
        N78L7.TabIndex = 1
        N78L7.Text = "7"
        N58L2.Location = New Point(16, 4)
        N58L2.Name = "N58L2"
        N58L2.Size = New Size(14, 16)
        N58L2.TabIndex = 1
        N58L2.Text = "2"
        N77L7.Location = New Point(49, 128)
        N77L7.Name = "N77L7"
        N77L7.Size = New Size(14, 16)
        N77L7.TabIndex = 1
        N77L7.Text = "7"
        N68L7.Location = New Point(49, 81)
        N68L7.Name = "N68L7"
        N68L7.Size = New Size(14, 16)
        N68L7.TabIndex = 1
        N68L7.Text = "7"
        N76L7.Location = New Point(3, 129)
        N76L7.Name = "N76L7"
        N76L7.Size = New Size(14, 16)
        N76L7.TabIndex = 1
        N76L7.Text = "7"
        N59L4.Location = New Point(49, 18)
        N59L4.Name = "N59L4"
        N59L4.Size = New Size(14, 16)
        N59L4.TabIndex = 1
        N59L4.Text = "4"
        N67L7.Location = New Point(3, 81)
        N67L7.Name = "N67L7"
        N67L7.Size = New Size(14, 16)
        N67L7.TabIndex = 1
        N67L7.Text = "7"
        N69L4.Location = New Point(96, 66)
        N69L4.Name = "N69L4"
        N69L4.Size = New Size(14, 16)
        N69L4.TabIndex = 1
        N69L4.Text = "4"
        N69L1.Location = New Point(96, 52)
        N69L1.Name = "N69L1"
        N69L1.Size = New Size(14, 16)
        N69L1.TabIndex = 1
        N69L1.Text = "1"
        N78L4.Location = New Point(96, 115)
        N78L4.Name = "N78L4"
        N78L4.Size = New Size(14, 16)
        N78L4.TabIndex = 1
        N78L4.Text = "4"
        N60L1.Location = New Point(96, 4)
        N60L1.Name = "N60L1"
        N60L1.Size = New Size(14, 16)
        N60L1.TabIndex = 1
        N60L1.Text = "1"
        N78L1.Location = New Point(96, 101)
    End Sub
End Class
