Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.N78L1.Name = "N78L1"
        Me.N78L1.Size = New System.Drawing.Size(14, 16)
        Me.N78L1.TabIndex = 1
        Me.N78L1.Text = "1"
        Me.N77L4.Location = New System.Drawing.Point(49, 114)
        Me.N77L4.Name = "N77L4"
        Me.N77L4.Size = New System.Drawing.Size(14, 16)
        Me.N77L4.TabIndex = 1
        Me.N77L4.Text = "4"
        Me.N77L1.Location = New System.Drawing.Point(49, 100)
        Me.N77L1.Name = "N77L1"
        Me.N77L1.Size = New System.Drawing.Size(14, 16)
        Me.N77L1.TabIndex = 1
        Me.N77L1.Text = "1"
        Me.N68L4.Location = New System.Drawing.Point(49, 67)
        Me.N68L4.Name = "N68L4"
        Me.N68L4.Size = New System.Drawing.Size(14, 16)
        Me.N68L4.TabIndex = 1
        Me.N68L4.Text = "4"
        Me.N76L4.Location = New System.Drawing.Point(3, 115)
        Me.N76L4.Name = "N76L4"
        Me.N76L4.Size = New System.Drawing.Size(14, 16)
        Me.N76L4.TabIndex = 1
        Me.N76L4.Text = "4"
        Me.N58L7.Location = New System.Drawing.Point(3, 32)
        Me.N58L7.Name = "N58L7"
        Me.N58L7.Size = New System.Drawing.Size(14, 16)
        Me.N58L7.TabIndex = 1
        Me.N58L7.Text = "7"
        Me.N67L4.Location = New System.Drawing.Point(3, 67)
        Me.N67L4.Name = "N67L4"
        Me.N67L4.Size = New System.Drawing.Size(14, 16)
        Me.N67L4.TabIndex = 1
        Me.N67L4.Text = "4"
        Me.N59L1.Location = New System.Drawing.Point(49, 4)
        Me.N59L1.Name = "N59L1"
        Me.N59L1.Size = New System.Drawing.Size(14, 16)
        Me.N59L1.TabIndex = 1
        Me.N59L1.Text = "1"
        Me.N58L4.Location = New System.Drawing.Point(3, 18)
        Me.N58L4.Name = "N58L4"
        Me.N58L4.Size = New System.Drawing.Size(14, 16)
        Me.N58L4.TabIndex = 1
        Me.N58L4.Text = "4"
        Me.Num78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num78.Location = New System.Drawing.Point(94, 99)
        Me.Num78.Name = "Num78"
        Me.Num78.Size = New System.Drawing.Size(45, 47)
        Me.Num78.TabIndex = 0
        Me.Num69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num69.Location = New System.Drawing.Point(94, 51)
        Me.Num69.Name = "Num69"
        Me.Num69.Size = New System.Drawing.Size(45, 47)
        Me.Num69.TabIndex = 0
        Me.Num77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num77.Location = New System.Drawing.Point(48, 99)
        Me.Num77.Name = "Num77"
        Me.Num77.Size = New System.Drawing.Size(45, 47)
        Me.Num77.TabIndex = 0
        Me.Num60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num60.Location = New System.Drawing.Point(94, 2)
        Me.Num60.Name = "Num60"
        Me.Num60.Size = New System.Drawing.Size(45, 47)
        Me.Num60.TabIndex = 0
        Me.N68L1.Location = New System.Drawing.Point(49, 53)
        Me.N68L1.Name = "N68L1"
        Me.N68L1.Size = New System.Drawing.Size(14, 16)
        Me.N68L1.TabIndex = 1
        Me.N68L1.Text = "1"
        Me.N76L1.Location = New System.Drawing.Point(3, 101)
        Me.N76L1.Name = "N76L1"
        Me.N76L1.Size = New System.Drawing.Size(14, 16)
        Me.N76L1.TabIndex = 1
        Me.N76L1.Text = "1"
        Me.Num68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num68.Location = New System.Drawing.Point(48, 51)
        Me.Num68.Name = "Num68"
        Me.Num68.Size = New System.Drawing.Size(45, 47)
        Me.Num68.TabIndex = 0
        Me.N67L1.Location = New System.Drawing.Point(3, 53)
        Me.N67L1.Name = "N67L1"
        Me.N67L1.Size = New System.Drawing.Size(14, 16)
        Me.N67L1.TabIndex = 1
        Me.N67L1.Text = "1"
        Me.Num76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num76.Location = New System.Drawing.Point(2, 99)
        Me.Num76.Name = "Num76"
        Me.Num76.Size = New System.Drawing.Size(45, 47)
        Me.Num76.TabIndex = 0
        Me.N58L1.Location = New System.Drawing.Point(3, 4)
        Me.N58L1.Name = "N58L1"
        Me.N58L1.Size = New System.Drawing.Size(14, 16)
        Me.N58L1.TabIndex = 1
        Me.N58L1.Text = "1"
        Me.Num67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num67.Location = New System.Drawing.Point(2, 51)
        Me.Num67.Name = "Num67"
        Me.Num67.Size = New System.Drawing.Size(45, 47)
        Me.Num67.TabIndex = 0
        Me.Num59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num59.Location = New System.Drawing.Point(48, 2)
        Me.Num59.Name = "Num59"
        Me.Num59.Size = New System.Drawing.Size(45, 47)
        Me.Num59.TabIndex = 0
        Me.Num58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num58.Location = New System.Drawing.Point(2, 2)
        Me.Num58.Name = "Num58"
        Me.Num58.Size = New System.Drawing.Size(45, 47)
        Me.Num58.TabIndex = 0
        Me.GroupBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox9.Controls.Add(Me.N63L9)
        Me.GroupBox9.Controls.Add(Me.N63L6)
        Me.GroupBox9.Controls.Add(Me.N62L9)
        Me.GroupBox9.Controls.Add(Me.N62L6)
        Me.GroupBox9.Controls.Add(Me.N63L3)
        Me.GroupBox9.Controls.Add(Me.N72L9)
        Me.GroupBox9.Controls.Add(Me.N71L9)
        Me.GroupBox9.Controls.Add(Me.N81L9)
        Me.GroupBox9.Controls.Add(Me.N80L9)
        Me.GroupBox9.Controls.Add(Me.N79L9)
        Me.GroupBox9.Controls.Add(Me.N70L9)
        Me.GroupBox9.Controls.Add(Me.N72L6)
        Me.GroupBox9.Controls.Add(Me.N81L6)
        Me.GroupBox9.Controls.Add(Me.N61L9)
        Me.GroupBox9.Controls.Add(Me.N80L6)
        Me.GroupBox9.Controls.Add(Me.N71L6)
        Me.GroupBox9.Controls.Add(Me.N79L6)
        Me.GroupBox9.Controls.Add(Me.N62L3)
        Me.GroupBox9.Controls.Add(Me.N70L6)
        Me.GroupBox9.Controls.Add(Me.N63L8)
        Me.GroupBox9.Controls.Add(Me.N72L3)
        Me.GroupBox9.Controls.Add(Me.N81L3)
        Me.GroupBox9.Controls.Add(Me.N61L6)
        Me.GroupBox9.Controls.Add(Me.N80L3)
        Me.GroupBox9.Controls.Add(Me.N71L3)
        Me.GroupBox9.Controls.Add(Me.N79L3)
        Me.GroupBox9.Controls.Add(Me.N62L8)
        Me.GroupBox9.Controls.Add(Me.N70L3)
        Me.GroupBox9.Controls.Add(Me.N63L5)
        Me.GroupBox9.Controls.Add(Me.N72L8)
        Me.GroupBox9.Controls.Add(Me.N81L8)
        Me.GroupBox9.Controls.Add(Me.N61L3)
        Me.GroupBox9.Controls.Add(Me.N80L8)
        Me.GroupBox9.Controls.Add(Me.N71L8)
        Me.GroupBox9.Controls.Add(Me.N79L8)
        Me.GroupBox9.Controls.Add(Me.N62L5)
        Me.GroupBox9.Controls.Add(Me.N70L8)
        Me.GroupBox9.Controls.Add(Me.N63L2)
        Me.GroupBox9.Controls.Add(Me.N72L5)
        Me.GroupBox9.Controls.Add(Me.N81L5)
        Me.GroupBox9.Controls.Add(Me.N61L8)
        Me.GroupBox9.Controls.Add(Me.N80L5)
        Me.GroupBox9.Controls.Add(Me.N71L5)
        Me.GroupBox9.Controls.Add(Me.N79L5)
        Me.GroupBox9.Controls.Add(Me.N62L2)
        Me.GroupBox9.Controls.Add(Me.N70L5)
        Me.GroupBox9.Controls.Add(Me.N63L7)
        Me.GroupBox9.Controls.Add(Me.N72L2)
        Me.GroupBox9.Controls.Add(Me.N81L2)
        Me.GroupBox9.Controls.Add(Me.N61L5)
        Me.GroupBox9.Controls.Add(Me.N80L2)
        Me.GroupBox9.Controls.Add(Me.N71L2)
        Me.GroupBox9.Controls.Add(Me.N79L2)
        Me.GroupBox9.Controls.Add(Me.N62L7)
        Me.GroupBox9.Controls.Add(Me.N70L2)
        Me.GroupBox9.Controls.Add(Me.N63L4)
        Me.GroupBox9.Controls.Add(Me.N72L7)
        Me.GroupBox9.Controls.Add(Me.N81L7)
        Me.GroupBox9.Controls.Add(Me.N61L2)
        Me.GroupBox9.Controls.Add(Me.N80L7)
        Me.GroupBox9.Controls.Add(Me.N71L7)
        Me.GroupBox9.Controls.Add(Me.N79L7)
        Me.GroupBox9.Controls.Add(Me.N62L4)
        Me.GroupBox9.Controls.Add(Me.N70L7)
        Me.GroupBox9.Controls.Add(Me.N72L4)
        Me.GroupBox9.Controls.Add(Me.N72L1)
        Me.GroupBox9.Controls.Add(Me.N81L4)
        Me.GroupBox9.Controls.Add(Me.N63L1)
        Me.GroupBox9.Controls.Add(Me.N81L1)
        Me.GroupBox9.Controls.Add(Me.N80L4)
        Me.GroupBox9.Controls.Add(Me.N80L1)
        Me.GroupBox9.Controls.Add(Me.N71L4)
        Me.GroupBox9.Controls.Add(Me.N79L4)
        Me.GroupBox9.Controls.Add(Me.N61L7)
        Me.GroupBox9.Controls.Add(Me.N70L4)
        Me.GroupBox9.Controls.Add(Me.N62L1)
        Me.GroupBox9.Controls.Add(Me.N61L4)
        Me.GroupBox9.Controls.Add(Me.Num81)
        Me.GroupBox9.Controls.Add(Me.Num72)
        Me.GroupBox9.Controls.Add(Me.Num80)
        Me.GroupBox9.Controls.Add(Me.Num63)
        Me.GroupBox9.Controls.Add(Me.N71L1)
        Me.GroupBox9.Controls.Add(Me.N79L1)
        Me.GroupBox9.Controls.Add(Me.Num71)
        Me.GroupBox9.Controls.Add(Me.N70L1)
        Me.GroupBox9.Controls.Add(Me.Num79)
        Me.GroupBox9.Controls.Add(Me.N61L1)
        Me.GroupBox9.Controls.Add(Me.Num70)
        Me.GroupBox9.Controls.Add(Me.Num62)
        Me.GroupBox9.Controls.Add(Me.Num61)
        Me.GroupBox9.Location = New System.Drawing.Point(302, 324)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(140, 148)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.N63L9.Location = New System.Drawing.Point(123, 32)
        Me.N63L9.Name = "N63L9"
        Me.N63L9.Size = New System.Drawing.Size(14, 16)
        Me.N63L9.TabIndex = 1
        Me.N63L9.Text = "9"
        Me.N63L6.Location = New System.Drawing.Point(123, 18)
        Me.N63L6.Name = "N63L6"
        Me.N63L6.Size = New System.Drawing.Size(14, 16)
        Me.N63L6.TabIndex = 1
        Me.N63L6.Text = "6"
        Me.N62L9.Location = New System.Drawing.Point(76, 32)
        Me.N62L9.Name = "N62L9"
        Me.N62L9.Size = New System.Drawing.Size(14, 16)
        Me.N62L9.TabIndex = 1
        Me.N62L9.Text = "9"
        Me.N62L6.Location = New System.Drawing.Point(76, 18)
        Me.N62L6.Name = "N62L6"
        Me.N62L6.Size = New System.Drawing.Size(14, 16)
        Me.N62L6.TabIndex = 1
        Me.N62L6.Text = "6"
        Me.N63L3.Location = New System.Drawing.Point(123, 4)
        Me.N63L3.Name = "N63L3"
        Me.N63L3.Size = New System.Drawing.Size(14, 16)
        Me.N63L3.TabIndex = 1
        Me.N63L3.Text = "3"
        Me.N72L9.Location = New System.Drawing.Point(123, 81)
        Me.N72L9.Name = "N72L9"
        Me.N72L9.Size = New System.Drawing.Size(14, 16)
        Me.N72L9.TabIndex = 1
        Me.N72L9.Text = "9"
        Me.N71L9.Location = New System.Drawing.Point(76, 81)
        Me.N71L9.Name = "N71L9"
        Me.N71L9.Size = New System.Drawing.Size(14, 16)
        Me.N71L9.TabIndex = 1
        Me.N71L9.Text = "9"
        Me.N81L9.Location = New System.Drawing.Point(123, 129)
        Me.N81L9.Name = "N81L9"
        Me.N81L9.Size = New System.Drawing.Size(14, 16)
        Me.N81L9.TabIndex = 1
        Me.N81L9.Text = "9"
        Me.N80L9.Location = New System.Drawing.Point(76, 128)
        Me.N80L9.Name = "N80L9"
        Me.N80L9.Size = New System.Drawing.Size(14, 16)
        Me.N80L9.TabIndex = 1
        Me.N80L9.Text = "9"
        Me.N79L9.Location = New System.Drawing.Point(30, 129)
        Me.N79L9.Name = "N79L9"
        Me.N79L9.Size = New System.Drawing.Size(14, 16)
        Me.N79L9.TabIndex = 1
        Me.N79L9.Text = "9"
        Me.N70L9.Location = New System.Drawing.Point(30, 81)
        Me.N70L9.Name = "N70L9"
        Me.N70L9.Size = New System.Drawing.Size(14, 16)
        Me.N70L9.TabIndex = 1
        Me.N70L9.Text = "9"
        Me.N72L6.Location = New System.Drawing.Point(123, 66)
        Me.N72L6.Name = "N72L6"
        Me.N72L6.Size = New System.Drawing.Size(14, 16)
        Me.N72L6.TabIndex = 1
        Me.N72L6.Text = "6"
        Me.N81L6.Location = New System.Drawing.Point(123, 115)
        Me.N81L6.Name = "N81L6"
        Me.N81L6.Size = New System.Drawing.Size(14, 16)
        Me.N81L6.TabIndex = 1
        Me.N81L6.Text = "6"
        Me.N61L9.Location = New System.Drawing.Point(30, 32)
        Me.N61L9.Name = "N61L9"
        Me.N61L9.Size = New System.Drawing.Size(14, 16)
        Me.N61L9.TabIndex = 1
        Me.N61L9.Text = "9"
        Me.N80L6.Location = New System.Drawing.Point(76, 114)
        Me.N80L6.Name = "N80L6"
        Me.N80L6.Size = New System.Drawing.Size(14, 16)
        Me.N80L6.TabIndex = 1
        Me.N80L6.Text = "6"
        Me.N71L6.Location = New System.Drawing.Point(76, 67)
        Me.N71L6.Name = "N71L6"
        Me.N71L6.Size = New System.Drawing.Size(14, 16)
        Me.N71L6.TabIndex = 1
        Me.N71L6.Text = "6"
        Me.N79L6.Location = New System.Drawing.Point(30, 115)
        Me.N79L6.Name = "N79L6"
        Me.N79L6.Size = New System.Drawing.Size(14, 16)
        Me.N79L6.TabIndex = 1
        Me.N79L6.Text = "6"
        Me.N62L3.Location = New System.Drawing.Point(76, 4)
        Me.N62L3.Name = "N62L3"
        Me.N62L3.Size = New System.Drawing.Size(14, 16)
        Me.N62L3.TabIndex = 1
        Me.N62L3.Text = "3"
        Me.N70L6.Location = New System.Drawing.Point(30, 67)
        Me.N70L6.Name = "N70L6"
        Me.N70L6.Size = New System.Drawing.Size(14, 16)
        Me.N70L6.TabIndex = 1
        Me.N70L6.Text = "6"
        Me.N63L8.Location = New System.Drawing.Point(109, 32)
        Me.N63L8.Name = "N63L8"
        Me.N63L8.Size = New System.Drawing.Size(14, 16)
        Me.N63L8.TabIndex = 1
        Me.N63L8.Text = "8"
        Me.N72L3.Location = New System.Drawing.Point(123, 52)
        Me.N72L3.Name = "N72L3"
        Me.N72L3.Size = New System.Drawing.Size(14, 16)
        Me.N72L3.TabIndex = 1
        Me.N72L3.Text = "3"
        Me.N81L3.Location = New System.Drawing.Point(123, 101)
        Me.N81L3.Name = "N81L3"
        Me.N81L3.Size = New System.Drawing.Size(14, 16)
        Me.N81L3.TabIndex = 1
        Me.N81L3.Text = "3"
        Me.N61L6.Location = New System.Drawing.Point(30, 18)
        Me.N61L6.Name = "N61L6"
        Me.N61L6.Size = New System.Drawing.Size(14, 16)
        Me.N61L6.TabIndex = 1
        Me.N61L6.Text = "6"
        Me.N80L3.Location = New System.Drawing.Point(76, 100)
        Me.N80L3.Name = "N80L3"
        Me.N80L3.Size = New System.Drawing.Size(14, 16)
        Me.N80L3.TabIndex = 1
        Me.N80L3.Text = "3"
        Me.N71L3.Location = New System.Drawing.Point(76, 53)
        Me.N71L3.Name = "N71L3"
        Me.N71L3.Size = New System.Drawing.Size(14, 16)
        Me.N71L3.TabIndex = 1
        Me.N71L3.Text = "3"
        Me.N79L3.Location = New System.Drawing.Point(30, 101)
        Me.N79L3.Name = "N79L3"
        Me.N79L3.Size = New System.Drawing.Size(14, 16)
        Me.N79L3.TabIndex = 1
        Me.N79L3.Text = "3"
        Me.N62L8.Location = New System.Drawing.Point(62, 32)
        Me.N62L8.Name = "N62L8"
        Me.N62L8.Size = New System.Drawing.Size(14, 16)
        Me.N62L8.TabIndex = 1
        Me.N62L8.Text = "8"
        Me.N70L3.Location = New System.Drawing.Point(30, 53)
        Me.N70L3.Name = "N70L3"
        Me.N70L3.Size = New System.Drawing.Size(14, 16)
        Me.N70L3.TabIndex = 1
        Me.N70L3.Text = "3"
        Me.N63L5.Location = New System.Drawing.Point(109, 18)
        Me.N63L5.Name = "N63L5"
        Me.N63L5.Size = New System.Drawing.Size(14, 16)
        Me.N63L5.TabIndex = 1
        Me.N63L5.Text = "5"
        Me.N72L8.Location = New System.Drawing.Point(109, 80)
        Me.N72L8.Name = "N72L8"
        Me.N72L8.Size = New System.Drawing.Size(14, 16)
        Me.N72L8.TabIndex = 1
        Me.N72L8.Text = "8"
        Me.N81L8.Location = New System.Drawing.Point(109, 128)
        Me.N81L8.Name = "N81L8"
        Me.N81L8.Size = New System.Drawing.Size(14, 16)
        Me.N81L8.TabIndex = 1
        Me.N81L8.Text = "8"
        Me.N61L3.Location = New System.Drawing.Point(30, 4)
        Me.N61L3.Name = "N61L3"
        Me.N61L3.Size = New System.Drawing.Size(14, 16)
        Me.N61L3.TabIndex = 1
        Me.N61L3.Text = "3"
        Me.N80L8.Location = New System.Drawing.Point(62, 127)
        Me.N80L8.Name = "N80L8"
        Me.N80L8.Size = New System.Drawing.Size(14, 16)
        Me.N80L8.TabIndex = 1
        Me.N80L8.Text = "8"
        Me.N71L8.Location = New System.Drawing.Point(62, 80)
        Me.N71L8.Name = "N71L8"
        Me.N71L8.Size = New System.Drawing.Size(14, 16)
        Me.N71L8.TabIndex = 1
        Me.N71L8.Text = "8"
        Me.N79L8.Location = New System.Drawing.Point(16, 128)
        Me.N79L8.Name = "N79L8"
        Me.N79L8.Size = New System.Drawing.Size(14, 16)
        Me.N79L8.TabIndex = 1
        Me.N79L8.Text = "8"
        Me.N62L5.Location = New System.Drawing.Point(62, 18)
        Me.N62L5.Name = "N62L5"
        Me.N62L5.Size = New System.Drawing.Size(14, 16)
        Me.N62L5.TabIndex = 1
        Me.N62L5.Text = "5"
        Me.N70L8.Location = New System.Drawing.Point(16, 80)
        Me.N70L8.Name = "N70L8"
        Me.N70L8.Size = New System.Drawing.Size(14, 16)
        Me.N70L8.TabIndex = 1
        Me.N70L8.Text = "8"
        Me.N63L2.Location = New System.Drawing.Point(109, 4)
        Me.N63L2.Name = "N63L2"
        Me.N63L2.Size = New System.Drawing.Size(14, 16)
        Me.N63L2.TabIndex = 1
        Me.N63L2.Text = "2"
        Me.N72L5.Location = New System.Drawing.Point(109, 66)
        Me.N72L5.Name = "N72L5"
        Me.N72L5.Size = New System.Drawing.Size(14, 16)
        Me.N72L5.TabIndex = 1
        Me.N72L5.Text = "5"
        Me.N81L5.Location = New System.Drawing.Point(109, 115)
        Me.N81L5.Name = "N81L5"
        Me.N81L5.Size = New System.Drawing.Size(14, 16)
        Me.N81L5.TabIndex = 1
        Me.N81L5.Text = "5"
        Me.N61L8.Location = New System.Drawing.Point(16, 31)
        Me.N61L8.Name = "N61L8"
        Me.N61L8.Size = New System.Drawing.Size(14, 16)
        Me.N61L8.TabIndex = 1
        Me.N61L8.Text = "8"
        Me.N80L5.Location = New System.Drawing.Point(62, 114)
        Me.N80L5.Name = "N80L5"
        Me.N80L5.Size = New System.Drawing.Size(14, 16)
        Me.N80L5.TabIndex = 1
        Me.N80L5.Text = "5"
        Me.N71L5.Location = New System.Drawing.Point(62, 67)
        Me.N71L5.Name = "N71L5"
        Me.N71L5.Size = New System.Drawing.Size(14, 16)
        Me.N71L5.TabIndex = 1
        Me.N71L5.Text = "5"
        Me.N79L5.Location = New System.Drawing.Point(16, 115)
        Me.N79L5.Name = "N79L5"
        Me.N79L5.Size = New System.Drawing.Size(14, 16)
        Me.N79L5.TabIndex = 1
        Me.N79L5.Text = "5"
        Me.N62L2.Location = New System.Drawing.Point(62, 4)
        Me.N62L2.Name = "N62L2"
        Me.N62L2.Size = New System.Drawing.Size(14, 16)
        Me.N62L2.TabIndex = 1
        Me.N62L2.Text = "2"
        Me.N70L5.Location = New System.Drawing.Point(16, 67)
        Me.N70L5.Name = "N70L5"
        Me.N70L5.Size = New System.Drawing.Size(14, 16)
        Me.N70L5.TabIndex = 1
        Me.N70L5.Text = "5"
        Me.N63L7.Location = New System.Drawing.Point(96, 32)
        Me.N63L7.Name = "N63L7"
        Me.N63L7.Size = New System.Drawing.Size(14, 16)
        Me.N63L7.TabIndex = 1
        Me.N63L7.Text = "7"
        Me.N72L2.Location = New System.Drawing.Point(109, 52)
        Me.N72L2.Name = "N72L2"
        Me.N72L2.Size = New System.Drawing.Size(14, 16)
        Me.N72L2.TabIndex = 1
        Me.N72L2.Text = "2"
        Me.N81L2.Location = New System.Drawing.Point(109, 101)
        Me.N81L2.Name = "N81L2"
        Me.N81L2.Size = New System.Drawing.Size(14, 16)
        Me.N81L2.TabIndex = 1
        Me.N81L2.Text = "2"
        Me.N61L5.Location = New System.Drawing.Point(16, 18)
        Me.N61L5.Name = "N61L5"
        Me.N61L5.Size = New System.Drawing.Size(14, 16)
        Me.N61L5.TabIndex = 1
        Me.N61L5.Text = "5"
        Me.N80L2.Location = New System.Drawing.Point(62, 100)
        Me.N80L2.Name = "N80L2"
        Me.N80L2.Size = New System.Drawing.Size(14, 16)
        Me.N80L2.TabIndex = 1
        Me.N80L2.Text = "2"
        Me.N71L2.Location = New System.Drawing.Point(62, 53)
        Me.N71L2.Name = "N71L2"
        Me.N71L2.Size = New System.Drawing.Size(14, 16)
        Me.N71L2.TabIndex = 1
        Me.N71L2.Text = "2"
        Me.N79L2.Location = New System.Drawing.Point(16, 101)
        Me.N79L2.Name = "N79L2"
        Me.N79L2.Size = New System.Drawing.Size(14, 16)
        Me.N79L2.TabIndex = 1
        Me.N79L2.Text = "2"
        Me.N62L7.Location = New System.Drawing.Point(49, 32)
        Me.N62L7.Name = "N62L7"
        Me.N62L7.Size = New System.Drawing.Size(14, 16)
        Me.N62L7.TabIndex = 1
        Me.N62L7.Text = "7"
        Me.N70L2.Location = New System.Drawing.Point(16, 53)
        Me.N70L2.Name = "N70L2"
        Me.N70L2.Size = New System.Drawing.Size(14, 16)
        Me.N70L2.TabIndex = 1
        Me.N70L2.Text = "2"
        Me.N63L4.Location = New System.Drawing.Point(96, 18)
        Me.N63L4.Name = "N63L4"
        Me.N63L4.Size = New System.Drawing.Size(14, 16)
        Me.N63L4.TabIndex = 1
        Me.N63L4.Text = "4"
        Me.N72L7.Location = New System.Drawing.Point(96, 80)
        Me.N72L7.Name = "N72L7"
        Me.N72L7.Size = New System.Drawing.Size(14, 16)
        Me.N72L7.TabIndex = 1
        Me.N72L7.Text = "7"
        Me.N81L7.Location = New System.Drawing.Point(96, 129)
        Me.N81L7.Name = "N81L7"
        Me.N81L7.Size = New System.Drawing.Size(14, 16)
        Me.N81L7.TabIndex = 1
        Me.N81L7.Text = "7"
        Me.N61L2.Location = New System.Drawing.Point(16, 4)
        Me.N61L2.Name = "N61L2"
        Me.N61L2.Size = New System.Drawing.Size(14, 16)
        Me.N61L2.TabIndex = 1
        Me.N61L2.Text = "2"
        Me.N80L7.Location = New System.Drawing.Point(49, 128)
        Me.N80L7.Name = "N80L7"
        Me.N80L7.Size = New System.Drawing.Size(14, 16)
        Me.N80L7.TabIndex = 1
        Me.N80L7.Text = "7"
        Me.N71L7.Location = New System.Drawing.Point(49, 81)
        Me.N71L7.Name = "N71L7"
        Me.N71L7.Size = New System.Drawing.Size(14, 16)
        Me.N71L7.TabIndex = 1
        Me.N71L7.Text = "7"
        Me.N79L7.Location = New System.Drawing.Point(3, 129)
        Me.N79L7.Name = "N79L7"
        Me.N79L7.Size = New System.Drawing.Size(14, 16)
        Me.N79L7.TabIndex = 1
        Me.N79L7.Text = "7"
        Me.N62L4.Location = New System.Drawing.Point(49, 18)
        Me.N62L4.Name = "N62L4"
        Me.N62L4.Size = New System.Drawing.Size(14, 16)
        Me.N62L4.TabIndex = 1
        Me.N62L4.Text = "4"
        Me.N70L7.Location = New System.Drawing.Point(3, 81)
        Me.N70L7.Name = "N70L7"
        Me.N70L7.Size = New System.Drawing.Size(14, 16)
        Me.N70L7.TabIndex = 1
        Me.N70L7.Text = "7"
        Me.N72L4.Location = New System.Drawing.Point(96, 66)
        Me.N72L4.Name = "N72L4"
        Me.N72L4.Size = New System.Drawing.Size(14, 16)
        Me.N72L4.TabIndex = 1
        Me.N72L4.Text = "4"
        Me.N72L1.Location = New System.Drawing.Point(96, 52)
        Me.N72L1.Name = "N72L1"
        Me.N72L1.Size = New System.Drawing.Size(14, 16)
        Me.N72L1.TabIndex = 1
        Me.N72L1.Text = "1"
        Me.N81L4.Location = New System.Drawing.Point(96, 115)
        Me.N81L4.Name = "N81L4"
        Me.N81L4.Size = New System.Drawing.Size(14, 16)
        Me.N81L4.TabIndex = 1
        Me.N81L4.Text = "4"
        Me.N63L1.Location = New System.Drawing.Point(96, 4)
        Me.N63L1.Name = "N63L1"
        Me.N63L1.Size = New System.Drawing.Size(14, 16)
        Me.N63L1.TabIndex = 1
        Me.N63L1.Text = "1"
        Me.N81L1.Location = New System.Drawing.Point(96, 101)
        Me.N81L1.Name = "N81L1"
        Me.N81L1.Size = New System.Drawing.Size(14, 16)
        Me.N81L1.TabIndex = 1
        Me.N81L1.Text = "1"
        Me.N80L4.Location = New System.Drawing.Point(49, 114)
        Me.N80L4.Name = "N80L4"
        Me.N80L4.Size = New System.Drawing.Size(14, 16)
        Me.N80L4.TabIndex = 1
        Me.N80L4.Text = "4"
        Me.N80L1.Location = New System.Drawing.Point(49, 100)
        Me.N80L1.Name = "N80L1"
        Me.N80L1.Size = New System.Drawing.Size(14, 16)
        Me.N80L1.TabIndex = 1
        Me.N80L1.Text = "1"
        Me.N71L4.Location = New System.Drawing.Point(49, 67)
        Me.N71L4.Name = "N71L4"
        Me.N71L4.Size = New System.Drawing.Size(14, 16)
        Me.N71L4.TabIndex = 1
        Me.N71L4.Text = "4"
        Me.N79L4.Location = New System.Drawing.Point(3, 115)
        Me.N79L4.Name = "N79L4"
        Me.N79L4.Size = New System.Drawing.Size(14, 16)
        Me.N79L4.TabIndex = 1
        Me.N79L4.Text = "4"
        Me.N61L7.Location = New System.Drawing.Point(3, 32)
        Me.N61L7.Name = "N61L7"
        Me.N61L7.Size = New System.Drawing.Size(14, 16)
        Me.N61L7.TabIndex = 1
        Me.N61L7.Text = "7"
        Me.N70L4.Location = New System.Drawing.Point(3, 67)
        Me.N70L4.Name = "N70L4"
        Me.N70L4.Size = New System.Drawing.Size(14, 16)
        Me.N70L4.TabIndex = 1
        Me.N70L4.Text = "4"
        Me.N62L1.Location = New System.Drawing.Point(49, 4)
        Me.N62L1.Name = "N62L1"
        Me.N62L1.Size = New System.Drawing.Size(14, 16)
        Me.N62L1.TabIndex = 1
        Me.N62L1.Text = "1"
        Me.N61L4.Location = New System.Drawing.Point(3, 18)
        Me.N61L4.Name = "N61L4"
        Me.N61L4.Size = New System.Drawing.Size(14, 16)
        Me.N61L4.TabIndex = 1
        Me.N61L4.Text = "4"
        Me.Num81.AllowDrop = True
        Me.Num81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num81.Location = New System.Drawing.Point(94, 99)
        Me.Num81.Name = "Num81"
        Me.Num81.Size = New System.Drawing.Size(45, 47)
        Me.Num81.TabIndex = 0
        Me.Num72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num72.Location = New System.Drawing.Point(94, 51)
        Me.Num72.Name = "Num72"
        Me.Num72.Size = New System.Drawing.Size(45, 47)
        Me.Num72.TabIndex = 0
        Me.Num80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num80.Location = New System.Drawing.Point(48, 99)
        Me.Num80.Name = "Num80"
        Me.Num80.Size = New System.Drawing.Size(45, 47)
        Me.Num80.TabIndex = 0
        Me.Num63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num63.Location = New System.Drawing.Point(94, 2)
        Me.Num63.Name = "Num63"
        Me.Num63.Size = New System.Drawing.Size(45, 47)
        Me.Num63.TabIndex = 0
        Me.N71L1.Location = New System.Drawing.Point(49, 53)
        Me.N71L1.Name = "N71L1"
        Me.N71L1.Size = New System.Drawing.Size(14, 16)
        Me.N71L1.TabIndex = 1
        Me.N71L1.Text = "1"
        Me.N79L1.Location = New System.Drawing.Point(3, 101)
        Me.N79L1.Name = "N79L1"
        Me.N79L1.Size = New System.Drawing.Size(14, 16)
        Me.N79L1.TabIndex = 1
        Me.N79L1.Text = "1"
        Me.Num71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num71.Location = New System.Drawing.Point(48, 51)
        Me.Num71.Name = "Num71"
        Me.Num71.Size = New System.Drawing.Size(45, 47)
        Me.Num71.TabIndex = 0
        Me.N70L1.Location = New System.Drawing.Point(3, 53)
        Me.N70L1.Name = "N70L1"
        Me.N70L1.Size = New System.Drawing.Size(14, 16)
        Me.N70L1.TabIndex = 1
        Me.N70L1.Text = "1"
        Me.Num79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num79.Location = New System.Drawing.Point(2, 99)
        Me.Num79.Name = "Num79"
        Me.Num79.Size = New System.Drawing.Size(45, 47)
        Me.Num79.TabIndex = 0
        Me.N61L1.Location = New System.Drawing.Point(3, 4)
        Me.N61L1.Name = "N61L1"
        Me.N61L1.Size = New System.Drawing.Size(14, 16)
        Me.N61L1.TabIndex = 1
        Me.N61L1.Text = "1"
        Me.Num70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num70.Location = New System.Drawing.Point(2, 51)
        Me.Num70.Name = "Num70"
        Me.Num70.Size = New System.Drawing.Size(45, 47)
        Me.Num70.TabIndex = 0
        Me.Num62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num62.Location = New System.Drawing.Point(48, 2)
        Me.Num62.Name = "Num62"
        Me.Num62.Size = New System.Drawing.Size(45, 47)
        Me.Num62.TabIndex = 0
        Me.Num61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num61.Location = New System.Drawing.Point(2, 2)
        Me.Num61.Name = "Num61"
        Me.Num61.Size = New System.Drawing.Size(45, 47)
        Me.Num61.TabIndex = 0
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.Location = New System.Drawing.Point(2, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "問題選択"
        Me.Button1.UseVisualStyleBackColor = False
        Me.labelMondai.AutoSize = True
        Me.labelMondai.Location = New System.Drawing.Point(310, 5)
        Me.labelMondai.Name = "labelMondai"
        Me.labelMondai.Size = New System.Drawing.Size(0, 15)
        Me.labelMondai.TabIndex = 3
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.Location = New System.Drawing.Point(388, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "回答検証"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button3.BackColor = System.Drawing.Color.Yellow
        Me.Button3.Location = New System.Drawing.Point(80, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "問題入力"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Label1.BackColor = System.Drawing.Color.Gold
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Yu Gothic UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label1.Location = New System.Drawing.Point(145, 520)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 18)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.BackColor = System.Drawing.Color.Yellow
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Yu Gothic UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label3.Location = New System.Drawing.Point(178, 520)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 18)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.BackColor = System.Drawing.Color.FloralWhite
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label4.Location = New System.Drawing.Point(82, 500)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 18)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.BackColor = System.Drawing.Color.Yellow
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Yu Gothic UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label5.Location = New System.Drawing.Point(100, 500)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 18)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.BackColor = System.Drawing.Color.Yellow
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Yu Gothic UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label6.Location = New System.Drawing.Point(118, 500)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 18)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.BackColor = System.Drawing.Color.Yellow
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Yu Gothic UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label7.Location = New System.Drawing.Point(82, 520)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 18)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.BackColor = System.Drawing.Color.Yellow
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Yu Gothic UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label8.Location = New System.Drawing.Point(100, 520)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 18)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.BackColor = System.Drawing.Color.Yellow
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Yu Gothic UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label9.Location = New System.Drawing.Point(118, 520)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(18, 18)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.BackColor = System.Drawing.Color.FloralWhite
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Yu Gothic UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label10.Location = New System.Drawing.Point(400, 498)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 39)
        Me.Label10.TabIndex = 26
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button4.AutoSize = True
        Me.Button4.BackColor = System.Drawing.Color.Yellow
        Me.Button4.Font = New System.Drawing.Font("Gentium Basic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Button4.Location = New System.Drawing.Point(21, 473)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(47, 23)
        Me.Button4.TabIndex = 27
        Me.Button4.Text = "INPUT"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Yu Gothic UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label2.Location = New System.Drawing.Point(163, 521)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 17)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(209, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 15)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "補助レベル ０"
        Me.Button5.BackColor = System.Drawing.Color.LightGreen
        Me.Button5.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Button5.Location = New System.Drawing.Point(285, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(27, 18)
        Me.Button5.TabIndex = 30
        Me.Button5.Text = "↑"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button6.Font = New System.Drawing.Font("Gentium Basic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Button6.Location = New System.Drawing.Point(68, 473)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(50, 23)
        Me.Button6.TabIndex = 31
        Me.Button6.Text = "MEMO"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button7.BackColor = System.Drawing.Color.Yellow
        Me.Button7.Font = New System.Drawing.Font("Yu Gothic UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Button7.Location = New System.Drawing.Point(162, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(46, 23)
        Me.Button7.TabIndex = 32
    End Sub

End Class
