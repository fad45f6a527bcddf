Partial Public Class Form1
    Inherits Form

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'N14L4
        '
        Me.N14L4.Location = New System.Drawing.Point(49, 73)
        Me.N14L4.Name = "N14L4"
        Me.N14L4.Size = New System.Drawing.Size(14, 16)
        Me.N14L4.TabIndex = 1
        Me.N14L4.Text = "4"
        '
        'N22L4
        '
        Me.N22L4.Location = New System.Drawing.Point(3, 121)
        Me.N22L4.Name = "N22L4"
        Me.N22L4.Size = New System.Drawing.Size(14, 16)
        Me.N22L4.TabIndex = 1
        Me.N22L4.Text = "4"
        '
        'N4L7
        '
        Me.N4L7.Location = New System.Drawing.Point(3, 39)
        Me.N4L7.Name = "N4L7"
        Me.N4L7.Size = New System.Drawing.Size(14, 16)
        Me.N4L7.TabIndex = 1
        Me.N4L7.Text = "7"
        '
        'N13L4
        '
        Me.N13L4.Location = New System.Drawing.Point(3, 73)
        Me.N13L4.Name = "N13L4"
        Me.N13L4.Size = New System.Drawing.Size(14, 16)
        Me.N13L4.TabIndex = 1
        Me.N13L4.Text = "4"
        '
        'N5L1
        '
        Me.N5L1.Location = New System.Drawing.Point(49, 11)
        Me.N5L1.Name = "N5L1"
        Me.N5L1.Size = New System.Drawing.Size(14, 16)
        Me.N5L1.TabIndex = 1
        Me.N5L1.Text = "1"
        '
        'N4L4
        '
        Me.N4L4.Location = New System.Drawing.Point(3, 25)
        Me.N4L4.Name = "N4L4"
        Me.N4L4.Size = New System.Drawing.Size(14, 16)
        Me.N4L4.TabIndex = 1
        Me.N4L4.Text = "4"
        '
        'Num24
        '
        Me.Num24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num24.Location = New System.Drawing.Point(94, 105)
        Me.Num24.Name = "Num24"
        Me.Num24.Size = New System.Drawing.Size(45, 47)
        Me.Num24.TabIndex = 0
        '
        'Num15
        '
        Me.Num15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num15.Location = New System.Drawing.Point(94, 57)
        Me.Num15.Name = "Num15"
        Me.Num15.Size = New System.Drawing.Size(45, 47)
        Me.Num15.TabIndex = 0
        Me.Num15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Num23
        '
        Me.Num23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num23.Location = New System.Drawing.Point(48, 105)
        Me.Num23.Name = "Num23"
        Me.Num23.Size = New System.Drawing.Size(45, 47)
        Me.Num23.TabIndex = 0
        '
        'Num6
        '
        Me.Num6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num6.Location = New System.Drawing.Point(94, 9)
        Me.Num6.Name = "Num6"
        Me.Num6.Size = New System.Drawing.Size(45, 47)
        Me.Num6.TabIndex = 0
        '
        'N14L1
        '
        Me.N14L1.Location = New System.Drawing.Point(49, 59)
        Me.N14L1.Name = "N14L1"
        Me.N14L1.Size = New System.Drawing.Size(14, 16)
        Me.N14L1.TabIndex = 1
        Me.N14L1.Text = "1"
        '
        'N22L1
        '
        Me.N22L1.Location = New System.Drawing.Point(3, 107)
        Me.N22L1.Name = "N22L1"
        Me.N22L1.Size = New System.Drawing.Size(14, 16)
        Me.N22L1.TabIndex = 1
        Me.N22L1.Text = "1"
        '
        'Num14
        '
        Me.Num14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num14.Location = New System.Drawing.Point(48, 57)
        Me.Num14.Name = "Num14"
        Me.Num14.Size = New System.Drawing.Size(45, 47)
        Me.Num14.TabIndex = 0
        Me.Num14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N13L1
        '
        Me.N13L1.Location = New System.Drawing.Point(3, 59)
        Me.N13L1.Name = "N13L1"
        Me.N13L1.Size = New System.Drawing.Size(14, 16)
        Me.N13L1.TabIndex = 1
        Me.N13L1.Text = "1"
        '
        'Num22
        '
        Me.Num22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num22.Location = New System.Drawing.Point(2, 105)
        Me.Num22.Name = "Num22"
        Me.Num22.Size = New System.Drawing.Size(45, 47)
        Me.Num22.TabIndex = 0
        Me.Num22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N4L1
        '
        Me.N4L1.Location = New System.Drawing.Point(3, 11)
        Me.N4L1.Name = "N4L1"
        Me.N4L1.Size = New System.Drawing.Size(14, 16)
        Me.N4L1.TabIndex = 1
        Me.N4L1.Text = "1"
        '
        'Num13
        '
        Me.Num13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num13.Location = New System.Drawing.Point(2, 57)
        Me.Num13.Name = "Num13"
        Me.Num13.Size = New System.Drawing.Size(45, 47)
        Me.Num13.TabIndex = 0
        Me.Num13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Num5
        '
        Me.Num5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num5.Location = New System.Drawing.Point(48, 9)
        Me.Num5.Name = "Num5"
        Me.Num5.Size = New System.Drawing.Size(45, 47)
        Me.Num5.TabIndex = 0
        '
        'Num4
        '
        Me.Num4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num4.Location = New System.Drawing.Point(2, 9)
        Me.Num4.Name = "Num4"
        Me.Num4.Size = New System.Drawing.Size(45, 47)
        Me.Num4.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.N9L9)
        Me.GroupBox3.Controls.Add(Me.N9L6)
        Me.GroupBox3.Controls.Add(Me.N8L9)
        Me.GroupBox3.Controls.Add(Me.N8L6)
        Me.GroupBox3.Controls.Add(Me.N9L3)
        Me.GroupBox3.Controls.Add(Me.N18L9)
        Me.GroupBox3.Controls.Add(Me.N17L9)
        Me.GroupBox3.Controls.Add(Me.N27L9)
        Me.GroupBox3.Controls.Add(Me.N26L9)
        Me.GroupBox3.Controls.Add(Me.N25L9)
        Me.GroupBox3.Controls.Add(Me.N16L9)
        Me.GroupBox3.Controls.Add(Me.N18L6)
        Me.GroupBox3.Controls.Add(Me.N27L6)
        Me.GroupBox3.Controls.Add(Me.N7L9)
        Me.GroupBox3.Controls.Add(Me.N26L6)
        Me.GroupBox3.Controls.Add(Me.N17L6)
        Me.GroupBox3.Controls.Add(Me.N25L6)
        Me.GroupBox3.Controls.Add(Me.N8L3)
        Me.GroupBox3.Controls.Add(Me.N16L6)
        Me.GroupBox3.Controls.Add(Me.N9L8)
        Me.GroupBox3.Controls.Add(Me.N18L3)
        Me.GroupBox3.Controls.Add(Me.N27L3)
        Me.GroupBox3.Controls.Add(Me.N7L6)
        Me.GroupBox3.Controls.Add(Me.N26L3)
        Me.GroupBox3.Controls.Add(Me.N17L3)
        Me.GroupBox3.Controls.Add(Me.N25L3)
        Me.GroupBox3.Controls.Add(Me.N8L8)
        Me.GroupBox3.Controls.Add(Me.N16L3)
        Me.GroupBox3.Controls.Add(Me.N9L5)
        Me.GroupBox3.Controls.Add(Me.N18L8)
        Me.GroupBox3.Controls.Add(Me.N27L8)
        Me.GroupBox3.Controls.Add(Me.N7L3)
        Me.GroupBox3.Controls.Add(Me.N26L8)
        Me.GroupBox3.Controls.Add(Me.N17L8)
        Me.GroupBox3.Controls.Add(Me.N25L8)
        Me.GroupBox3.Controls.Add(Me.N8L5)
        Me.GroupBox3.Controls.Add(Me.N16L8)
        Me.GroupBox3.Controls.Add(Me.N9L2)
        Me.GroupBox3.Controls.Add(Me.N18L5)
        Me.GroupBox3.Controls.Add(Me.N27L5)
        Me.GroupBox3.Controls.Add(Me.N7L8)
        Me.GroupBox3.Controls.Add(Me.N26L5)
        Me.GroupBox3.Controls.Add(Me.N17L5)
        Me.GroupBox3.Controls.Add(Me.N25L5)
        Me.GroupBox3.Controls.Add(Me.N8L2)
        Me.GroupBox3.Controls.Add(Me.N16L5)
        Me.GroupBox3.Controls.Add(Me.N9L7)
        Me.GroupBox3.Controls.Add(Me.N18L2)
        Me.GroupBox3.Controls.Add(Me.N27L2)
        Me.GroupBox3.Controls.Add(Me.N7L5)
        Me.GroupBox3.Controls.Add(Me.N26L2)
        Me.GroupBox3.Controls.Add(Me.N17L2)
        Me.GroupBox3.Controls.Add(Me.N25L2)
        Me.GroupBox3.Controls.Add(Me.N8L7)
        Me.GroupBox3.Controls.Add(Me.N16L2)
        Me.GroupBox3.Controls.Add(Me.N9L4)
        Me.GroupBox3.Controls.Add(Me.N18L7)
        Me.GroupBox3.Controls.Add(Me.N27L7)
        Me.GroupBox3.Controls.Add(Me.N7L2)
        Me.GroupBox3.Controls.Add(Me.N26L7)
        Me.GroupBox3.Controls.Add(Me.N17L7)
        Me.GroupBox3.Controls.Add(Me.N25L7)
        Me.GroupBox3.Controls.Add(Me.N8L4)
        Me.GroupBox3.Controls.Add(Me.N16L7)
        Me.GroupBox3.Controls.Add(Me.N18L4)
        Me.GroupBox3.Controls.Add(Me.N18L1)
        Me.GroupBox3.Controls.Add(Me.N27L4)
        Me.GroupBox3.Controls.Add(Me.N9L1)
        Me.GroupBox3.Controls.Add(Me.N27L1)
        Me.GroupBox3.Controls.Add(Me.N26L4)
        Me.GroupBox3.Controls.Add(Me.N26L1)
        Me.GroupBox3.Controls.Add(Me.N17L4)
        Me.GroupBox3.Controls.Add(Me.N25L4)
        Me.GroupBox3.Controls.Add(Me.N7L7)
        Me.GroupBox3.Controls.Add(Me.N16L4)
        Me.GroupBox3.Controls.Add(Me.N8L1)
        Me.GroupBox3.Controls.Add(Me.N7L4)
        Me.GroupBox3.Controls.Add(Me.Num27)
        Me.GroupBox3.Controls.Add(Me.Num18)
        Me.GroupBox3.Controls.Add(Me.Num26)
        Me.GroupBox3.Controls.Add(Me.Num9)
        Me.GroupBox3.Controls.Add(Me.N17L1)
        Me.GroupBox3.Controls.Add(Me.N25L1)
        Me.GroupBox3.Controls.Add(Me.Num17)
        Me.GroupBox3.Controls.Add(Me.N16L1)
        Me.GroupBox3.Controls.Add(Me.Num25)
        Me.GroupBox3.Controls.Add(Me.N7L1)
        Me.GroupBox3.Controls.Add(Me.Num16)
        Me.GroupBox3.Controls.Add(Me.Num8)
        Me.GroupBox3.Controls.Add(Me.Num7)
        Me.GroupBox3.Location = New System.Drawing.Point(302, 23)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(140, 154)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'N9L9
        '
        Me.N9L9.Location = New System.Drawing.Point(123, 39)
        Me.N9L9.Name = "N9L9"
        Me.N9L9.Size = New System.Drawing.Size(14, 16)
        Me.N9L9.TabIndex = 1
        Me.N9L9.Text = "9"
        '
        'N9L6
        '
        Me.N9L6.Location = New System.Drawing.Point(123, 25)
        Me.N9L6.Name = "N9L6"
        Me.N9L6.Size = New System.Drawing.Size(14, 16)
        Me.N9L6.TabIndex = 1
        Me.N9L6.Text = "6"
        '
        'N8L9
        '
        Me.N8L9.Location = New System.Drawing.Point(76, 39)
        Me.N8L9.Name = "N8L9"
        Me.N8L9.Size = New System.Drawing.Size(14, 16)
        Me.N8L9.TabIndex = 1
        Me.N8L9.Text = "9"
        '
        'N8L6
        '
        Me.N8L6.Location = New System.Drawing.Point(76, 25)
        Me.N8L6.Name = "N8L6"
        Me.N8L6.Size = New System.Drawing.Size(14, 16)
        Me.N8L6.TabIndex = 1
        Me.N8L6.Text = "6"
        '
        'N9L3
        '
        Me.N9L3.Location = New System.Drawing.Point(123, 11)
        Me.N9L3.Name = "N9L3"
        Me.N9L3.Size = New System.Drawing.Size(14, 16)
        Me.N9L3.TabIndex = 1
        Me.N9L3.Text = "3"
        '
        'N18L9
        '
        Me.N18L9.Location = New System.Drawing.Point(123, 87)
        Me.N18L9.Name = "N18L9"
        Me.N18L9.Size = New System.Drawing.Size(14, 16)
        Me.N18L9.TabIndex = 1
        Me.N18L9.Text = "9"
        '
        'N17L9
        '
        Me.N17L9.Location = New System.Drawing.Point(76, 87)
        Me.N17L9.Name = "N17L9"
        Me.N17L9.Size = New System.Drawing.Size(14, 16)
        Me.N17L9.TabIndex = 1
        Me.N17L9.Text = "9"
        '
        'N27L9
        '
        Me.N27L9.Location = New System.Drawing.Point(123, 135)
        Me.N27L9.Name = "N27L9"
        Me.N27L9.Size = New System.Drawing.Size(14, 16)
        Me.N27L9.TabIndex = 1
        Me.N27L9.Text = "9"
        '
        'N26L9
        '
        Me.N26L9.Location = New System.Drawing.Point(76, 134)
        Me.N26L9.Name = "N26L9"
        Me.N26L9.Size = New System.Drawing.Size(14, 16)
        Me.N26L9.TabIndex = 1
        Me.N26L9.Text = "9"
        '
        'N25L9
        '
        Me.N25L9.Location = New System.Drawing.Point(30, 135)
        Me.N25L9.Name = "N25L9"
        Me.N25L9.Size = New System.Drawing.Size(14, 16)
        Me.N25L9.TabIndex = 1
        Me.N25L9.Text = "9"
        '
        'N16L9
        '
        Me.N16L9.Location = New System.Drawing.Point(30, 87)
        Me.N16L9.Name = "N16L9"
        Me.N16L9.Size = New System.Drawing.Size(14, 16)
        Me.N16L9.TabIndex = 1
        Me.N16L9.Text = "9"
        '
        'N18L6
        '
        Me.N18L6.Location = New System.Drawing.Point(123, 72)
        Me.N18L6.Name = "N18L6"
        Me.N18L6.Size = New System.Drawing.Size(14, 16)
        Me.N18L6.TabIndex = 1
        Me.N18L6.Text = "6"
        '
        'N27L6
        '
        Me.N27L6.Location = New System.Drawing.Point(123, 121)
        Me.N27L6.Name = "N27L6"
        Me.N27L6.Size = New System.Drawing.Size(14, 16)
        Me.N27L6.TabIndex = 1
        Me.N27L6.Text = "6"
        '
        'N7L9
        '
        Me.N7L9.Location = New System.Drawing.Point(30, 39)
        Me.N7L9.Name = "N7L9"
        Me.N7L9.Size = New System.Drawing.Size(14, 16)
        Me.N7L9.TabIndex = 1
        Me.N7L9.Text = "9"
        '
        'N26L6
        '
        Me.N26L6.Location = New System.Drawing.Point(76, 120)
        Me.N26L6.Name = "N26L6"
        Me.N26L6.Size = New System.Drawing.Size(14, 16)
        Me.N26L6.TabIndex = 1
        Me.N26L6.Text = "6"
        '
        'N17L6
        '
        Me.N17L6.Location = New System.Drawing.Point(76, 73)
        Me.N17L6.Name = "N17L6"
        Me.N17L6.Size = New System.Drawing.Size(14, 16)
        Me.N17L6.TabIndex = 1
        Me.N17L6.Text = "6"
        '
        'N25L6
        '
        Me.N25L6.Location = New System.Drawing.Point(30, 121)
        Me.N25L6.Name = "N25L6"
        Me.N25L6.Size = New System.Drawing.Size(14, 16)
        Me.N25L6.TabIndex = 1
        Me.N25L6.Text = "6"
        '
        'N8L3
        '
        Me.N8L3.Location = New System.Drawing.Point(76, 11)
        Me.N8L3.Name = "N8L3"
        Me.N8L3.Size = New System.Drawing.Size(14, 16)
        Me.N8L3.TabIndex = 1
        Me.N8L3.Text = "3"
        '
        'N16L6
        '
        Me.N16L6.Location = New System.Drawing.Point(30, 73)
        Me.N16L6.Name = "N16L6"
        Me.N16L6.Size = New System.Drawing.Size(14, 16)
        Me.N16L6.TabIndex = 1
        Me.N16L6.Text = "6"
        '
        'N9L8
        '
        Me.N9L8.Location = New System.Drawing.Point(109, 39)
        Me.N9L8.Name = "N9L8"
        Me.N9L8.Size = New System.Drawing.Size(14, 16)
        Me.N9L8.TabIndex = 1
        Me.N9L8.Text = "8"
        '
        'N18L3
        '
        Me.N18L3.Location = New System.Drawing.Point(123, 58)
        Me.N18L3.Name = "N18L3"
        Me.N18L3.Size = New System.Drawing.Size(14, 16)
        Me.N18L3.TabIndex = 1
        Me.N18L3.Text = "3"
        '
        'N27L3
        '
        Me.N27L3.Location = New System.Drawing.Point(123, 107)
        Me.N27L3.Name = "N27L3"
        Me.N27L3.Size = New System.Drawing.Size(14, 16)
        Me.N27L3.TabIndex = 1
        Me.N27L3.Text = "3"
        '
        'N7L6
        '
        Me.N7L6.Location = New System.Drawing.Point(30, 25)
        Me.N7L6.Name = "N7L6"
        Me.N7L6.Size = New System.Drawing.Size(14, 16)
        Me.N7L6.TabIndex = 1
        Me.N7L6.Text = "6"
        '
        'N26L3
        '
        Me.N26L3.Location = New System.Drawing.Point(76, 106)
        Me.N26L3.Name = "N26L3"
        Me.N26L3.Size = New System.Drawing.Size(14, 16)
        Me.N26L3.TabIndex = 1
        Me.N26L3.Text = "3"
        '
        'N17L3
        '
        Me.N17L3.Location = New System.Drawing.Point(76, 59)
        Me.N17L3.Name = "N17L3"
        Me.N17L3.Size = New System.Drawing.Size(14, 16)
        Me.N17L3.TabIndex = 1
        Me.N17L3.Text = "3"
        '
        'N25L3
        '
        Me.N25L3.Location = New System.Drawing.Point(30, 107)
        Me.N25L3.Name = "N25L3"
        Me.N25L3.Size = New System.Drawing.Size(14, 16)
        Me.N25L3.TabIndex = 1
        Me.N25L3.Text = "3"
        '
        'N8L8
        '
        Me.N8L8.Location = New System.Drawing.Point(62, 39)
        Me.N8L8.Name = "N8L8"
        Me.N8L8.Size = New System.Drawing.Size(14, 16)
        Me.N8L8.TabIndex = 1
        Me.N8L8.Text = "8"
        '
        'N16L3
        '
        Me.N16L3.Location = New System.Drawing.Point(30, 59)
        Me.N16L3.Name = "N16L3"
        Me.N16L3.Size = New System.Drawing.Size(14, 16)
        Me.N16L3.TabIndex = 1
        Me.N16L3.Text = "3"
        '
        'N9L5
        '
        Me.N9L5.Location = New System.Drawing.Point(109, 25)
        Me.N9L5.Name = "N9L5"
        Me.N9L5.Size = New System.Drawing.Size(14, 16)
        Me.N9L5.TabIndex = 1
        Me.N9L5.Text = "5"
        '
        'N18L8
        '
        Me.N18L8.Location = New System.Drawing.Point(109, 86)
        Me.N18L8.Name = "N18L8"
        Me.N18L8.Size = New System.Drawing.Size(14, 16)
        Me.N18L8.TabIndex = 1
        Me.N18L8.Text = "8"
        '
        'N27L8
        '
        Me.N27L8.Location = New System.Drawing.Point(109, 134)
        Me.N27L8.Name = "N27L8"
        Me.N27L8.Size = New System.Drawing.Size(14, 16)
        Me.N27L8.TabIndex = 1
        Me.N27L8.Text = "8"
        '
        'N7L3
        '
        Me.N7L3.Location = New System.Drawing.Point(30, 11)
        Me.N7L3.Name = "N7L3"
        Me.N7L3.Size = New System.Drawing.Size(14, 16)
        Me.N7L3.TabIndex = 1
        Me.N7L3.Text = "3"
        '
        'N26L8
        '
        Me.N26L8.Location = New System.Drawing.Point(62, 133)
        Me.N26L8.Name = "N26L8"
        Me.N26L8.Size = New System.Drawing.Size(14, 16)
        Me.N26L8.TabIndex = 1
        Me.N26L8.Text = "8"
        '
        'N17L8
        '
        Me.N17L8.Location = New System.Drawing.Point(62, 86)
        Me.N17L8.Name = "N17L8"
        Me.N17L8.Size = New System.Drawing.Size(14, 16)
        Me.N17L8.TabIndex = 1
        Me.N17L8.Text = "8"
        '
        'N25L8
        '
        Me.N25L8.Location = New System.Drawing.Point(16, 134)
        Me.N25L8.Name = "N25L8"
        Me.N25L8.Size = New System.Drawing.Size(14, 16)
        Me.N25L8.TabIndex = 1
        Me.N25L8.Text = "8"
        '
        'N8L5
        '
        Me.N8L5.Location = New System.Drawing.Point(62, 25)
        Me.N8L5.Name = "N8L5"
        Me.N8L5.Size = New System.Drawing.Size(14, 16)
        Me.N8L5.TabIndex = 1
        Me.N8L5.Text = "5"
        '
        'N16L8
        '
        Me.N16L8.Location = New System.Drawing.Point(16, 86)
        Me.N16L8.Name = "N16L8"
        Me.N16L8.Size = New System.Drawing.Size(14, 16)
        Me.N16L8.TabIndex = 1
        Me.N16L8.Text = "8"
        '
        'N9L2
        '
        Me.N9L2.Location = New System.Drawing.Point(109, 11)
        Me.N9L2.Name = "N9L2"
        Me.N9L2.Size = New System.Drawing.Size(14, 16)
        Me.N9L2.TabIndex = 1
        Me.N9L2.Text = "2"
        '
        'N18L5
        '
        Me.N18L5.Location = New System.Drawing.Point(109, 72)
        Me.N18L5.Name = "N18L5"
        Me.N18L5.Size = New System.Drawing.Size(14, 16)
        Me.N18L5.TabIndex = 1
        Me.N18L5.Text = "5"
        '
        'N27L5
        '
        Me.N27L5.Location = New System.Drawing.Point(109, 121)
        Me.N27L5.Name = "N27L5"
        Me.N27L5.Size = New System.Drawing.Size(14, 16)
        Me.N27L5.TabIndex = 1
        Me.N27L5.Text = "5"
        '
        'N7L8
        '
        Me.N7L8.Location = New System.Drawing.Point(16, 38)
        Me.N7L8.Name = "N7L8"
        Me.N7L8.Size = New System.Drawing.Size(14, 16)
        Me.N7L8.TabIndex = 1
        Me.N7L8.Text = "8"
        '
        'N26L5
        '
        Me.N26L5.Location = New System.Drawing.Point(62, 120)
        Me.N26L5.Name = "N26L5"
        Me.N26L5.Size = New System.Drawing.Size(14, 16)
        Me.N26L5.TabIndex = 1
        Me.N26L5.Text = "5"
        '
        'N17L5
        '
        Me.N17L5.Location = New System.Drawing.Point(62, 73)
        Me.N17L5.Name = "N17L5"
        Me.N17L5.Size = New System.Drawing.Size(14, 16)
        Me.N17L5.TabIndex = 1
        Me.N17L5.Text = "5"
        '
        'N25L5
        '
        Me.N25L5.Location = New System.Drawing.Point(16, 121)
        Me.N25L5.Name = "N25L5"
        Me.N25L5.Size = New System.Drawing.Size(14, 16)
        Me.N25L5.TabIndex = 1
        Me.N25L5.Text = "5"
        '
        'N8L2
        '
        Me.N8L2.Location = New System.Drawing.Point(62, 11)
        Me.N8L2.Name = "N8L2"
        Me.N8L2.Size = New System.Drawing.Size(14, 16)
        Me.N8L2.TabIndex = 1
        Me.N8L2.Text = "2"
        '
        'N16L5
        '
        Me.N16L5.Location = New System.Drawing.Point(16, 73)
        Me.N16L5.Name = "N16L5"
        Me.N16L5.Size = New System.Drawing.Size(14, 16)
        Me.N16L5.TabIndex = 1
        Me.N16L5.Text = "5"
        '
        'N9L7
        '
        Me.N9L7.Location = New System.Drawing.Point(96, 39)
        Me.N9L7.Name = "N9L7"
        Me.N9L7.Size = New System.Drawing.Size(14, 16)
        Me.N9L7.TabIndex = 1
        Me.N9L7.Text = "7"
        '
        'N18L2
        '
        Me.N18L2.Location = New System.Drawing.Point(109, 58)
        Me.N18L2.Name = "N18L2"
        Me.N18L2.Size = New System.Drawing.Size(14, 16)
        Me.N18L2.TabIndex = 1
        Me.N18L2.Text = "2"
        '
        'N27L2
        '
        Me.N27L2.Location = New System.Drawing.Point(109, 107)
        Me.N27L2.Name = "N27L2"
        Me.N27L2.Size = New System.Drawing.Size(14, 16)
        Me.N27L2.TabIndex = 1
        Me.N27L2.Text = "2"
        '
        'N7L5
        '
        Me.N7L5.Location = New System.Drawing.Point(16, 25)
        Me.N7L5.Name = "N7L5"
        Me.N7L5.Size = New System.Drawing.Size(14, 16)
        Me.N7L5.TabIndex = 1
        Me.N7L5.Text = "5"
        '
        'N26L2
        '
        Me.N26L2.Location = New System.Drawing.Point(62, 106)
        Me.N26L2.Name = "N26L2"
        Me.N26L2.Size = New System.Drawing.Size(14, 16)
        Me.N26L2.TabIndex = 1
        Me.N26L2.Text = "2"
        '
        'N17L2
        '
        Me.N17L2.Location = New System.Drawing.Point(62, 59)
        Me.N17L2.Name = "N17L2"
        Me.N17L2.Size = New System.Drawing.Size(14, 16)
        Me.N17L2.TabIndex = 1
        Me.N17L2.Text = "2"
        '
        'N25L2
        '
        Me.N25L2.Location = New System.Drawing.Point(16, 107)
        Me.N25L2.Name = "N25L2"
        Me.N25L2.Size = New System.Drawing.Size(14, 16)
        Me.N25L2.TabIndex = 1
        Me.N25L2.Text = "2"
        '
        'N8L7
        '
        Me.N8L7.Location = New System.Drawing.Point(49, 39)
        Me.N8L7.Name = "N8L7"
        Me.N8L7.Size = New System.Drawing.Size(14, 16)
        Me.N8L7.TabIndex = 1
        Me.N8L7.Text = "7"
        '
        'N16L2
        '
        Me.N16L2.Location = New System.Drawing.Point(16, 59)
        Me.N16L2.Name = "N16L2"
        Me.N16L2.Size = New System.Drawing.Size(14, 16)
        Me.N16L2.TabIndex = 1
        Me.N16L2.Text = "2"
        '
        'N9L4
        '
        Me.N9L4.Location = New System.Drawing.Point(96, 25)
        Me.N9L4.Name = "N9L4"
        Me.N9L4.Size = New System.Drawing.Size(14, 16)
        Me.N9L4.TabIndex = 1
        Me.N9L4.Text = "4"
        '
        'N18L7
        '
        Me.N18L7.Location = New System.Drawing.Point(96, 86)
        Me.N18L7.Name = "N18L7"
        Me.N18L7.Size = New System.Drawing.Size(14, 16)
        Me.N18L7.TabIndex = 1
        Me.N18L7.Text = "7"
        '
        'N27L7
        '
        Me.N27L7.Location = New System.Drawing.Point(96, 135)
        Me.N27L7.Name = "N27L7"
        Me.N27L7.Size = New System.Drawing.Size(14, 16)
        Me.N27L7.TabIndex = 1
        Me.N27L7.Text = "7"
        '
        'N7L2
        '
        Me.N7L2.Location = New System.Drawing.Point(16, 11)
        Me.N7L2.Name = "N7L2"
        Me.N7L2.Size = New System.Drawing.Size(14, 16)
        Me.N7L2.TabIndex = 1
        Me.N7L2.Text = "2"
        '
        'N26L7
        '
        Me.N26L7.Location = New System.Drawing.Point(49, 134)
        Me.N26L7.Name = "N26L7"
        Me.N26L7.Size = New System.Drawing.Size(14, 16)
        Me.N26L7.TabIndex = 1
        Me.N26L7.Text = "7"
        '
        'N17L7
        '
        Me.N17L7.Location = New System.Drawing.Point(49, 87)
        Me.N17L7.Name = "N17L7"
        Me.N17L7.Size = New System.Drawing.Size(14, 16)
        Me.N17L7.TabIndex = 1
        Me.N17L7.Text = "7"
        '
        'N25L7
        '
        Me.N25L7.Location = New System.Drawing.Point(3, 135)
        Me.N25L7.Name = "N25L7"
        Me.N25L7.Size = New System.Drawing.Size(14, 16)
        Me.N25L7.TabIndex = 1
        Me.N25L7.Text = "7"
        '
        'N8L4
        '
        Me.N8L4.Location = New System.Drawing.Point(49, 25)
        Me.N8L4.Name = "N8L4"
        Me.N8L4.Size = New System.Drawing.Size(14, 16)
        Me.N8L4.TabIndex = 1
        Me.N8L4.Text = "4"
        '
        'N16L7
        '
        Me.N16L7.Location = New System.Drawing.Point(3, 87)
        Me.N16L7.Name = "N16L7"
        Me.N16L7.Size = New System.Drawing.Size(14, 16)
        Me.N16L7.TabIndex = 1
        Me.N16L7.Text = "7"
        '
        'N18L4
        '
        Me.N18L4.Location = New System.Drawing.Point(96, 72)
        Me.N18L4.Name = "N18L4"
        Me.N18L4.Size = New System.Drawing.Size(14, 16)
        Me.N18L4.TabIndex = 1
        Me.N18L4.Text = "4"
        '
        'N18L1
        '
        Me.N18L1.Location = New System.Drawing.Point(96, 58)
        Me.N18L1.Name = "N18L1"
        Me.N18L1.Size = New System.Drawing.Size(14, 16)
        Me.N18L1.TabIndex = 1
        Me.N18L1.Text = "1"
        '
        'N27L4
        '
        Me.N27L4.Location = New System.Drawing.Point(96, 121)
        Me.N27L4.Name = "N27L4"
        Me.N27L4.Size = New System.Drawing.Size(14, 16)
        Me.N27L4.TabIndex = 1
        Me.N27L4.Text = "4"
        '
        'N9L1
        '
        Me.N9L1.Location = New System.Drawing.Point(96, 11)
        Me.N9L1.Name = "N9L1"
        Me.N9L1.Size = New System.Drawing.Size(14, 16)
        Me.N9L1.TabIndex = 1
        Me.N9L1.Text = "1"
        '
        'N27L1
        '
        Me.N27L1.Location = New System.Drawing.Point(96, 107)
        Me.N27L1.Name = "N27L1"
        Me.N27L1.Size = New System.Drawing.Size(14, 16)
        Me.N27L1.TabIndex = 1
        Me.N27L1.Text = "1"
        '
        'N26L4
        '
        Me.N26L4.Location = New System.Drawing.Point(49, 120)
        Me.N26L4.Name = "N26L4"
        Me.N26L4.Size = New System.Drawing.Size(14, 16)
        Me.N26L4.TabIndex = 1
        Me.N26L4.Text = "4"
        '
        'N26L1
        '
        Me.N26L1.Location = New System.Drawing.Point(49, 106)
        Me.N26L1.Name = "N26L1"
        Me.N26L1.Size = New System.Drawing.Size(14, 16)
        Me.N26L1.TabIndex = 1
        Me.N26L1.Text = "1"
        '
        'N17L4
        '
        Me.N17L4.Location = New System.Drawing.Point(49, 73)
        Me.N17L4.Name = "N17L4"
        Me.N17L4.Size = New System.Drawing.Size(14, 16)
        Me.N17L4.TabIndex = 1
        Me.N17L4.Text = "4"
        '
        'N25L4
        '
        Me.N25L4.Location = New System.Drawing.Point(3, 121)
        Me.N25L4.Name = "N25L4"
        Me.N25L4.Size = New System.Drawing.Size(14, 16)
        Me.N25L4.TabIndex = 1
        Me.N25L4.Text = "4"
        '
        'N7L7
        '
        Me.N7L7.Location = New System.Drawing.Point(3, 39)
        Me.N7L7.Name = "N7L7"
        Me.N7L7.Size = New System.Drawing.Size(14, 16)
        Me.N7L7.TabIndex = 1
        Me.N7L7.Text = "7"
        '
        'N16L4
        '
        Me.N16L4.Location = New System.Drawing.Point(3, 73)
        Me.N16L4.Name = "N16L4"
        Me.N16L4.Size = New System.Drawing.Size(14, 16)
        Me.N16L4.TabIndex = 1
        Me.N16L4.Text = "4"
        '
        'N8L1
        '
        Me.N8L1.Location = New System.Drawing.Point(49, 11)
        Me.N8L1.Name = "N8L1"
        Me.N8L1.Size = New System.Drawing.Size(14, 16)
        Me.N8L1.TabIndex = 1
        Me.N8L1.Text = "1"
        '
        'N7L4
        '
        Me.N7L4.Location = New System.Drawing.Point(3, 25)
        Me.N7L4.Name = "N7L4"
        Me.N7L4.Size = New System.Drawing.Size(14, 16)
        Me.N7L4.TabIndex = 1
        Me.N7L4.Text = "4"
        '
        'Num27
        '
        Me.Num27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num27.Location = New System.Drawing.Point(94, 105)
        Me.Num27.Name = "Num27"
        Me.Num27.Size = New System.Drawing.Size(45, 47)
        Me.Num27.TabIndex = 0
        '
        'Num18
        '
        Me.Num18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num18.Location = New System.Drawing.Point(94, 57)
        Me.Num18.Name = "Num18"
        Me.Num18.Size = New System.Drawing.Size(45, 47)
        Me.Num18.TabIndex = 0
        Me.Num18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Num26
        '
        Me.Num26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num26.Location = New System.Drawing.Point(48, 105)
        Me.Num26.Name = "Num26"
        Me.Num26.Size = New System.Drawing.Size(45, 47)
        Me.Num26.TabIndex = 0
        '
        'Num9
        '
        Me.Num9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num9.Location = New System.Drawing.Point(94, 9)
        Me.Num9.Name = "Num9"
        Me.Num9.Size = New System.Drawing.Size(45, 47)
        Me.Num9.TabIndex = 0
        '
        'N17L1
        '
        Me.N17L1.Location = New System.Drawing.Point(49, 59)
        Me.N17L1.Name = "N17L1"
        Me.N17L1.Size = New System.Drawing.Size(14, 16)
        Me.N17L1.TabIndex = 1
        Me.N17L1.Text = "1"
        '
        'N25L1
        '
        Me.N25L1.Location = New System.Drawing.Point(3, 107)
        Me.N25L1.Name = "N25L1"
        Me.N25L1.Size = New System.Drawing.Size(14, 16)
        Me.N25L1.TabIndex = 1
        Me.N25L1.Text = "1"
        '
        'Num17
        '
        Me.Num17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num17.Location = New System.Drawing.Point(48, 57)
        Me.Num17.Name = "Num17"
        Me.Num17.Size = New System.Drawing.Size(45, 47)
        Me.Num17.TabIndex = 0
        Me.Num17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'N16L1
        '
        Me.N16L1.Location = New System.Drawing.Point(3, 59)
        Me.N16L1.Name = "N16L1"
        Me.N16L1.Size = New System.Drawing.Size(14, 16)
        Me.N16L1.TabIndex = 1
        Me.N16L1.Text = "1"
        '
        'Num25
        '
        Me.Num25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num25.Location = New System.Drawing.Point(2, 105)
        Me.Num25.Name = "Num25"
        Me.Num25.Size = New System.Drawing.Size(45, 47)
        Me.Num25.TabIndex = 0
        '
        'N7L1
        '
        Me.N7L1.Location = New System.Drawing.Point(3, 11)
        Me.N7L1.Name = "N7L1"
        Me.N7L1.Size = New System.Drawing.Size(14, 16)
        Me.N7L1.TabIndex = 1
        Me.N7L1.Text = "1"
        '
        'Num16
        '
        Me.Num16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num16.Location = New System.Drawing.Point(2, 57)
        Me.Num16.Name = "Num16"
        Me.Num16.Size = New System.Drawing.Size(45, 47)
        Me.Num16.TabIndex = 0
        Me.Num16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Num8
        '
        Me.Num8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num8.Location = New System.Drawing.Point(48, 9)
        Me.Num8.Name = "Num8"
        Me.Num8.Size = New System.Drawing.Size(45, 47)
        Me.Num8.TabIndex = 0
        '
        'Num7
        '
        Me.Num7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num7.Location = New System.Drawing.Point(2, 9)
        Me.Num7.Name = "Num7"
        Me.Num7.Size = New System.Drawing.Size(45, 47)
        Me.Num7.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.N30L9)
        Me.GroupBox4.Controls.Add(Me.N30L6)
        Me.GroupBox4.Controls.Add(Me.N29L9)
        Me.GroupBox4.Controls.Add(Me.N29L6)
        Me.GroupBox4.Controls.Add(Me.N30L3)
        Me.GroupBox4.Controls.Add(Me.N39L9)
        Me.GroupBox4.Controls.Add(Me.N38L9)
        Me.GroupBox4.Controls.Add(Me.N48L9)
        Me.GroupBox4.Controls.Add(Me.N47L9)
        Me.GroupBox4.Controls.Add(Me.N46L9)
        Me.GroupBox4.Controls.Add(Me.N37L9)
        Me.GroupBox4.Controls.Add(Me.N39L6)
        Me.GroupBox4.Controls.Add(Me.N48L6)
        Me.GroupBox4.Controls.Add(Me.N28L9)
        Me.GroupBox4.Controls.Add(Me.N47L6)
        Me.GroupBox4.Controls.Add(Me.N38L6)
        Me.GroupBox4.Controls.Add(Me.N46L6)
        Me.GroupBox4.Controls.Add(Me.N29L3)
        Me.GroupBox4.Controls.Add(Me.N37L6)
        Me.GroupBox4.Controls.Add(Me.N30L8)
        Me.GroupBox4.Controls.Add(Me.N39L3)
        Me.GroupBox4.Controls.Add(Me.N48L3)
        Me.GroupBox4.Controls.Add(Me.N28L6)
        Me.GroupBox4.Controls.Add(Me.N47L3)
        Me.GroupBox4.Controls.Add(Me.N38L3)
        Me.GroupBox4.Controls.Add(Me.N46L3)
        Me.GroupBox4.Controls.Add(Me.N29L8)
        Me.GroupBox4.Controls.Add(Me.N37L3)
        Me.GroupBox4.Controls.Add(Me.N30L5)
        Me.GroupBox4.Controls.Add(Me.N39L8)
        Me.GroupBox4.Controls.Add(Me.N48L8)
        Me.GroupBox4.Controls.Add(Me.N28L3)
        Me.GroupBox4.Controls.Add(Me.N47L8)
        Me.GroupBox4.Controls.Add(Me.N38L8)
        Me.GroupBox4.Controls.Add(Me.N46L8)
        Me.GroupBox4.Controls.Add(Me.N29L5)
        Me.GroupBox4.Controls.Add(Me.N37L8)
        Me.GroupBox4.Controls.Add(Me.N30L2)
        Me.GroupBox4.Controls.Add(Me.N39L5)
        Me.GroupBox4.Controls.Add(Me.N48L5)
        Me.GroupBox4.Controls.Add(Me.N28L8)
        Me.GroupBox4.Controls.Add(Me.N47L5)
        Me.GroupBox4.Controls.Add(Me.N38L5)
        Me.GroupBox4.Controls.Add(Me.N46L5)
        Me.GroupBox4.Controls.Add(Me.N29L2)
        Me.GroupBox4.Controls.Add(Me.N37L5)
        Me.GroupBox4.Controls.Add(Me.N30L7)
        Me.GroupBox4.Controls.Add(Me.N39L2)
        Me.GroupBox4.Controls.Add(Me.N48L2)
        Me.GroupBox4.Controls.Add(Me.N28L5)
        Me.GroupBox4.Controls.Add(Me.N47L2)
        Me.GroupBox4.Controls.Add(Me.N38L2)
        Me.GroupBox4.Controls.Add(Me.N46L2)
        Me.GroupBox4.Controls.Add(Me.N29L7)
        Me.GroupBox4.Controls.Add(Me.N37L2)
        Me.GroupBox4.Controls.Add(Me.N30L4)
        Me.GroupBox4.Controls.Add(Me.N39L7)
        Me.GroupBox4.Controls.Add(Me.N48L7)
        Me.GroupBox4.Controls.Add(Me.N28L2)
        Me.GroupBox4.Controls.Add(Me.N47L7)
        Me.GroupBox4.Controls.Add(Me.N38L7)
        Me.GroupBox4.Controls.Add(Me.N46L7)
        Me.GroupBox4.Controls.Add(Me.N29L4)
        Me.GroupBox4.Controls.Add(Me.N37L7)
        Me.GroupBox4.Controls.Add(Me.N39L4)
        Me.GroupBox4.Controls.Add(Me.N39L1)
        Me.GroupBox4.Controls.Add(Me.N48L4)
        Me.GroupBox4.Controls.Add(Me.N30L1)
        Me.GroupBox4.Controls.Add(Me.N48L1)
        Me.GroupBox4.Controls.Add(Me.N47L4)
        Me.GroupBox4.Controls.Add(Me.N47L1)
        Me.GroupBox4.Controls.Add(Me.N38L4)
        Me.GroupBox4.Controls.Add(Me.N46L4)
        Me.GroupBox4.Controls.Add(Me.N28L7)
        Me.GroupBox4.Controls.Add(Me.N37L4)
        Me.GroupBox4.Controls.Add(Me.N29L1)
        Me.GroupBox4.Controls.Add(Me.N28L4)
        Me.GroupBox4.Controls.Add(Me.Num48)
        Me.GroupBox4.Controls.Add(Me.Num39)
        Me.GroupBox4.Controls.Add(Me.Num47)
        Me.GroupBox4.Controls.Add(Me.Num30)
        Me.GroupBox4.Controls.Add(Me.N38L1)
        Me.GroupBox4.Controls.Add(Me.N46L1)
        Me.GroupBox4.Controls.Add(Me.Num38)
        Me.GroupBox4.Controls.Add(Me.N37L1)
        Me.GroupBox4.Controls.Add(Me.Num46)
        Me.GroupBox4.Controls.Add(Me.N28L1)
        Me.GroupBox4.Controls.Add(Me.Num37)
        Me.GroupBox4.Controls.Add(Me.Num29)
        Me.GroupBox4.Controls.Add(Me.Num28)
        Me.GroupBox4.Location = New System.Drawing.Point(19, 176)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(140, 148)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        '
        'N30L9
        '
        Me.N30L9.Location = New System.Drawing.Point(123, 32)
        Me.N30L9.Name = "N30L9"
        Me.N30L9.Size = New System.Drawing.Size(14, 16)
        Me.N30L9.TabIndex = 1
        Me.N30L9.Text = "9"
        '
        'N30L6
        '
        Me.N30L6.Location = New System.Drawing.Point(123, 18)
        Me.N30L6.Name = "N30L6"
        Me.N30L6.Size = New System.Drawing.Size(14, 16)
        Me.N30L6.TabIndex = 1
        Me.N30L6.Text = "6"
        '
        'N29L9
        '
        Me.N29L9.Location = New System.Drawing.Point(76, 32)
        Me.N29L9.Name = "N29L9"
        Me.N29L9.Size = New System.Drawing.Size(14, 16)
        Me.N29L9.TabIndex = 1
        Me.N29L9.Text = "9"
        '
        'N29L6
        '
        Me.N29L6.Location = New System.Drawing.Point(76, 18)
        Me.N29L6.Name = "N29L6"
        Me.N29L6.Size = New System.Drawing.Size(14, 16)
        Me.N29L6.TabIndex = 1
        Me.N29L6.Text = "6"
        '
        'N30L3
        '
        Me.N30L3.Location = New System.Drawing.Point(123, 4)
        Me.N30L3.Name = "N30L3"
        Me.N30L3.Size = New System.Drawing.Size(14, 16)
        Me.N30L3.TabIndex = 1
        Me.N30L3.Text = "3"
        '
        'N39L9
        '
        Me.N39L9.Location = New System.Drawing.Point(123, 81)
        Me.N39L9.Name = "N39L9"
        Me.N39L9.Size = New System.Drawing.Size(14, 16)
        Me.N39L9.TabIndex = 1
        Me.N39L9.Text = "9"
        '
        'N38L9
        '
        Me.N38L9.Location = New System.Drawing.Point(76, 81)
        Me.N38L9.Name = "N38L9"
        Me.N38L9.Size = New System.Drawing.Size(14, 16)
        Me.N38L9.TabIndex = 1
        Me.N38L9.Text = "9"
        '
        'N48L9
        '
        Me.N48L9.Location = New System.Drawing.Point(123, 129)
        Me.N48L9.Name = "N48L9"
        Me.N48L9.Size = New System.Drawing.Size(14, 16)
        Me.N48L9.TabIndex = 1
        Me.N48L9.Text = "9"
        '
        'N47L9
        '
        Me.N47L9.Location = New System.Drawing.Point(76, 128)
        Me.N47L9.Name = "N47L9"
        Me.N47L9.Size = New System.Drawing.Size(14, 16)
        Me.N47L9.TabIndex = 1
        Me.N47L9.Text = "9"
        '
        'N46L9
        '
        Me.N46L9.Location = New System.Drawing.Point(30, 129)
        Me.N46L9.Name = "N46L9"
        Me.N46L9.Size = New System.Drawing.Size(14, 16)
        Me.N46L9.TabIndex = 1
        Me.N46L9.Text = "9"
        '
        'N37L9
        '
        Me.N37L9.Location = New System.Drawing.Point(30, 81)
        Me.N37L9.Name = "N37L9"
    End Sub

End Class
