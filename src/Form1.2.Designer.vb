Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.N21L6.Name = "N21L6"
        Me.N21L6.Size = New System.Drawing.Size(14, 16)
        Me.N21L6.TabIndex = 1
        Me.N21L6.Text = "6"
        Me.N1L9.Location = New System.Drawing.Point(30, 39)
        Me.N1L9.Name = "N1L9"
        Me.N1L9.Size = New System.Drawing.Size(14, 16)
        Me.N1L9.TabIndex = 1
        Me.N1L9.Text = "9"
        Me.N20L6.Location = New System.Drawing.Point(76, 120)
        Me.N20L6.Name = "N20L6"
        Me.N20L6.Size = New System.Drawing.Size(14, 16)
        Me.N20L6.TabIndex = 1
        Me.N20L6.Text = "6"
        Me.N11L6.Location = New System.Drawing.Point(76, 73)
        Me.N11L6.Name = "N11L6"
        Me.N11L6.Size = New System.Drawing.Size(14, 16)
        Me.N11L6.TabIndex = 1
        Me.N11L6.Text = "6"
        Me.N19L6.Location = New System.Drawing.Point(30, 121)
        Me.N19L6.Name = "N19L6"
        Me.N19L6.Size = New System.Drawing.Size(14, 16)
        Me.N19L6.TabIndex = 1
        Me.N19L6.Text = "6"
        Me.N2L3.Location = New System.Drawing.Point(76, 11)
        Me.N2L3.Name = "N2L3"
        Me.N2L3.Size = New System.Drawing.Size(14, 16)
        Me.N2L3.TabIndex = 1
        Me.N2L3.Text = "3"
        Me.N10L6.Location = New System.Drawing.Point(30, 73)
        Me.N10L6.Name = "N10L6"
        Me.N10L6.Size = New System.Drawing.Size(14, 16)
        Me.N10L6.TabIndex = 1
        Me.N10L6.Text = "6"
        Me.N3L8.Location = New System.Drawing.Point(109, 39)
        Me.N3L8.Name = "N3L8"
        Me.N3L8.Size = New System.Drawing.Size(14, 16)
        Me.N3L8.TabIndex = 1
        Me.N3L8.Text = "8"
        Me.N12L3.Location = New System.Drawing.Point(123, 58)
        Me.N12L3.Name = "N12L3"
        Me.N12L3.Size = New System.Drawing.Size(14, 16)
        Me.N12L3.TabIndex = 1
        Me.N12L3.Text = "3"
        Me.N21L3.Location = New System.Drawing.Point(123, 107)
        Me.N21L3.Name = "N21L3"
        Me.N21L3.Size = New System.Drawing.Size(14, 16)
        Me.N21L3.TabIndex = 1
        Me.N21L3.Text = "3"
        Me.N1L6.Location = New System.Drawing.Point(30, 25)
        Me.N1L6.Name = "N1L6"
        Me.N1L6.Size = New System.Drawing.Size(14, 16)
        Me.N1L6.TabIndex = 1
        Me.N1L6.Text = "6"
        Me.N20L3.Location = New System.Drawing.Point(76, 106)
        Me.N20L3.Name = "N20L3"
        Me.N20L3.Size = New System.Drawing.Size(14, 16)
        Me.N20L3.TabIndex = 1
        Me.N20L3.Text = "3"
        Me.N11L3.Location = New System.Drawing.Point(76, 59)
        Me.N11L3.Name = "N11L3"
        Me.N11L3.Size = New System.Drawing.Size(14, 16)
        Me.N11L3.TabIndex = 1
        Me.N11L3.Text = "3"
        Me.N19L3.Location = New System.Drawing.Point(30, 107)
        Me.N19L3.Name = "N19L3"
        Me.N19L3.Size = New System.Drawing.Size(14, 16)
        Me.N19L3.TabIndex = 1
        Me.N19L3.Text = "3"
        Me.N2L8.Location = New System.Drawing.Point(62, 39)
        Me.N2L8.Name = "N2L8"
        Me.N2L8.Size = New System.Drawing.Size(14, 16)
        Me.N2L8.TabIndex = 1
        Me.N2L8.Text = "8"
        Me.N10L3.Location = New System.Drawing.Point(30, 59)
        Me.N10L3.Name = "N10L3"
        Me.N10L3.Size = New System.Drawing.Size(14, 16)
        Me.N10L3.TabIndex = 1
        Me.N10L3.Text = "3"
        Me.N3L5.Location = New System.Drawing.Point(109, 25)
        Me.N3L5.Name = "N3L5"
        Me.N3L5.Size = New System.Drawing.Size(14, 16)
        Me.N3L5.TabIndex = 1
        Me.N3L5.Text = "5"
        Me.N12L8.Location = New System.Drawing.Point(109, 86)
        Me.N12L8.Name = "N12L8"
        Me.N12L8.Size = New System.Drawing.Size(14, 16)
        Me.N12L8.TabIndex = 1
        Me.N12L8.Text = "8"
        Me.N21L8.Location = New System.Drawing.Point(109, 134)
        Me.N21L8.Name = "N21L8"
        Me.N21L8.Size = New System.Drawing.Size(14, 16)
        Me.N21L8.TabIndex = 1
        Me.N21L8.Text = "8"
        Me.N1L3.Location = New System.Drawing.Point(30, 11)
        Me.N1L3.Name = "N1L3"
        Me.N1L3.Size = New System.Drawing.Size(14, 16)
        Me.N1L3.TabIndex = 1
        Me.N1L3.Text = "3"
        Me.N20L8.Location = New System.Drawing.Point(62, 133)
        Me.N20L8.Name = "N20L8"
        Me.N20L8.Size = New System.Drawing.Size(14, 16)
        Me.N20L8.TabIndex = 1
        Me.N20L8.Text = "8"
        Me.N11L8.Location = New System.Drawing.Point(62, 86)
        Me.N11L8.Name = "N11L8"
        Me.N11L8.Size = New System.Drawing.Size(14, 16)
        Me.N11L8.TabIndex = 1
        Me.N11L8.Text = "8"
        Me.N19L8.Location = New System.Drawing.Point(16, 134)
        Me.N19L8.Name = "N19L8"
        Me.N19L8.Size = New System.Drawing.Size(14, 16)
        Me.N19L8.TabIndex = 1
        Me.N19L8.Text = "8"
        Me.N2L5.Location = New System.Drawing.Point(62, 25)
        Me.N2L5.Name = "N2L5"
        Me.N2L5.Size = New System.Drawing.Size(14, 16)
        Me.N2L5.TabIndex = 1
        Me.N2L5.Text = "5"
        Me.N10L8.Location = New System.Drawing.Point(16, 86)
        Me.N10L8.Name = "N10L8"
        Me.N10L8.Size = New System.Drawing.Size(14, 16)
        Me.N10L8.TabIndex = 1
        Me.N10L8.Text = "8"
        Me.N3L2.Location = New System.Drawing.Point(109, 11)
        Me.N3L2.Name = "N3L2"
        Me.N3L2.Size = New System.Drawing.Size(14, 16)
        Me.N3L2.TabIndex = 1
        Me.N3L2.Text = "2"
        Me.N12L5.Location = New System.Drawing.Point(109, 72)
        Me.N12L5.Name = "N12L5"
        Me.N12L5.Size = New System.Drawing.Size(14, 16)
        Me.N12L5.TabIndex = 1
        Me.N12L5.Text = "5"
        Me.N21L5.Location = New System.Drawing.Point(109, 121)
        Me.N21L5.Name = "N21L5"
        Me.N21L5.Size = New System.Drawing.Size(14, 16)
        Me.N21L5.TabIndex = 1
        Me.N21L5.Text = "5"
        Me.N1L8.Location = New System.Drawing.Point(16, 38)
        Me.N1L8.Name = "N1L8"
        Me.N1L8.Size = New System.Drawing.Size(14, 16)
        Me.N1L8.TabIndex = 1
        Me.N1L8.Text = "8"
        Me.N20L5.Location = New System.Drawing.Point(62, 120)
        Me.N20L5.Name = "N20L5"
        Me.N20L5.Size = New System.Drawing.Size(14, 16)
        Me.N20L5.TabIndex = 1
        Me.N20L5.Text = "5"
        Me.N11L5.Location = New System.Drawing.Point(62, 73)
        Me.N11L5.Name = "N11L5"
        Me.N11L5.Size = New System.Drawing.Size(14, 16)
        Me.N11L5.TabIndex = 1
        Me.N11L5.Text = "5"
        Me.N19L5.Location = New System.Drawing.Point(16, 121)
        Me.N19L5.Name = "N19L5"
        Me.N19L5.Size = New System.Drawing.Size(14, 16)
        Me.N19L5.TabIndex = 1
        Me.N19L5.Text = "5"
        Me.N2L2.Location = New System.Drawing.Point(62, 11)
        Me.N2L2.Name = "N2L2"
        Me.N2L2.Size = New System.Drawing.Size(14, 16)
        Me.N2L2.TabIndex = 1
        Me.N2L2.Text = "2"
        Me.N10L5.Location = New System.Drawing.Point(16, 73)
        Me.N10L5.Name = "N10L5"
        Me.N10L5.Size = New System.Drawing.Size(14, 16)
        Me.N10L5.TabIndex = 1
        Me.N10L5.Text = "5"
        Me.N3L7.Location = New System.Drawing.Point(96, 39)
        Me.N3L7.Name = "N3L7"
        Me.N3L7.Size = New System.Drawing.Size(14, 16)
        Me.N3L7.TabIndex = 1
        Me.N3L7.Text = "7"
        Me.N12L2.Location = New System.Drawing.Point(109, 58)
        Me.N12L2.Name = "N12L2"
        Me.N12L2.Size = New System.Drawing.Size(14, 16)
        Me.N12L2.TabIndex = 1
        Me.N12L2.Text = "2"
        Me.N21L2.Location = New System.Drawing.Point(109, 107)
        Me.N21L2.Name = "N21L2"
        Me.N21L2.Size = New System.Drawing.Size(14, 16)
        Me.N21L2.TabIndex = 1
        Me.N21L2.Text = "2"
        Me.N1L5.Location = New System.Drawing.Point(16, 25)
        Me.N1L5.Name = "N1L5"
        Me.N1L5.Size = New System.Drawing.Size(14, 16)
        Me.N1L5.TabIndex = 1
        Me.N1L5.Text = "5"
        Me.N20L2.Location = New System.Drawing.Point(62, 106)
        Me.N20L2.Name = "N20L2"
        Me.N20L2.Size = New System.Drawing.Size(14, 16)
        Me.N20L2.TabIndex = 1
        Me.N20L2.Text = "2"
        Me.N11L2.Location = New System.Drawing.Point(62, 59)
        Me.N11L2.Name = "N11L2"
        Me.N11L2.Size = New System.Drawing.Size(14, 16)
        Me.N11L2.TabIndex = 1
        Me.N11L2.Text = "2"
        Me.N19L2.Location = New System.Drawing.Point(16, 107)
        Me.N19L2.Name = "N19L2"
        Me.N19L2.Size = New System.Drawing.Size(14, 16)
        Me.N19L2.TabIndex = 1
        Me.N19L2.Text = "2"
        Me.N2L7.Location = New System.Drawing.Point(49, 39)
        Me.N2L7.Name = "N2L7"
        Me.N2L7.Size = New System.Drawing.Size(14, 16)
        Me.N2L7.TabIndex = 1
        Me.N2L7.Text = "7"
        Me.N10L2.Location = New System.Drawing.Point(16, 59)
        Me.N10L2.Name = "N10L2"
        Me.N10L2.Size = New System.Drawing.Size(14, 16)
        Me.N10L2.TabIndex = 1
        Me.N10L2.Text = "2"
        Me.N3L4.Location = New System.Drawing.Point(96, 25)
        Me.N3L4.Name = "N3L4"
        Me.N3L4.Size = New System.Drawing.Size(14, 16)
        Me.N3L4.TabIndex = 1
        Me.N3L4.Text = "4"
        Me.N12L7.Location = New System.Drawing.Point(96, 86)
        Me.N12L7.Name = "N12L7"
        Me.N12L7.Size = New System.Drawing.Size(14, 16)
        Me.N12L7.TabIndex = 1
        Me.N12L7.Text = "7"
        Me.N21L7.Location = New System.Drawing.Point(96, 135)
        Me.N21L7.Name = "N21L7"
        Me.N21L7.Size = New System.Drawing.Size(14, 16)
        Me.N21L7.TabIndex = 1
        Me.N21L7.Text = "7"
        Me.N1L2.Location = New System.Drawing.Point(16, 11)
        Me.N1L2.Name = "N1L2"
        Me.N1L2.Size = New System.Drawing.Size(14, 16)
        Me.N1L2.TabIndex = 1
        Me.N1L2.Text = "2"
        Me.N20L7.Location = New System.Drawing.Point(49, 134)
        Me.N20L7.Name = "N20L7"
        Me.N20L7.Size = New System.Drawing.Size(14, 16)
        Me.N20L7.TabIndex = 1
        Me.N20L7.Text = "7"
        Me.N11L7.Location = New System.Drawing.Point(49, 87)
        Me.N11L7.Name = "N11L7"
        Me.N11L7.Size = New System.Drawing.Size(14, 16)
        Me.N11L7.TabIndex = 1
        Me.N11L7.Text = "7"
        Me.N19L7.Location = New System.Drawing.Point(3, 135)
        Me.N19L7.Name = "N19L7"
        Me.N19L7.Size = New System.Drawing.Size(14, 16)
        Me.N19L7.TabIndex = 1
        Me.N19L7.Text = "7"
        Me.N2L4.Location = New System.Drawing.Point(49, 25)
        Me.N2L4.Name = "N2L4"
        Me.N2L4.Size = New System.Drawing.Size(14, 16)
        Me.N2L4.TabIndex = 1
        Me.N2L4.Text = "4"
        Me.N10L7.Location = New System.Drawing.Point(3, 87)
        Me.N10L7.Name = "N10L7"
        Me.N10L7.Size = New System.Drawing.Size(14, 16)
        Me.N10L7.TabIndex = 1
        Me.N10L7.Text = "7"
        Me.N12L4.Location = New System.Drawing.Point(96, 72)
        Me.N12L4.Name = "N12L4"
        Me.N12L4.Size = New System.Drawing.Size(14, 16)
        Me.N12L4.TabIndex = 1
        Me.N12L4.Text = "4"
        Me.N12L1.Location = New System.Drawing.Point(96, 58)
        Me.N12L1.Name = "N12L1"
        Me.N12L1.Size = New System.Drawing.Size(14, 16)
        Me.N12L1.TabIndex = 1
        Me.N12L1.Text = "1"
        Me.N21L4.Location = New System.Drawing.Point(96, 121)
        Me.N21L4.Name = "N21L4"
        Me.N21L4.Size = New System.Drawing.Size(14, 16)
        Me.N21L4.TabIndex = 1
        Me.N21L4.Text = "4"
        Me.N3L1.Location = New System.Drawing.Point(96, 11)
        Me.N3L1.Name = "N3L1"
        Me.N3L1.Size = New System.Drawing.Size(14, 16)
        Me.N3L1.TabIndex = 1
        Me.N3L1.Text = "1"
        Me.N21L1.Location = New System.Drawing.Point(96, 107)
        Me.N21L1.Name = "N21L1"
        Me.N21L1.Size = New System.Drawing.Size(14, 16)
        Me.N21L1.TabIndex = 1
        Me.N21L1.Text = "1"
        Me.N20L4.Location = New System.Drawing.Point(49, 120)
        Me.N20L4.Name = "N20L4"
        Me.N20L4.Size = New System.Drawing.Size(14, 16)
        Me.N20L4.TabIndex = 1
        Me.N20L4.Text = "4"
        Me.N20L1.Location = New System.Drawing.Point(49, 106)
        Me.N20L1.Name = "N20L1"
        Me.N20L1.Size = New System.Drawing.Size(14, 16)
        Me.N20L1.TabIndex = 1
        Me.N20L1.Text = "1"
        Me.N11L4.Location = New System.Drawing.Point(49, 73)
        Me.N11L4.Name = "N11L4"
        Me.N11L4.Size = New System.Drawing.Size(14, 16)
        Me.N11L4.TabIndex = 1
        Me.N11L4.Text = "4"
        Me.N19L4.Location = New System.Drawing.Point(3, 121)
        Me.N19L4.Name = "N19L4"
        Me.N19L4.Size = New System.Drawing.Size(14, 16)
        Me.N19L4.TabIndex = 1
        Me.N19L4.Text = "4"
        Me.N1L7.Location = New System.Drawing.Point(3, 39)
        Me.N1L7.Name = "N1L7"
        Me.N1L7.Size = New System.Drawing.Size(14, 16)
        Me.N1L7.TabIndex = 1
        Me.N1L7.Text = "7"
        Me.N10L4.Location = New System.Drawing.Point(3, 73)
        Me.N10L4.Name = "N10L4"
        Me.N10L4.Size = New System.Drawing.Size(14, 16)
        Me.N10L4.TabIndex = 1
        Me.N10L4.Text = "4"
        Me.N2L1.Location = New System.Drawing.Point(49, 11)
        Me.N2L1.Name = "N2L1"
        Me.N2L1.Size = New System.Drawing.Size(14, 16)
        Me.N2L1.TabIndex = 1
        Me.N2L1.Text = "1"
        Me.N1L4.Location = New System.Drawing.Point(3, 25)
        Me.N1L4.Name = "N1L4"
        Me.N1L4.Size = New System.Drawing.Size(14, 16)
        Me.N1L4.TabIndex = 1
        Me.N1L4.Text = "4"
        Me.Num21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num21.Location = New System.Drawing.Point(94, 105)
        Me.Num21.Name = "Num21"
        Me.Num21.Size = New System.Drawing.Size(45, 47)
        Me.Num21.TabIndex = 0
        Me.Num21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Num12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num12.Location = New System.Drawing.Point(94, 57)
        Me.Num12.Name = "Num12"
        Me.Num12.Size = New System.Drawing.Size(45, 47)
        Me.Num12.TabIndex = 0
        Me.Num12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Num20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num20.Location = New System.Drawing.Point(48, 105)
        Me.Num20.Name = "Num20"
        Me.Num20.Size = New System.Drawing.Size(45, 47)
        Me.Num20.TabIndex = 0
        Me.Num20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Num3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num3.Location = New System.Drawing.Point(94, 9)
        Me.Num3.Name = "Num3"
        Me.Num3.Size = New System.Drawing.Size(45, 47)
        Me.Num3.TabIndex = 0
        Me.N11L1.Location = New System.Drawing.Point(49, 59)
        Me.N11L1.Name = "N11L1"
        Me.N11L1.Size = New System.Drawing.Size(14, 16)
        Me.N11L1.TabIndex = 1
        Me.N11L1.Text = "1"
        Me.N19L1.Location = New System.Drawing.Point(3, 107)
        Me.N19L1.Name = "N19L1"
        Me.N19L1.Size = New System.Drawing.Size(14, 16)
        Me.N19L1.TabIndex = 1
        Me.N19L1.Text = "1"
        Me.Num11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num11.Location = New System.Drawing.Point(48, 57)
        Me.Num11.Name = "Num11"
        Me.Num11.Size = New System.Drawing.Size(45, 47)
        Me.Num11.TabIndex = 0
        Me.Num11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.N10L1.Location = New System.Drawing.Point(3, 59)
        Me.N10L1.Name = "N10L1"
        Me.N10L1.Size = New System.Drawing.Size(14, 16)
        Me.N10L1.TabIndex = 1
        Me.N10L1.Text = "1"
        Me.Num19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num19.Location = New System.Drawing.Point(2, 105)
        Me.Num19.Name = "Num19"
        Me.Num19.Size = New System.Drawing.Size(45, 47)
        Me.Num19.TabIndex = 0
        Me.Num19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.N1L1.Location = New System.Drawing.Point(3, 11)
        Me.N1L1.Name = "N1L1"
        Me.N1L1.Size = New System.Drawing.Size(14, 16)
        Me.N1L1.TabIndex = 1
        Me.N1L1.Text = "1"
        Me.Num10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num10.Location = New System.Drawing.Point(2, 57)
        Me.Num10.Name = "Num10"
        Me.Num10.Size = New System.Drawing.Size(45, 47)
        Me.Num10.TabIndex = 0
        Me.Num10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Num2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num2.Location = New System.Drawing.Point(48, 9)
        Me.Num2.Name = "Num2"
        Me.Num2.Size = New System.Drawing.Size(45, 47)
        Me.Num2.TabIndex = 0
        Me.Num2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Num1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num1.Font = New System.Drawing.Font("Yu Gothic UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Num1.Location = New System.Drawing.Point(2, 9)
        Me.Num1.Name = "Num1"
        Me.Num1.Size = New System.Drawing.Size(45, 47)
        Me.Num1.TabIndex = 0
        Me.Num1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.N6L9)
        Me.GroupBox2.Controls.Add(Me.N6L6)
        Me.GroupBox2.Controls.Add(Me.N5L9)
        Me.GroupBox2.Controls.Add(Me.N5L6)
        Me.GroupBox2.Controls.Add(Me.N6L3)
        Me.GroupBox2.Controls.Add(Me.N15L9)
        Me.GroupBox2.Controls.Add(Me.N14L9)
        Me.GroupBox2.Controls.Add(Me.N24L9)
        Me.GroupBox2.Controls.Add(Me.N23L9)
        Me.GroupBox2.Controls.Add(Me.N22L9)
        Me.GroupBox2.Controls.Add(Me.N13L9)
        Me.GroupBox2.Controls.Add(Me.N15L6)
        Me.GroupBox2.Controls.Add(Me.N24L6)
        Me.GroupBox2.Controls.Add(Me.N4L9)
        Me.GroupBox2.Controls.Add(Me.N23L6)
        Me.GroupBox2.Controls.Add(Me.N14L6)
        Me.GroupBox2.Controls.Add(Me.N22L6)
        Me.GroupBox2.Controls.Add(Me.N5L3)
        Me.GroupBox2.Controls.Add(Me.N13L6)
        Me.GroupBox2.Controls.Add(Me.N6L8)
        Me.GroupBox2.Controls.Add(Me.N15L3)
        Me.GroupBox2.Controls.Add(Me.N24L3)
        Me.GroupBox2.Controls.Add(Me.N4L6)
        Me.GroupBox2.Controls.Add(Me.N23L3)
        Me.GroupBox2.Controls.Add(Me.N14L3)
        Me.GroupBox2.Controls.Add(Me.N22L3)
        Me.GroupBox2.Controls.Add(Me.N5L8)
        Me.GroupBox2.Controls.Add(Me.N13L3)
        Me.GroupBox2.Controls.Add(Me.N6L5)
        Me.GroupBox2.Controls.Add(Me.N15L8)
        Me.GroupBox2.Controls.Add(Me.N24L8)
        Me.GroupBox2.Controls.Add(Me.N4L3)
        Me.GroupBox2.Controls.Add(Me.N23L8)
        Me.GroupBox2.Controls.Add(Me.N14L8)
        Me.GroupBox2.Controls.Add(Me.N22L8)
        Me.GroupBox2.Controls.Add(Me.N5L5)
        Me.GroupBox2.Controls.Add(Me.N13L8)
        Me.GroupBox2.Controls.Add(Me.N6L2)
        Me.GroupBox2.Controls.Add(Me.N15L5)
        Me.GroupBox2.Controls.Add(Me.N24L5)
        Me.GroupBox2.Controls.Add(Me.N4L8)
        Me.GroupBox2.Controls.Add(Me.N23L5)
        Me.GroupBox2.Controls.Add(Me.N14L5)
        Me.GroupBox2.Controls.Add(Me.N22L5)
        Me.GroupBox2.Controls.Add(Me.N5L2)
        Me.GroupBox2.Controls.Add(Me.N13L5)
        Me.GroupBox2.Controls.Add(Me.N6L7)
        Me.GroupBox2.Controls.Add(Me.N15L2)
        Me.GroupBox2.Controls.Add(Me.N24L2)
        Me.GroupBox2.Controls.Add(Me.N4L5)
        Me.GroupBox2.Controls.Add(Me.N23L2)
        Me.GroupBox2.Controls.Add(Me.N14L2)
        Me.GroupBox2.Controls.Add(Me.N22L2)
        Me.GroupBox2.Controls.Add(Me.N5L7)
        Me.GroupBox2.Controls.Add(Me.N13L2)
        Me.GroupBox2.Controls.Add(Me.N6L4)
        Me.GroupBox2.Controls.Add(Me.N15L7)
        Me.GroupBox2.Controls.Add(Me.N24L7)
        Me.GroupBox2.Controls.Add(Me.N4L2)
        Me.GroupBox2.Controls.Add(Me.N23L7)
        Me.GroupBox2.Controls.Add(Me.N14L7)
        Me.GroupBox2.Controls.Add(Me.N22L7)
        Me.GroupBox2.Controls.Add(Me.N5L4)
        Me.GroupBox2.Controls.Add(Me.N13L7)
        Me.GroupBox2.Controls.Add(Me.N15L4)
        Me.GroupBox2.Controls.Add(Me.N15L1)
        Me.GroupBox2.Controls.Add(Me.N24L4)
        Me.GroupBox2.Controls.Add(Me.N6L1)
        Me.GroupBox2.Controls.Add(Me.N24L1)
        Me.GroupBox2.Controls.Add(Me.N23L4)
        Me.GroupBox2.Controls.Add(Me.N23L1)
        Me.GroupBox2.Controls.Add(Me.N14L4)
        Me.GroupBox2.Controls.Add(Me.N22L4)
        Me.GroupBox2.Controls.Add(Me.N4L7)
        Me.GroupBox2.Controls.Add(Me.N13L4)
        Me.GroupBox2.Controls.Add(Me.N5L1)
        Me.GroupBox2.Controls.Add(Me.N4L4)
        Me.GroupBox2.Controls.Add(Me.Num24)
        Me.GroupBox2.Controls.Add(Me.Num15)
        Me.GroupBox2.Controls.Add(Me.Num23)
        Me.GroupBox2.Controls.Add(Me.Num6)
        Me.GroupBox2.Controls.Add(Me.N14L1)
        Me.GroupBox2.Controls.Add(Me.N22L1)
        Me.GroupBox2.Controls.Add(Me.Num14)
        Me.GroupBox2.Controls.Add(Me.N13L1)
        Me.GroupBox2.Controls.Add(Me.Num22)
        Me.GroupBox2.Controls.Add(Me.N4L1)
        Me.GroupBox2.Controls.Add(Me.Num13)
        Me.GroupBox2.Controls.Add(Me.Num5)
        Me.GroupBox2.Controls.Add(Me.Num4)
        Me.GroupBox2.Location = New System.Drawing.Point(161, 23)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(140, 154)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.N6L9.Location = New System.Drawing.Point(123, 39)
        Me.N6L9.Name = "N6L9"
        Me.N6L9.Size = New System.Drawing.Size(14, 16)
        Me.N6L9.TabIndex = 1
        Me.N6L9.Text = "9"
        Me.N6L6.Location = New System.Drawing.Point(123, 25)
        Me.N6L6.Name = "N6L6"
        Me.N6L6.Size = New System.Drawing.Size(14, 16)
        Me.N6L6.TabIndex = 1
        Me.N6L6.Text = "6"
        Me.N5L9.Location = New System.Drawing.Point(76, 39)
        Me.N5L9.Name = "N5L9"
        Me.N5L9.Size = New System.Drawing.Size(14, 16)
        Me.N5L9.TabIndex = 1
        Me.N5L9.Text = "9"
        Me.N5L6.Location = New System.Drawing.Point(76, 25)
        Me.N5L6.Name = "N5L6"
        Me.N5L6.Size = New System.Drawing.Size(14, 16)
        Me.N5L6.TabIndex = 1
        Me.N5L6.Text = "6"
        Me.N6L3.Location = New System.Drawing.Point(123, 11)
        Me.N6L3.Name = "N6L3"
        Me.N6L3.Size = New System.Drawing.Size(14, 16)
        Me.N6L3.TabIndex = 1
        Me.N6L3.Text = "3"
        Me.N15L9.Location = New System.Drawing.Point(123, 87)
        Me.N15L9.Name = "N15L9"
        Me.N15L9.Size = New System.Drawing.Size(14, 16)
        Me.N15L9.TabIndex = 1
        Me.N15L9.Text = "9"
        Me.N14L9.Location = New System.Drawing.Point(76, 87)
        Me.N14L9.Name = "N14L9"
        Me.N14L9.Size = New System.Drawing.Size(14, 16)
        Me.N14L9.TabIndex = 1
        Me.N14L9.Text = "9"
        Me.N24L9.Location = New System.Drawing.Point(123, 135)
        Me.N24L9.Name = "N24L9"
        Me.N24L9.Size = New System.Drawing.Size(14, 16)
        Me.N24L9.TabIndex = 1
        Me.N24L9.Text = "9"
        Me.N23L9.Location = New System.Drawing.Point(76, 134)
        Me.N23L9.Name = "N23L9"
        Me.N23L9.Size = New System.Drawing.Size(14, 16)
        Me.N23L9.TabIndex = 1
        Me.N23L9.Text = "9"
        Me.N22L9.Location = New System.Drawing.Point(30, 135)
        Me.N22L9.Name = "N22L9"
        Me.N22L9.Size = New System.Drawing.Size(14, 16)
        Me.N22L9.TabIndex = 1
        Me.N22L9.Text = "9"
        Me.N13L9.Location = New System.Drawing.Point(30, 87)
        Me.N13L9.Name = "N13L9"
        Me.N13L9.Size = New System.Drawing.Size(14, 16)
        Me.N13L9.TabIndex = 1
        Me.N13L9.Text = "9"
        Me.N15L6.Location = New System.Drawing.Point(123, 72)
        Me.N15L6.Name = "N15L6"
        Me.N15L6.Size = New System.Drawing.Size(14, 16)
        Me.N15L6.TabIndex = 1
        Me.N15L6.Text = "6"
        Me.N24L6.Location = New System.Drawing.Point(123, 121)
        Me.N24L6.Name = "N24L6"
        Me.N24L6.Size = New System.Drawing.Size(14, 16)
        Me.N24L6.TabIndex = 1
        Me.N24L6.Text = "6"
        Me.N4L9.Location = New System.Drawing.Point(30, 39)
        Me.N4L9.Name = "N4L9"
        Me.N4L9.Size = New System.Drawing.Size(14, 16)
        Me.N4L9.TabIndex = 1
        Me.N4L9.Text = "9"
        Me.N23L6.Location = New System.Drawing.Point(76, 120)
        Me.N23L6.Name = "N23L6"
        Me.N23L6.Size = New System.Drawing.Size(14, 16)
        Me.N23L6.TabIndex = 1
        Me.N23L6.Text = "6"
        Me.N14L6.Location = New System.Drawing.Point(76, 73)
        Me.N14L6.Name = "N14L6"
        Me.N14L6.Size = New System.Drawing.Size(14, 16)
        Me.N14L6.TabIndex = 1
        Me.N14L6.Text = "6"
        Me.N22L6.Location = New System.Drawing.Point(30, 121)
        Me.N22L6.Name = "N22L6"
        Me.N22L6.Size = New System.Drawing.Size(14, 16)
        Me.N22L6.TabIndex = 1
        Me.N22L6.Text = "6"
        Me.N5L3.Location = New System.Drawing.Point(76, 11)
        Me.N5L3.Name = "N5L3"
        Me.N5L3.Size = New System.Drawing.Size(14, 16)
        Me.N5L3.TabIndex = 1
        Me.N5L3.Text = "3"
        Me.N13L6.Location = New System.Drawing.Point(30, 73)
        Me.N13L6.Name = "N13L6"
        Me.N13L6.Size = New System.Drawing.Size(14, 16)
        Me.N13L6.TabIndex = 1
        Me.N13L6.Text = "6"
        Me.N6L8.Location = New System.Drawing.Point(109, 39)
        Me.N6L8.Name = "N6L8"
        Me.N6L8.Size = New System.Drawing.Size(14, 16)
        Me.N6L8.TabIndex = 1
        Me.N6L8.Text = "8"
        Me.N15L3.Location = New System.Drawing.Point(123, 58)
        Me.N15L3.Name = "N15L3"
        Me.N15L3.Size = New System.Drawing.Size(14, 16)
        Me.N15L3.TabIndex = 1
        Me.N15L3.Text = "3"
        Me.N24L3.Location = New System.Drawing.Point(123, 107)
        Me.N24L3.Name = "N24L3"
        Me.N24L3.Size = New System.Drawing.Size(14, 16)
        Me.N24L3.TabIndex = 1
        Me.N24L3.Text = "3"
        Me.N4L6.Location = New System.Drawing.Point(30, 25)
        Me.N4L6.Name = "N4L6"
        Me.N4L6.Size = New System.Drawing.Size(14, 16)
        Me.N4L6.TabIndex = 1
        Me.N4L6.Text = "6"
        Me.N23L3.Location = New System.Drawing.Point(76, 106)
        Me.N23L3.Name = "N23L3"
        Me.N23L3.Size = New System.Drawing.Size(14, 16)
        Me.N23L3.TabIndex = 1
        Me.N23L3.Text = "3"
        Me.N14L3.Location = New System.Drawing.Point(76, 59)
        Me.N14L3.Name = "N14L3"
        Me.N14L3.Size = New System.Drawing.Size(14, 16)
        Me.N14L3.TabIndex = 1
        Me.N14L3.Text = "3"
        Me.N22L3.Location = New System.Drawing.Point(30, 107)
        Me.N22L3.Name = "N22L3"
        Me.N22L3.Size = New System.Drawing.Size(14, 16)
        Me.N22L3.TabIndex = 1
        Me.N22L3.Text = "3"
        Me.N5L8.Location = New System.Drawing.Point(62, 39)
        Me.N5L8.Name = "N5L8"
        Me.N5L8.Size = New System.Drawing.Size(14, 16)
        Me.N5L8.TabIndex = 1
        Me.N5L8.Text = "8"
        Me.N13L3.Location = New System.Drawing.Point(30, 59)
        Me.N13L3.Name = "N13L3"
        Me.N13L3.Size = New System.Drawing.Size(14, 16)
        Me.N13L3.TabIndex = 1
        Me.N13L3.Text = "3"
        Me.N6L5.Location = New System.Drawing.Point(109, 25)
        Me.N6L5.Name = "N6L5"
        Me.N6L5.Size = New System.Drawing.Size(14, 16)
        Me.N6L5.TabIndex = 1
        Me.N6L5.Text = "5"
        Me.N15L8.Location = New System.Drawing.Point(109, 86)
        Me.N15L8.Name = "N15L8"
        Me.N15L8.Size = New System.Drawing.Size(14, 16)
        Me.N15L8.TabIndex = 1
        Me.N15L8.Text = "8"
        Me.N24L8.Location = New System.Drawing.Point(109, 134)
        Me.N24L8.Name = "N24L8"
        Me.N24L8.Size = New System.Drawing.Size(14, 16)
        Me.N24L8.TabIndex = 1
        Me.N24L8.Text = "8"
        Me.N4L3.Location = New System.Drawing.Point(30, 11)
        Me.N4L3.Name = "N4L3"
        Me.N4L3.Size = New System.Drawing.Size(14, 16)
        Me.N4L3.TabIndex = 1
        Me.N4L3.Text = "3"
        Me.N23L8.Location = New System.Drawing.Point(62, 133)
        Me.N23L8.Name = "N23L8"
        Me.N23L8.Size = New System.Drawing.Size(14, 16)
        Me.N23L8.TabIndex = 1
        Me.N23L8.Text = "8"
        Me.N14L8.Location = New System.Drawing.Point(62, 86)
        Me.N14L8.Name = "N14L8"
        Me.N14L8.Size = New System.Drawing.Size(14, 16)
        Me.N14L8.TabIndex = 1
        Me.N14L8.Text = "8"
        Me.N22L8.Location = New System.Drawing.Point(16, 134)
        Me.N22L8.Name = "N22L8"
        Me.N22L8.Size = New System.Drawing.Size(14, 16)
        Me.N22L8.TabIndex = 1
        Me.N22L8.Text = "8"
        Me.N5L5.Location = New System.Drawing.Point(62, 25)
        Me.N5L5.Name = "N5L5"
        Me.N5L5.Size = New System.Drawing.Size(14, 16)
        Me.N5L5.TabIndex = 1
        Me.N5L5.Text = "5"
        Me.N13L8.Location = New System.Drawing.Point(16, 86)
        Me.N13L8.Name = "N13L8"
        Me.N13L8.Size = New System.Drawing.Size(14, 16)
        Me.N13L8.TabIndex = 1
        Me.N13L8.Text = "8"
        Me.N6L2.Location = New System.Drawing.Point(109, 11)
        Me.N6L2.Name = "N6L2"
        Me.N6L2.Size = New System.Drawing.Size(14, 16)
        Me.N6L2.TabIndex = 1
        Me.N6L2.Text = "2"
        Me.N15L5.Location = New System.Drawing.Point(109, 72)
        Me.N15L5.Name = "N15L5"
        Me.N15L5.Size = New System.Drawing.Size(14, 16)
        Me.N15L5.TabIndex = 1
        Me.N15L5.Text = "5"
        Me.N24L5.Location = New System.Drawing.Point(109, 121)
        Me.N24L5.Name = "N24L5"
        Me.N24L5.Size = New System.Drawing.Size(14, 16)
        Me.N24L5.TabIndex = 1
        Me.N24L5.Text = "5"
        Me.N4L8.Location = New System.Drawing.Point(16, 38)
        Me.N4L8.Name = "N4L8"
        Me.N4L8.Size = New System.Drawing.Size(14, 16)
        Me.N4L8.TabIndex = 1
        Me.N4L8.Text = "8"
        Me.N23L5.Location = New System.Drawing.Point(62, 120)
        Me.N23L5.Name = "N23L5"
        Me.N23L5.Size = New System.Drawing.Size(14, 16)
        Me.N23L5.TabIndex = 1
        Me.N23L5.Text = "5"
        Me.N14L5.Location = New System.Drawing.Point(62, 73)
        Me.N14L5.Name = "N14L5"
        Me.N14L5.Size = New System.Drawing.Size(14, 16)
        Me.N14L5.TabIndex = 1
        Me.N14L5.Text = "5"
        Me.N22L5.Location = New System.Drawing.Point(16, 121)
        Me.N22L5.Name = "N22L5"
        Me.N22L5.Size = New System.Drawing.Size(14, 16)
        Me.N22L5.TabIndex = 1
        Me.N22L5.Text = "5"
        Me.N5L2.Location = New System.Drawing.Point(62, 11)
        Me.N5L2.Name = "N5L2"
        Me.N5L2.Size = New System.Drawing.Size(14, 16)
        Me.N5L2.TabIndex = 1
        Me.N5L2.Text = "2"
        Me.N13L5.Location = New System.Drawing.Point(16, 73)
        Me.N13L5.Name = "N13L5"
        Me.N13L5.Size = New System.Drawing.Size(14, 16)
        Me.N13L5.TabIndex = 1
        Me.N13L5.Text = "5"
        Me.N6L7.Location = New System.Drawing.Point(96, 39)
        Me.N6L7.Name = "N6L7"
        Me.N6L7.Size = New System.Drawing.Size(14, 16)
        Me.N6L7.TabIndex = 1
        Me.N6L7.Text = "7"
        Me.N15L2.Location = New System.Drawing.Point(109, 58)
        Me.N15L2.Name = "N15L2"
        Me.N15L2.Size = New System.Drawing.Size(14, 16)
        Me.N15L2.TabIndex = 1
        Me.N15L2.Text = "2"
        Me.N24L2.Location = New System.Drawing.Point(109, 107)
        Me.N24L2.Name = "N24L2"
        Me.N24L2.Size = New System.Drawing.Size(14, 16)
        Me.N24L2.TabIndex = 1
        Me.N24L2.Text = "2"
        Me.N4L5.Location = New System.Drawing.Point(16, 25)
        Me.N4L5.Name = "N4L5"
        Me.N4L5.Size = New System.Drawing.Size(14, 16)
        Me.N4L5.TabIndex = 1
        Me.N4L5.Text = "5"
        Me.N23L2.Location = New System.Drawing.Point(62, 106)
        Me.N23L2.Name = "N23L2"
        Me.N23L2.Size = New System.Drawing.Size(14, 16)
        Me.N23L2.TabIndex = 1
        Me.N23L2.Text = "2"
        Me.N14L2.Location = New System.Drawing.Point(62, 59)
        Me.N14L2.Name = "N14L2"
        Me.N14L2.Size = New System.Drawing.Size(14, 16)
        Me.N14L2.TabIndex = 1
        Me.N14L2.Text = "2"
        Me.N22L2.Location = New System.Drawing.Point(16, 107)
        Me.N22L2.Name = "N22L2"
        Me.N22L2.Size = New System.Drawing.Size(14, 16)
        Me.N22L2.TabIndex = 1
        Me.N22L2.Text = "2"
        Me.N5L7.Location = New System.Drawing.Point(49, 39)
        Me.N5L7.Name = "N5L7"
        Me.N5L7.Size = New System.Drawing.Size(14, 16)
        Me.N5L7.TabIndex = 1
        Me.N5L7.Text = "7"
        Me.N13L2.Location = New System.Drawing.Point(16, 59)
        Me.N13L2.Name = "N13L2"
        Me.N13L2.Size = New System.Drawing.Size(14, 16)
        Me.N13L2.TabIndex = 1
        Me.N13L2.Text = "2"
        Me.N6L4.Location = New System.Drawing.Point(96, 25)
        Me.N6L4.Name = "N6L4"
        Me.N6L4.Size = New System.Drawing.Size(14, 16)
        Me.N6L4.TabIndex = 1
        Me.N6L4.Text = "4"
        Me.N15L7.Location = New System.Drawing.Point(96, 86)
        Me.N15L7.Name = "N15L7"
        Me.N15L7.Size = New System.Drawing.Size(14, 16)
        Me.N15L7.TabIndex = 1
        Me.N15L7.Text = "7"
        Me.N24L7.Location = New System.Drawing.Point(96, 135)
        Me.N24L7.Name = "N24L7"
        Me.N24L7.Size = New System.Drawing.Size(14, 16)
        Me.N24L7.TabIndex = 1
        Me.N24L7.Text = "7"
        Me.N4L2.Location = New System.Drawing.Point(16, 11)
        Me.N4L2.Name = "N4L2"
        Me.N4L2.Size = New System.Drawing.Size(14, 16)
        Me.N4L2.TabIndex = 1
        Me.N4L2.Text = "2"
        Me.N23L7.Location = New System.Drawing.Point(49, 134)
        Me.N23L7.Name = "N23L7"
        Me.N23L7.Size = New System.Drawing.Size(14, 16)
        Me.N23L7.TabIndex = 1
        Me.N23L7.Text = "7"
        Me.N14L7.Location = New System.Drawing.Point(49, 87)
        Me.N14L7.Name = "N14L7"
        Me.N14L7.Size = New System.Drawing.Size(14, 16)
        Me.N14L7.TabIndex = 1
        Me.N14L7.Text = "7"
        Me.N22L7.Location = New System.Drawing.Point(3, 135)
        Me.N22L7.Name = "N22L7"
        Me.N22L7.Size = New System.Drawing.Size(14, 16)
        Me.N22L7.TabIndex = 1
        Me.N22L7.Text = "7"
        Me.N5L4.Location = New System.Drawing.Point(49, 25)
        Me.N5L4.Name = "N5L4"
        Me.N5L4.Size = New System.Drawing.Size(14, 16)
        Me.N5L4.TabIndex = 1
        Me.N5L4.Text = "4"
        Me.N13L7.Location = New System.Drawing.Point(3, 87)
        Me.N13L7.Name = "N13L7"
        Me.N13L7.Size = New System.Drawing.Size(14, 16)
        Me.N13L7.TabIndex = 1
        Me.N13L7.Text = "7"
        Me.N15L4.Location = New System.Drawing.Point(96, 72)
        Me.N15L4.Name = "N15L4"
        Me.N15L4.Size = New System.Drawing.Size(14, 16)
        Me.N15L4.TabIndex = 1
        Me.N15L4.Text = "4"
        Me.N15L1.Location = New System.Drawing.Point(96, 58)
        Me.N15L1.Name = "N15L1"
        Me.N15L1.Size = New System.Drawing.Size(14, 16)
        Me.N15L1.TabIndex = 1
        Me.N15L1.Text = "1"
        Me.N24L4.Location = New System.Drawing.Point(96, 121)
        Me.N24L4.Name = "N24L4"
        Me.N24L4.Size = New System.Drawing.Size(14, 16)
        Me.N24L4.TabIndex = 1
        Me.N24L4.Text = "4"
        Me.N6L1.Location = New System.Drawing.Point(96, 11)
        Me.N6L1.Name = "N6L1"
        Me.N6L1.Size = New System.Drawing.Size(14, 16)
        Me.N6L1.TabIndex = 1
        Me.N6L1.Text = "1"
        Me.N24L1.Location = New System.Drawing.Point(96, 107)
        Me.N24L1.Name = "N24L1"
        Me.N24L1.Size = New System.Drawing.Size(14, 16)
        Me.N24L1.TabIndex = 1
        Me.N24L1.Text = "1"
        Me.N23L4.Location = New System.Drawing.Point(49, 120)
        Me.N23L4.Name = "N23L4"
        Me.N23L4.Size = New System.Drawing.Size(14, 16)
        Me.N23L4.TabIndex = 1
        Me.N23L4.Text = "4"
        Me.N23L1.Location = New System.Drawing.Point(49, 106)
        Me.N23L1.Name = "N23L1"
        Me.N23L1.Size = New System.Drawing.Size(14, 16)
        Me.N23L1.TabIndex = 1
        Me.N23L1.Text = "1"
    End Sub
End Class
