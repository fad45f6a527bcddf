Option Strict On
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.N50L1.Size = New System.Drawing.Size(14, 16)
        Me.N50L1.TabIndex = 1
        Me.N50L1.Text = "1"
        Me.N41L4.Location = New System.Drawing.Point(49, 67)
        Me.N41L4.Name = "N41L4"
        Me.N41L4.Size = New System.Drawing.Size(14, 16)
        Me.N41L4.TabIndex = 1
        Me.N41L4.Text = "4"
        Me.N49L4.Location = New System.Drawing.Point(3, 115)
        Me.N49L4.Name = "N49L4"
        Me.N49L4.Size = New System.Drawing.Size(14, 16)
        Me.N49L4.TabIndex = 1
        Me.N49L4.Text = "4"
        Me.N31L7.Location = New System.Drawing.Point(3, 32)
        Me.N31L7.Name = "N31L7"
        Me.N31L7.Size = New System.Drawing.Size(14, 16)
        Me.N31L7.TabIndex = 1
        Me.N31L7.Text = "7"
        Me.N40L4.Location = New System.Drawing.Point(3, 67)
        Me.N40L4.Name = "N40L4"
        Me.N40L4.Size = New System.Drawing.Size(14, 16)
        Me.N40L4.TabIndex = 1
        Me.N40L4.Text = "4"
        Me.N32L1.Location = New System.Drawing.Point(49, 4)
        Me.N32L1.Name = "N32L1"
        Me.N32L1.Size = New System.Drawing.Size(14, 16)
        Me.N32L1.TabIndex = 1
        Me.N32L1.Text = "1"
        Me.N31L4.Location = New System.Drawing.Point(3, 18)
        Me.N31L4.Name = "N31L4"
        Me.N31L4.Size = New System.Drawing.Size(14, 16)
        Me.N31L4.TabIndex = 1
        Me.N31L4.Text = "4"
        Me.Num51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num51.Location = New System.Drawing.Point(94, 99)
        Me.Num51.Name = "Num51"
        Me.Num51.Size = New System.Drawing.Size(45, 47)
        Me.Num51.TabIndex = 0
        Me.Num42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num42.Location = New System.Drawing.Point(94, 51)
        Me.Num42.Name = "Num42"
        Me.Num42.Size = New System.Drawing.Size(45, 47)
        Me.Num42.TabIndex = 0
        Me.Num50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num50.Location = New System.Drawing.Point(48, 99)
        Me.Num50.Name = "Num50"
        Me.Num50.Size = New System.Drawing.Size(45, 47)
        Me.Num50.TabIndex = 0
        Me.Num33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num33.Location = New System.Drawing.Point(94, 2)
        Me.Num33.Name = "Num33"
        Me.Num33.Size = New System.Drawing.Size(45, 47)
        Me.Num33.TabIndex = 0
        Me.N41L1.Location = New System.Drawing.Point(49, 53)
        Me.N41L1.Name = "N41L1"
        Me.N41L1.Size = New System.Drawing.Size(14, 16)
        Me.N41L1.TabIndex = 1
        Me.N41L1.Text = "1"
        Me.N49L1.Location = New System.Drawing.Point(3, 101)
        Me.N49L1.Name = "N49L1"
        Me.N49L1.Size = New System.Drawing.Size(14, 16)
        Me.N49L1.TabIndex = 1
        Me.N49L1.Text = "1"
        Me.Num41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num41.Location = New System.Drawing.Point(48, 51)
        Me.Num41.Name = "Num41"
        Me.Num41.Size = New System.Drawing.Size(45, 47)
        Me.Num41.TabIndex = 0
        Me.N40L1.Location = New System.Drawing.Point(3, 53)
        Me.N40L1.Name = "N40L1"
        Me.N40L1.Size = New System.Drawing.Size(14, 16)
        Me.N40L1.TabIndex = 1
        Me.N40L1.Text = "1"
        Me.Num49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num49.Location = New System.Drawing.Point(2, 99)
        Me.Num49.Name = "Num49"
        Me.Num49.Size = New System.Drawing.Size(45, 47)
        Me.Num49.TabIndex = 0
        Me.N31L1.Location = New System.Drawing.Point(3, 4)
        Me.N31L1.Name = "N31L1"
        Me.N31L1.Size = New System.Drawing.Size(14, 16)
        Me.N31L1.TabIndex = 1
        Me.N31L1.Text = "1"
        Me.Num40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num40.Location = New System.Drawing.Point(2, 51)
        Me.Num40.Name = "Num40"
        Me.Num40.Size = New System.Drawing.Size(45, 47)
        Me.Num40.TabIndex = 0
        Me.Num32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num32.Location = New System.Drawing.Point(48, 2)
        Me.Num32.Name = "Num32"
        Me.Num32.Size = New System.Drawing.Size(45, 47)
        Me.Num32.TabIndex = 0
        Me.Num31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num31.Location = New System.Drawing.Point(2, 2)
        Me.Num31.Name = "Num31"
        Me.Num31.Size = New System.Drawing.Size(45, 47)
        Me.Num31.TabIndex = 0
        Me.GroupBox6.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.GroupBox6.Controls.Add(Me.N36L9)
        Me.GroupBox6.Controls.Add(Me.N36L6)
        Me.GroupBox6.Controls.Add(Me.N35L9)
        Me.GroupBox6.Controls.Add(Me.N35L6)
        Me.GroupBox6.Controls.Add(Me.N36L3)
        Me.GroupBox6.Controls.Add(Me.N45L9)
        Me.GroupBox6.Controls.Add(Me.N44L9)
        Me.GroupBox6.Controls.Add(Me.N54L9)
        Me.GroupBox6.Controls.Add(Me.N53L9)
        Me.GroupBox6.Controls.Add(Me.N52L9)
        Me.GroupBox6.Controls.Add(Me.N43L9)
        Me.GroupBox6.Controls.Add(Me.N45L6)
        Me.GroupBox6.Controls.Add(Me.N54L6)
        Me.GroupBox6.Controls.Add(Me.N34L9)
        Me.GroupBox6.Controls.Add(Me.N53L6)
        Me.GroupBox6.Controls.Add(Me.N44L6)
        Me.GroupBox6.Controls.Add(Me.N52L6)
        Me.GroupBox6.Controls.Add(Me.N35L3)
        Me.GroupBox6.Controls.Add(Me.N43L6)
        Me.GroupBox6.Controls.Add(Me.N36L8)
        Me.GroupBox6.Controls.Add(Me.N45L3)
        Me.GroupBox6.Controls.Add(Me.N54L3)
        Me.GroupBox6.Controls.Add(Me.N34L6)
        Me.GroupBox6.Controls.Add(Me.N53L3)
        Me.GroupBox6.Controls.Add(Me.N44L3)
        Me.GroupBox6.Controls.Add(Me.N52L3)
        Me.GroupBox6.Controls.Add(Me.N35L8)
        Me.GroupBox6.Controls.Add(Me.N43L3)
        Me.GroupBox6.Controls.Add(Me.N36L5)
        Me.GroupBox6.Controls.Add(Me.N45L8)
        Me.GroupBox6.Controls.Add(Me.N54L8)
        Me.GroupBox6.Controls.Add(Me.N34L3)
        Me.GroupBox6.Controls.Add(Me.N53L8)
        Me.GroupBox6.Controls.Add(Me.N44L8)
        Me.GroupBox6.Controls.Add(Me.N52L8)
        Me.GroupBox6.Controls.Add(Me.N35L5)
        Me.GroupBox6.Controls.Add(Me.N43L8)
        Me.GroupBox6.Controls.Add(Me.N36L2)
        Me.GroupBox6.Controls.Add(Me.N45L5)
        Me.GroupBox6.Controls.Add(Me.N54L5)
        Me.GroupBox6.Controls.Add(Me.N34L8)
        Me.GroupBox6.Controls.Add(Me.N53L5)
        Me.GroupBox6.Controls.Add(Me.N44L5)
        Me.GroupBox6.Controls.Add(Me.N52L5)
        Me.GroupBox6.Controls.Add(Me.N35L2)
        Me.GroupBox6.Controls.Add(Me.N43L5)
        Me.GroupBox6.Controls.Add(Me.N36L7)
        Me.GroupBox6.Controls.Add(Me.N45L2)
        Me.GroupBox6.Controls.Add(Me.N54L2)
        Me.GroupBox6.Controls.Add(Me.N34L5)
        Me.GroupBox6.Controls.Add(Me.N53L2)
        Me.GroupBox6.Controls.Add(Me.N44L2)
        Me.GroupBox6.Controls.Add(Me.N52L2)
        Me.GroupBox6.Controls.Add(Me.N35L7)
        Me.GroupBox6.Controls.Add(Me.N43L2)
        Me.GroupBox6.Controls.Add(Me.N36L4)
        Me.GroupBox6.Controls.Add(Me.N45L7)
        Me.GroupBox6.Controls.Add(Me.N54L7)
        Me.GroupBox6.Controls.Add(Me.N34L2)
        Me.GroupBox6.Controls.Add(Me.N53L7)
        Me.GroupBox6.Controls.Add(Me.N44L7)
        Me.GroupBox6.Controls.Add(Me.N52L7)
        Me.GroupBox6.Controls.Add(Me.N35L4)
        Me.GroupBox6.Controls.Add(Me.N43L7)
        Me.GroupBox6.Controls.Add(Me.N45L4)
        Me.GroupBox6.Controls.Add(Me.N45L1)
        Me.GroupBox6.Controls.Add(Me.N54L4)
        Me.GroupBox6.Controls.Add(Me.N36L1)
        Me.GroupBox6.Controls.Add(Me.N54L1)
        Me.GroupBox6.Controls.Add(Me.N53L4)
        Me.GroupBox6.Controls.Add(Me.N53L1)
        Me.GroupBox6.Controls.Add(Me.N44L4)
        Me.GroupBox6.Controls.Add(Me.N52L4)
        Me.GroupBox6.Controls.Add(Me.N34L7)
        Me.GroupBox6.Controls.Add(Me.N43L4)
        Me.GroupBox6.Controls.Add(Me.N35L1)
        Me.GroupBox6.Controls.Add(Me.N34L4)
        Me.GroupBox6.Controls.Add(Me.Num54)
        Me.GroupBox6.Controls.Add(Me.Num45)
        Me.GroupBox6.Controls.Add(Me.Num53)
        Me.GroupBox6.Controls.Add(Me.Num36)
        Me.GroupBox6.Controls.Add(Me.N44L1)
        Me.GroupBox6.Controls.Add(Me.N52L1)
        Me.GroupBox6.Controls.Add(Me.Num44)
        Me.GroupBox6.Controls.Add(Me.N43L1)
        Me.GroupBox6.Controls.Add(Me.Num52)
        Me.GroupBox6.Controls.Add(Me.N34L1)
        Me.GroupBox6.Controls.Add(Me.Num43)
        Me.GroupBox6.Controls.Add(Me.Num35)
        Me.GroupBox6.Controls.Add(Me.Num34)
        Me.GroupBox6.Location = New System.Drawing.Point(302, 176)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(140, 148)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.N36L9.Location = New System.Drawing.Point(123, 32)
        Me.N36L9.Name = "N36L9"
        Me.N36L9.Size = New System.Drawing.Size(14, 16)
        Me.N36L9.TabIndex = 1
        Me.N36L9.Text = "9"
        Me.N36L6.Location = New System.Drawing.Point(123, 18)
        Me.N36L6.Name = "N36L6"
        Me.N36L6.Size = New System.Drawing.Size(14, 16)
        Me.N36L6.TabIndex = 1
        Me.N36L6.Text = "6"
        Me.N35L9.Location = New System.Drawing.Point(76, 32)
        Me.N35L9.Name = "N35L9"
        Me.N35L9.Size = New System.Drawing.Size(14, 16)
        Me.N35L9.TabIndex = 1
        Me.N35L9.Text = "9"
        Me.N35L6.Location = New System.Drawing.Point(76, 18)
        Me.N35L6.Name = "N35L6"
        Me.N35L6.Size = New System.Drawing.Size(14, 16)
        Me.N35L6.TabIndex = 1
        Me.N35L6.Text = "6"
        Me.N36L3.Location = New System.Drawing.Point(123, 4)
        Me.N36L3.Name = "N36L3"
        Me.N36L3.Size = New System.Drawing.Size(14, 16)
        Me.N36L3.TabIndex = 1
        Me.N36L3.Text = "3"
        Me.N45L9.Location = New System.Drawing.Point(123, 81)
        Me.N45L9.Name = "N45L9"
        Me.N45L9.Size = New System.Drawing.Size(14, 16)
        Me.N45L9.TabIndex = 1
        Me.N45L9.Text = "9"
        Me.N44L9.Location = New System.Drawing.Point(76, 81)
        Me.N44L9.Name = "N44L9"
        Me.N44L9.Size = New System.Drawing.Size(14, 16)
        Me.N44L9.TabIndex = 1
        Me.N44L9.Text = "9"
        Me.N54L9.Location = New System.Drawing.Point(123, 129)
        Me.N54L9.Name = "N54L9"
        Me.N54L9.Size = New System.Drawing.Size(14, 16)
        Me.N54L9.TabIndex = 1
        Me.N54L9.Text = "9"
        Me.N53L9.Location = New System.Drawing.Point(76, 128)
        Me.N53L9.Name = "N53L9"
        Me.N53L9.Size = New System.Drawing.Size(14, 16)
        Me.N53L9.TabIndex = 1
        Me.N53L9.Text = "9"
        Me.N52L9.Location = New System.Drawing.Point(30, 129)
        Me.N52L9.Name = "N52L9"
        Me.N52L9.Size = New System.Drawing.Size(14, 16)
        Me.N52L9.TabIndex = 1
        Me.N52L9.Text = "9"
        Me.N43L9.Location = New System.Drawing.Point(30, 81)
        Me.N43L9.Name = "N43L9"
        Me.N43L9.Size = New System.Drawing.Size(14, 16)
        Me.N43L9.TabIndex = 1
        Me.N43L9.Text = "9"
        Me.N45L6.Location = New System.Drawing.Point(123, 66)
        Me.N45L6.Name = "N45L6"
        Me.N45L6.Size = New System.Drawing.Size(14, 16)
        Me.N45L6.TabIndex = 1
        Me.N45L6.Text = "6"
        Me.N54L6.Location = New System.Drawing.Point(123, 115)
        Me.N54L6.Name = "N54L6"
        Me.N54L6.Size = New System.Drawing.Size(14, 16)
        Me.N54L6.TabIndex = 1
        Me.N54L6.Text = "6"
        Me.N34L9.Location = New System.Drawing.Point(30, 32)
        Me.N34L9.Name = "N34L9"
        Me.N34L9.Size = New System.Drawing.Size(14, 16)
        Me.N34L9.TabIndex = 1
        Me.N34L9.Text = "9"
        Me.N53L6.Location = New System.Drawing.Point(76, 114)
        Me.N53L6.Name = "N53L6"
        Me.N53L6.Size = New System.Drawing.Size(14, 16)
        Me.N53L6.TabIndex = 1
        Me.N53L6.Text = "6"
        Me.N44L6.Location = New System.Drawing.Point(76, 67)
        Me.N44L6.Name = "N44L6"
        Me.N44L6.Size = New System.Drawing.Size(14, 16)
        Me.N44L6.TabIndex = 1
        Me.N44L6.Text = "6"
        Me.N52L6.Location = New System.Drawing.Point(30, 115)
        Me.N52L6.Name = "N52L6"
        Me.N52L6.Size = New System.Drawing.Size(14, 16)
        Me.N52L6.TabIndex = 1
        Me.N52L6.Text = "6"
        Me.N35L3.Location = New System.Drawing.Point(76, 4)
        Me.N35L3.Name = "N35L3"
        Me.N35L3.Size = New System.Drawing.Size(14, 16)
        Me.N35L3.TabIndex = 1
        Me.N35L3.Text = "3"
        Me.N43L6.Location = New System.Drawing.Point(30, 67)
        Me.N43L6.Name = "N43L6"
        Me.N43L6.Size = New System.Drawing.Size(14, 16)
        Me.N43L6.TabIndex = 1
        Me.N43L6.Text = "6"
        Me.N36L8.Location = New System.Drawing.Point(109, 32)
        Me.N36L8.Name = "N36L8"
        Me.N36L8.Size = New System.Drawing.Size(14, 16)
        Me.N36L8.TabIndex = 1
        Me.N36L8.Text = "8"
        Me.N45L3.Location = New System.Drawing.Point(123, 52)
        Me.N45L3.Name = "N45L3"
        Me.N45L3.Size = New System.Drawing.Size(14, 16)
        Me.N45L3.TabIndex = 1
        Me.N45L3.Text = "3"
        Me.N54L3.Location = New System.Drawing.Point(123, 101)
        Me.N54L3.Name = "N54L3"
        Me.N54L3.Size = New System.Drawing.Size(14, 16)
        Me.N54L3.TabIndex = 1
        Me.N54L3.Text = "3"
        Me.N34L6.Location = New System.Drawing.Point(30, 18)
        Me.N34L6.Name = "N34L6"
        Me.N34L6.Size = New System.Drawing.Size(14, 16)
        Me.N34L6.TabIndex = 1
        Me.N34L6.Text = "6"
        Me.N53L3.Location = New System.Drawing.Point(76, 100)
        Me.N53L3.Name = "N53L3"
        Me.N53L3.Size = New System.Drawing.Size(14, 16)
        Me.N53L3.TabIndex = 1
        Me.N53L3.Text = "3"
        Me.N44L3.Location = New System.Drawing.Point(76, 53)
        Me.N44L3.Name = "N44L3"
        Me.N44L3.Size = New System.Drawing.Size(14, 16)
        Me.N44L3.TabIndex = 1
        Me.N44L3.Text = "3"
        Me.N52L3.Location = New System.Drawing.Point(30, 101)
        Me.N52L3.Name = "N52L3"
        Me.N52L3.Size = New System.Drawing.Size(14, 16)
        Me.N52L3.TabIndex = 1
        Me.N52L3.Text = "3"
        Me.N35L8.Location = New System.Drawing.Point(62, 32)
        Me.N35L8.Name = "N35L8"
        Me.N35L8.Size = New System.Drawing.Size(14, 16)
        Me.N35L8.TabIndex = 1
        Me.N35L8.Text = "8"
        Me.N43L3.Location = New System.Drawing.Point(30, 53)
        Me.N43L3.Name = "N43L3"
        Me.N43L3.Size = New System.Drawing.Size(14, 16)
        Me.N43L3.TabIndex = 1
        Me.N43L3.Text = "3"
        Me.N36L5.Location = New System.Drawing.Point(109, 18)
        Me.N36L5.Name = "N36L5"
        Me.N36L5.Size = New System.Drawing.Size(14, 16)
        Me.N36L5.TabIndex = 1
        Me.N36L5.Text = "5"
        Me.N45L8.Location = New System.Drawing.Point(109, 80)
        Me.N45L8.Name = "N45L8"
        Me.N45L8.Size = New System.Drawing.Size(14, 16)
        Me.N45L8.TabIndex = 1
        Me.N45L8.Text = "8"
        Me.N54L8.Location = New System.Drawing.Point(109, 128)
        Me.N54L8.Name = "N54L8"
        Me.N54L8.Size = New System.Drawing.Size(14, 16)
        Me.N54L8.TabIndex = 1
        Me.N54L8.Text = "8"
        Me.N34L3.Location = New System.Drawing.Point(30, 4)
        Me.N34L3.Name = "N34L3"
        Me.N34L3.Size = New System.Drawing.Size(14, 16)
        Me.N34L3.TabIndex = 1
        Me.N34L3.Text = "3"
        Me.N53L8.Location = New System.Drawing.Point(62, 127)
        Me.N53L8.Name = "N53L8"
        Me.N53L8.Size = New System.Drawing.Size(14, 16)
        Me.N53L8.TabIndex = 1
        Me.N53L8.Text = "8"
        Me.N44L8.Location = New System.Drawing.Point(62, 80)
        Me.N44L8.Name = "N44L8"
        Me.N44L8.Size = New System.Drawing.Size(14, 16)
        Me.N44L8.TabIndex = 1
        Me.N44L8.Text = "8"
        Me.N52L8.Location = New System.Drawing.Point(16, 128)
        Me.N52L8.Name = "N52L8"
        Me.N52L8.Size = New System.Drawing.Size(14, 16)
        Me.N52L8.TabIndex = 1
        Me.N52L8.Text = "8"
        Me.N35L5.Location = New System.Drawing.Point(62, 18)
        Me.N35L5.Name = "N35L5"
        Me.N35L5.Size = New System.Drawing.Size(14, 16)
        Me.N35L5.TabIndex = 1
        Me.N35L5.Text = "5"
        Me.N43L8.Location = New System.Drawing.Point(16, 80)
        Me.N43L8.Name = "N43L8"
        Me.N43L8.Size = New System.Drawing.Size(14, 16)
        Me.N43L8.TabIndex = 1
        Me.N43L8.Text = "8"
        Me.N36L2.Location = New System.Drawing.Point(109, 4)
        Me.N36L2.Name = "N36L2"
        Me.N36L2.Size = New System.Drawing.Size(14, 16)
        Me.N36L2.TabIndex = 1
        Me.N36L2.Text = "2"
        Me.N45L5.Location = New System.Drawing.Point(109, 66)
        Me.N45L5.Name = "N45L5"
        Me.N45L5.Size = New System.Drawing.Size(14, 16)
        Me.N45L5.TabIndex = 1
        Me.N45L5.Text = "5"
        Me.N54L5.Location = New System.Drawing.Point(109, 115)
        Me.N54L5.Name = "N54L5"
        Me.N54L5.Size = New System.Drawing.Size(14, 16)
        Me.N54L5.TabIndex = 1
        Me.N54L5.Text = "5"
        Me.N34L8.Location = New System.Drawing.Point(16, 31)
        Me.N34L8.Name = "N34L8"
        Me.N34L8.Size = New System.Drawing.Size(14, 16)
        Me.N34L8.TabIndex = 1
        Me.N34L8.Text = "8"
        Me.N53L5.Location = New System.Drawing.Point(62, 114)
        Me.N53L5.Name = "N53L5"
        Me.N53L5.Size = New System.Drawing.Size(14, 16)
        Me.N53L5.TabIndex = 1
        Me.N53L5.Text = "5"
        Me.N44L5.Location = New System.Drawing.Point(62, 67)
        Me.N44L5.Name = "N44L5"
        Me.N44L5.Size = New System.Drawing.Size(14, 16)
        Me.N44L5.TabIndex = 1
        Me.N44L5.Text = "5"
        Me.N52L5.Location = New System.Drawing.Point(16, 115)
        Me.N52L5.Name = "N52L5"
        Me.N52L5.Size = New System.Drawing.Size(14, 16)
        Me.N52L5.TabIndex = 1
        Me.N52L5.Text = "5"
        Me.N35L2.Location = New System.Drawing.Point(62, 4)
        Me.N35L2.Name = "N35L2"
        Me.N35L2.Size = New System.Drawing.Size(14, 16)
        Me.N35L2.TabIndex = 1
        Me.N35L2.Text = "2"
        Me.N43L5.Location = New System.Drawing.Point(16, 67)
        Me.N43L5.Name = "N43L5"
        Me.N43L5.Size = New System.Drawing.Size(14, 16)
        Me.N43L5.TabIndex = 1
        Me.N43L5.Text = "5"
        Me.N36L7.Location = New System.Drawing.Point(96, 32)
        Me.N36L7.Name = "N36L7"
        Me.N36L7.Size = New System.Drawing.Size(14, 16)
        Me.N36L7.TabIndex = 1
        Me.N36L7.Text = "7"
        Me.N45L2.Location = New System.Drawing.Point(109, 52)
        Me.N45L2.Name = "N45L2"
        Me.N45L2.Size = New System.Drawing.Size(14, 16)
        Me.N45L2.TabIndex = 1
        Me.N45L2.Text = "2"
        Me.N54L2.Location = New System.Drawing.Point(109, 101)
        Me.N54L2.Name = "N54L2"
        Me.N54L2.Size = New System.Drawing.Size(14, 16)
        Me.N54L2.TabIndex = 1
        Me.N54L2.Text = "2"
        Me.N34L5.Location = New System.Drawing.Point(16, 18)
        Me.N34L5.Name = "N34L5"
        Me.N34L5.Size = New System.Drawing.Size(14, 16)
        Me.N34L5.TabIndex = 1
        Me.N34L5.Text = "5"
        Me.N53L2.Location = New System.Drawing.Point(62, 100)
        Me.N53L2.Name = "N53L2"
        Me.N53L2.Size = New System.Drawing.Size(14, 16)
        Me.N53L2.TabIndex = 1
        Me.N53L2.Text = "2"
        Me.N44L2.Location = New System.Drawing.Point(62, 53)
        Me.N44L2.Name = "N44L2"
        Me.N44L2.Size = New System.Drawing.Size(14, 16)
        Me.N44L2.TabIndex = 1
        Me.N44L2.Text = "2"
        Me.N52L2.Location = New System.Drawing.Point(16, 101)
        Me.N52L2.Name = "N52L2"
        Me.N52L2.Size = New System.Drawing.Size(14, 16)
        Me.N52L2.TabIndex = 1
        Me.N52L2.Text = "2"
        Me.N35L7.Location = New System.Drawing.Point(49, 32)
        Me.N35L7.Name = "N35L7"
        Me.N35L7.Size = New System.Drawing.Size(14, 16)
        Me.N35L7.TabIndex = 1
        Me.N35L7.Text = "7"
        Me.N43L2.Location = New System.Drawing.Point(16, 53)
        Me.N43L2.Name = "N43L2"
        Me.N43L2.Size = New System.Drawing.Size(14, 16)
        Me.N43L2.TabIndex = 1
        Me.N43L2.Text = "2"
        Me.N36L4.Location = New System.Drawing.Point(96, 18)
        Me.N36L4.Name = "N36L4"
        Me.N36L4.Size = New System.Drawing.Size(14, 16)
        Me.N36L4.TabIndex = 1
        Me.N36L4.Text = "4"
        Me.N45L7.Location = New System.Drawing.Point(96, 80)
        Me.N45L7.Name = "N45L7"
        Me.N45L7.Size = New System.Drawing.Size(14, 16)
        Me.N45L7.TabIndex = 1
        Me.N45L7.Text = "7"
        Me.N54L7.Location = New System.Drawing.Point(96, 129)
        Me.N54L7.Name = "N54L7"
        Me.N54L7.Size = New System.Drawing.Size(14, 16)
        Me.N54L7.TabIndex = 1
        Me.N54L7.Text = "7"
        Me.N34L2.Location = New System.Drawing.Point(16, 4)
        Me.N34L2.Name = "N34L2"
        Me.N34L2.Size = New System.Drawing.Size(14, 16)
        Me.N34L2.TabIndex = 1
        Me.N34L2.Text = "2"
        Me.N53L7.Location = New System.Drawing.Point(49, 128)
        Me.N53L7.Name = "N53L7"
        Me.N53L7.Size = New System.Drawing.Size(14, 16)
        Me.N53L7.TabIndex = 1
        Me.N53L7.Text = "7"
        Me.N44L7.Location = New System.Drawing.Point(49, 81)
        Me.N44L7.Name = "N44L7"
        Me.N44L7.Size = New System.Drawing.Size(14, 16)
        Me.N44L7.TabIndex = 1
        Me.N44L7.Text = "7"
        Me.N52L7.Location = New System.Drawing.Point(3, 129)
        Me.N52L7.Name = "N52L7"
        Me.N52L7.Size = New System.Drawing.Size(14, 16)
        Me.N52L7.TabIndex = 1
        Me.N52L7.Text = "7"
        Me.N35L4.Location = New System.Drawing.Point(49, 18)
        Me.N35L4.Name = "N35L4"
        Me.N35L4.Size = New System.Drawing.Size(14, 16)
        Me.N35L4.TabIndex = 1
        Me.N35L4.Text = "4"
        Me.N43L7.Location = New System.Drawing.Point(3, 81)
        Me.N43L7.Name = "N43L7"
        Me.N43L7.Size = New System.Drawing.Size(14, 16)
        Me.N43L7.TabIndex = 1
        Me.N43L7.Text = "7"
        Me.N45L4.Location = New System.Drawing.Point(96, 66)
        Me.N45L4.Name = "N45L4"
        Me.N45L4.Size = New System.Drawing.Size(14, 16)
        Me.N45L4.TabIndex = 1
        Me.N45L4.Text = "4"
        Me.N45L1.Location = New System.Drawing.Point(96, 52)
        Me.N45L1.Name = "N45L1"
        Me.N45L1.Size = New System.Drawing.Size(14, 16)
        Me.N45L1.TabIndex = 1
        Me.N45L1.Text = "1"
        Me.N54L4.Location = New System.Drawing.Point(96, 115)
        Me.N54L4.Name = "N54L4"
        Me.N54L4.Size = New System.Drawing.Size(14, 16)
        Me.N54L4.TabIndex = 1
        Me.N54L4.Text = "4"
        Me.N36L1.Location = New System.Drawing.Point(96, 4)
        Me.N36L1.Name = "N36L1"
        Me.N36L1.Size = New System.Drawing.Size(14, 16)
        Me.N36L1.TabIndex = 1
        Me.N36L1.Text = "1"
        Me.N54L1.Location = New System.Drawing.Point(96, 101)
        Me.N54L1.Name = "N54L1"
        Me.N54L1.Size = New System.Drawing.Size(14, 16)
        Me.N54L1.TabIndex = 1
        Me.N54L1.Text = "1"
        Me.N53L4.Location = New System.Drawing.Point(49, 114)
        Me.N53L4.Name = "N53L4"
        Me.N53L4.Size = New System.Drawing.Size(14, 16)
        Me.N53L4.TabIndex = 1
        Me.N53L4.Text = "4"
        Me.N53L1.Location = New System.Drawing.Point(49, 100)
        Me.N53L1.Name = "N53L1"
        Me.N53L1.Size = New System.Drawing.Size(14, 16)
        Me.N53L1.TabIndex = 1
        Me.N53L1.Text = "1"
        Me.N44L4.Location = New System.Drawing.Point(49, 67)
        Me.N44L4.Name = "N44L4"
        Me.N44L4.Size = New System.Drawing.Size(14, 16)
        Me.N44L4.TabIndex = 1
        Me.N44L4.Text = "4"
        Me.N52L4.Location = New System.Drawing.Point(3, 115)
        Me.N52L4.Name = "N52L4"
        Me.N52L4.Size = New System.Drawing.Size(14, 16)
        Me.N52L4.TabIndex = 1
        Me.N52L4.Text = "4"
        Me.N34L7.Location = New System.Drawing.Point(3, 32)
        Me.N34L7.Name = "N34L7"
        Me.N34L7.Size = New System.Drawing.Size(14, 16)
        Me.N34L7.TabIndex = 1
        Me.N34L7.Text = "7"
        Me.N43L4.Location = New System.Drawing.Point(3, 67)
        Me.N43L4.Name = "N43L4"
        Me.N43L4.Size = New System.Drawing.Size(14, 16)
        Me.N43L4.TabIndex = 1
        Me.N43L4.Text = "4"
        Me.N35L1.Location = New System.Drawing.Point(49, 4)
        Me.N35L1.Name = "N35L1"
        Me.N35L1.Size = New System.Drawing.Size(14, 16)
        Me.N35L1.TabIndex = 1
        Me.N35L1.Text = "1"
        Me.N34L4.Location = New System.Drawing.Point(3, 18)
        Me.N34L4.Name = "N34L4"
        Me.N34L4.Size = New System.Drawing.Size(14, 16)
        Me.N34L4.TabIndex = 1
        Me.N34L4.Text = "4"
        Me.Num54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num54.Location = New System.Drawing.Point(95, 99)
        Me.Num54.Name = "Num54"
        Me.Num54.Size = New System.Drawing.Size(45, 47)
        Me.Num54.TabIndex = 0
        Me.Num45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num45.Location = New System.Drawing.Point(94, 51)
        Me.Num45.Name = "Num45"
        Me.Num45.Size = New System.Drawing.Size(45, 47)
        Me.Num45.TabIndex = 0
        Me.Num53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num53.Location = New System.Drawing.Point(48, 99)
        Me.Num53.Name = "Num53"
        Me.Num53.Size = New System.Drawing.Size(45, 47)
        Me.Num53.TabIndex = 0
        Me.Num36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num36.Location = New System.Drawing.Point(94, 2)
        Me.Num36.Name = "Num36"
        Me.Num36.Size = New System.Drawing.Size(45, 47)
        Me.Num36.TabIndex = 0
        Me.N44L1.Location = New System.Drawing.Point(49, 53)
        Me.N44L1.Name = "N44L1"
        Me.N44L1.Size = New System.Drawing.Size(14, 16)
        Me.N44L1.TabIndex = 1
        Me.N44L1.Text = "1"
        Me.N52L1.Location = New System.Drawing.Point(3, 101)
        Me.N52L1.Name = "N52L1"
        Me.N52L1.Size = New System.Drawing.Size(14, 16)
        Me.N52L1.TabIndex = 1
        Me.N52L1.Text = "1"
        Me.Num44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num44.Location = New System.Drawing.Point(48, 51)
        Me.Num44.Name = "Num44"
        Me.Num44.Size = New System.Drawing.Size(45, 47)
        Me.Num44.TabIndex = 0
        Me.N43L1.Location = New System.Drawing.Point(3, 53)
        Me.N43L1.Name = "N43L1"
        Me.N43L1.Size = New System.Drawing.Size(14, 16)
        Me.N43L1.TabIndex = 1
        Me.N43L1.Text = "1"
        Me.Num52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num52.Location = New System.Drawing.Point(2, 99)
        Me.Num52.Name = "Num52"
        Me.Num52.Size = New System.Drawing.Size(45, 47)
        Me.Num52.TabIndex = 0
        Me.N34L1.Location = New System.Drawing.Point(3, 4)
        Me.N34L1.Name = "N34L1"
        Me.N34L1.Size = New System.Drawing.Size(14, 16)
        Me.N34L1.TabIndex = 1
        Me.N34L1.Text = "1"
        Me.Num43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num43.Location = New System.Drawing.Point(2, 51)
        Me.Num43.Name = "Num43"
        Me.Num43.Size = New System.Drawing.Size(45, 47)
        Me.Num43.TabIndex = 0
        Me.Num35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num35.Location = New System.Drawing.Point(48, 2)
        Me.Num35.Name = "Num35"
        Me.Num35.Size = New System.Drawing.Size(45, 47)
        Me.Num35.TabIndex = 0
        Me.Num34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Num34.Location = New System.Drawing.Point(2, 2)
        Me.Num34.Name = "Num34"
        Me.Num34.Size = New System.Drawing.Size(45, 47)
        Me.Num34.TabIndex = 0
        Me.GroupBox7.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.GroupBox7.Controls.Add(Me.N57L9)
        Me.GroupBox7.Controls.Add(Me.N57L6)
        Me.GroupBox7.Controls.Add(Me.N56L9)
        Me.GroupBox7.Controls.Add(Me.N56L6)
        Me.GroupBox7.Controls.Add(Me.N57L3)
        Me.GroupBox7.Controls.Add(Me.N66L9)
        Me.GroupBox7.Controls.Add(Me.N65L9)
        Me.GroupBox7.Controls.Add(Me.N75L9)
        Me.GroupBox7.Controls.Add(Me.N74L9)
        Me.GroupBox7.Controls.Add(Me.Label02)
        Me.GroupBox7.Controls.Add(Me.N73L9)
        Me.GroupBox7.Controls.Add(Me.N64L9)
        Me.GroupBox7.Controls.Add(Me.N66L6)
        Me.GroupBox7.Controls.Add(Me.N75L6)
        Me.GroupBox7.Controls.Add(Me.N55L9)
        Me.GroupBox7.Controls.Add(Me.N74L6)
        Me.GroupBox7.Controls.Add(Me.N65L6)
        Me.GroupBox7.Controls.Add(Me.N73L6)
        Me.GroupBox7.Controls.Add(Me.N56L3)
        Me.GroupBox7.Controls.Add(Me.N64L6)
        Me.GroupBox7.Controls.Add(Me.N57L8)
        Me.GroupBox7.Controls.Add(Me.N66L3)
        Me.GroupBox7.Controls.Add(Me.N75L3)
        Me.GroupBox7.Controls.Add(Me.N55L6)
        Me.GroupBox7.Controls.Add(Me.N74L3)
        Me.GroupBox7.Controls.Add(Me.N65L3)
        Me.GroupBox7.Controls.Add(Me.N73L3)
        Me.GroupBox7.Controls.Add(Me.N56L8)
        Me.GroupBox7.Controls.Add(Me.N64L3)
        Me.GroupBox7.Controls.Add(Me.N57L5)
        Me.GroupBox7.Controls.Add(Me.N66L8)
        Me.GroupBox7.Controls.Add(Me.N75L8)
        Me.GroupBox7.Controls.Add(Me.N55L3)
        Me.GroupBox7.Controls.Add(Me.N74L8)
        Me.GroupBox7.Controls.Add(Me.N65L8)
        Me.GroupBox7.Controls.Add(Me.N73L8)
        Me.GroupBox7.Controls.Add(Me.N56L5)
        Me.GroupBox7.Controls.Add(Me.N64L8)
        Me.GroupBox7.Controls.Add(Me.N57L2)
        Me.GroupBox7.Controls.Add(Me.N66L5)
        Me.GroupBox7.Controls.Add(Me.N75L5)
        Me.GroupBox7.Controls.Add(Me.N55L8)
        Me.GroupBox7.Controls.Add(Me.N74L5)
        Me.GroupBox7.Controls.Add(Me.N65L5)
        Me.GroupBox7.Controls.Add(Me.N73L5)
        Me.GroupBox7.Controls.Add(Me.N56L2)
        Me.GroupBox7.Controls.Add(Me.N64L5)
        Me.GroupBox7.Controls.Add(Me.N57L7)
        Me.GroupBox7.Controls.Add(Me.N66L2)
        Me.GroupBox7.Controls.Add(Me.N75L2)
        Me.GroupBox7.Controls.Add(Me.N55L5)
        Me.GroupBox7.Controls.Add(Me.N74L2)
        Me.GroupBox7.Controls.Add(Me.N65L2)
        Me.GroupBox7.Controls.Add(Me.N73L2)
        Me.GroupBox7.Controls.Add(Me.N56L7)
        Me.GroupBox7.Controls.Add(Me.N64L2)
        Me.GroupBox7.Controls.Add(Me.N57L4)
        Me.GroupBox7.Controls.Add(Me.N66L7)
        Me.GroupBox7.Controls.Add(Me.N75L7)
        Me.GroupBox7.Controls.Add(Me.N55L2)
        Me.GroupBox7.Controls.Add(Me.N74L7)
        Me.GroupBox7.Controls.Add(Me.N65L7)
        Me.GroupBox7.Controls.Add(Me.N73L7)
        Me.GroupBox7.Controls.Add(Me.N56L4)
        Me.GroupBox7.Controls.Add(Me.N64L7)
        Me.GroupBox7.Controls.Add(Me.N66L4)
        Me.GroupBox7.Controls.Add(Me.N66L1)
        Me.GroupBox7.Controls.Add(Me.N75L4)
        Me.GroupBox7.Controls.Add(Me.N57L1)
        Me.GroupBox7.Controls.Add(Me.N75L1)
        Me.GroupBox7.Controls.Add(Me.N74L4)
        Me.GroupBox7.Controls.Add(Me.N74L1)
        Me.GroupBox7.Controls.Add(Me.N65L4)
        Me.GroupBox7.Controls.Add(Me.N73L4)
        Me.GroupBox7.Controls.Add(Me.N55L7)
        Me.GroupBox7.Controls.Add(Me.N64L4)
        Me.GroupBox7.Controls.Add(Me.N56L1)
        Me.GroupBox7.Controls.Add(Me.N55L4)
        Me.GroupBox7.Controls.Add(Me.Num75)
        Me.GroupBox7.Controls.Add(Me.Num66)
        Me.GroupBox7.Controls.Add(Me.Num74)
        Me.GroupBox7.Controls.Add(Me.Num57)
        Me.GroupBox7.Controls.Add(Me.N65L1)
        Me.GroupBox7.Controls.Add(Me.N73L1)
        Me.GroupBox7.Controls.Add(Me.Num65)
        Me.GroupBox7.Controls.Add(Me.N64L1)
        Me.GroupBox7.Controls.Add(Me.Num73)
        Me.GroupBox7.Controls.Add(Me.N55L1)
        Me.GroupBox7.Controls.Add(Me.Num64)
        Me.GroupBox7.Controls.Add(Me.Num56)
        Me.GroupBox7.Controls.Add(Me.Num55)
        Me.GroupBox7.Location = New System.Drawing.Point(19, 324)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(140, 148)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.N57L9.Location = New System.Drawing.Point(123, 32)
        Me.N57L9.Name = "N57L9"
        Me.N57L9.Size = New System.Drawing.Size(14, 16)
        Me.N57L9.TabIndex = 1
        Me.N57L9.Text = "9"
        Me.N57L6.Location = New System.Drawing.Point(123, 18)
        Me.N57L6.Name = "N57L6"
        Me.N57L6.Size = New System.Drawing.Size(14, 16)
        Me.N57L6.TabIndex = 1
        Me.N57L6.Text = "6"
        Me.N56L9.Location = New System.Drawing.Point(76, 32)
        Me.N56L9.Name = "N56L9"
        Me.N56L9.Size = New System.Drawing.Size(14, 16)
        Me.N56L9.TabIndex = 1
        Me.N56L9.Text = "9"
        Me.N56L6.Location = New System.Drawing.Point(76, 18)
        Me.N56L6.Name = "N56L6"
        Me.N56L6.Size = New System.Drawing.Size(14, 16)
        Me.N56L6.TabIndex = 1
        Me.N56L6.Text = "6"
        Me.N57L3.Location = New System.Drawing.Point(123, 4)
        Me.N57L3.Name = "N57L3"
        Me.N57L3.Size = New System.Drawing.Size(14, 16)
        Me.N57L3.TabIndex = 1
        Me.N57L3.Text = "3"
        Me.N66L9.Location = New System.Drawing.Point(123, 81)
        Me.N66L9.Name = "N66L9"
        Me.N66L9.Size = New System.Drawing.Size(14, 16)
        Me.N66L9.TabIndex = 1
        Me.N66L9.Text = "9"
        Me.N65L9.Location = New System.Drawing.Point(76, 81)
        Me.N65L9.Name = "N65L9"
        Me.N65L9.Size = New System.Drawing.Size(14, 16)
        Me.N65L9.TabIndex = 1
        Me.N65L9.Text = "9"
        Me.N75L9.Location = New System.Drawing.Point(123, 129)
        Me.N75L9.Name = "N75L9"
        Me.N75L9.Size = New System.Drawing.Size(14, 16)
        Me.N75L9.TabIndex = 1
        Me.N75L9.Text = "9"
        Me.N74L9.Location = New System.Drawing.Point(76, 128)
        Me.N74L9.Name = "N74L9"
        Me.N74L9.Size = New System.Drawing.Size(14, 16)
        Me.N74L9.TabIndex = 1
        Me.N74L9.Text = "9"
        Me.Label02.BackColor = System.Drawing.Color.Red
        Me.Label02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label02.Font = New System.Drawing.Font("Yu Gothic UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label02.Location = New System.Drawing.Point(120, 600)
        Me.Label02.Name = "Label02"
    End Sub

End Class
