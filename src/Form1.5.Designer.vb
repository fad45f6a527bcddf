Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form1))
        Button7.Text = "保存"
        Button7.UseVisualStyleBackColor = False
        Button8.Image = My.Resources.Resources.kamera
        Button8.Location = New Drawing.Point(62, 561)
        Button8.Name = "Button8"
        Button8.Size = New Drawing.Size(38, 25)
        Button8.TabIndex = 34
        Button8.UseVisualStyleBackColor = True
        Button9.Image = My.Resources.Resources.undo
        Button9.Location = New Drawing.Point(358, 473)
        Button9.Name = "Button9"
        Button9.Size = New Drawing.Size(24, 23)
        Button9.TabIndex = 35
        Button9.UseVisualStyleBackColor = True
        PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), Drawing.Image)
        PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), Drawing.Image)
        PictureBox1.Location = New Drawing.Point(117, 561)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Drawing.Size(28, 28)
        PictureBox1.TabIndex = 36
        PictureBox1.TabStop = False
        PictureBox1.Visible = False
        PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), Drawing.Image)
        PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), Drawing.Image)
        PictureBox2.Location = New Drawing.Point(148, 561)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Drawing.Size(28, 28)
        PictureBox2.TabIndex = 37
        PictureBox2.TabStop = False
        PictureBox2.Visible = False
        PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), Drawing.Image)
        PictureBox3.InitialImage = CType(resources.GetObject("PictureBox3.InitialImage"), Drawing.Image)
        PictureBox3.Location = New Drawing.Point(179, 561)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Drawing.Size(28, 28)
        PictureBox3.TabIndex = 38
        PictureBox3.TabStop = False
        PictureBox3.Visible = False
        PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), Drawing.Image)
        PictureBox4.InitialImage = CType(resources.GetObject("PictureBox4.InitialImage"), Drawing.Image)
        PictureBox4.Location = New Drawing.Point(210, 561)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New Drawing.Size(28, 28)
        PictureBox4.TabIndex = 39
        PictureBox4.TabStop = False
        PictureBox4.Visible = False
        PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), Drawing.Image)
        PictureBox5.InitialImage = CType(resources.GetObject("PictureBox5.InitialImage"), Drawing.Image)
        PictureBox5.Location = New Drawing.Point(241, 561)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New Drawing.Size(28, 28)
        PictureBox5.TabIndex = 40
        PictureBox5.TabStop = False
        PictureBox5.Visible = False
        PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), Drawing.Image)
        PictureBox6.InitialImage = CType(resources.GetObject("PictureBox6.InitialImage"), Drawing.Image)
        PictureBox6.Location = New Drawing.Point(272, 561)
        PictureBox6.Name = "PictureBox6"
        PictureBox6.Size = New Drawing.Size(28, 28)
        PictureBox6.TabIndex = 41
        PictureBox6.TabStop = False
        PictureBox6.Visible = False
        PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), Drawing.Image)
        PictureBox7.InitialImage = CType(resources.GetObject("PictureBox7.InitialImage"), Drawing.Image)
        PictureBox7.Location = New Drawing.Point(303, 561)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New Drawing.Size(28, 28)
        PictureBox7.TabIndex = 42
        PictureBox7.TabStop = False
        PictureBox7.Visible = False
        PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), Drawing.Image)
        PictureBox8.InitialImage = CType(resources.GetObject("PictureBox8.InitialImage"), Drawing.Image)
        PictureBox8.Location = New Drawing.Point(334, 561)
        PictureBox8.Name = "PictureBox8"
        PictureBox8.Size = New Drawing.Size(28, 28)
        PictureBox8.TabIndex = 43
        PictureBox8.TabStop = False
        PictureBox8.Visible = False
        PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), Drawing.Image)
        PictureBox9.InitialImage = CType(resources.GetObject("PictureBox9.InitialImage"), Drawing.Image)
        PictureBox9.Location = New Drawing.Point(365, 561)
        PictureBox9.Name = "PictureBox9"
        PictureBox9.Size = New Drawing.Size(28, 28)
        PictureBox9.TabIndex = 44
        PictureBox9.TabStop = False
        PictureBox9.Visible = False
        PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), Drawing.Image)
        PictureBox10.InitialImage = CType(resources.GetObject("PictureBox10.InitialImage"), Drawing.Image)
        PictureBox10.Location = New Drawing.Point(396, 561)
        PictureBox10.Name = "PictureBox10"
        PictureBox10.Size = New Drawing.Size(28, 28)
        PictureBox10.TabIndex = 45
        PictureBox10.TabStop = False
        PictureBox10.Visible = False
        Button10.BackColor = Drawing.Color.Yellow
        Button10.Location = New Drawing.Point(388, 474)
        Button10.Name = "Button10"
        Button10.Size = New Drawing.Size(51, 21)
        Button10.TabIndex = 46
        Button10.Text = "リセット"
        Button10.UseVisualStyleBackColor = False
        Button11.Location = New Drawing.Point(265, 475)
        Button11.Name = "Button11"
        Button11.Size = New Drawing.Size(87, 23)
        Button11.TabIndex = 47
        Button11.Text = "ClearAllColor"
        Button11.UseVisualStyleBackColor = True
        Button12.BackColor = Drawing.Color.Cyan
        Button12.Location = New Drawing.Point(33, 606)
        Button12.Name = "Button12"
        Button12.Size = New Drawing.Size(85, 23)
        Button12.TabIndex = 48
        Button12.Text = "チェック NKP"
        Button12.UseVisualStyleBackColor = False
        Button13.BackColor = Drawing.Color.SpringGreen
        Button13.Location = New Drawing.Point(128, 606)
        Button13.Name = "Button13"
        Button13.Size = New Drawing.Size(85, 23)
        Button13.TabIndex = 49
        Button13.Text = "チェック NKT"
        Button13.UseVisualStyleBackColor = False
        Button14.BackColor = Drawing.Color.Yellow
        Button14.Location = New Drawing.Point(223, 606)
        Button14.Name = "Button14"
        Button14.Size = New Drawing.Size(78, 23)
        Button14.TabIndex = 50
        Button14.Text = "チェックNKQ"
        Button14.UseVisualStyleBackColor = False
        Button15.BackColor = Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Button15.Location = New Drawing.Point(334, 606)
        Button15.Name = "Button15"
        Button15.Size = New Drawing.Size(65, 23)
        Button15.TabIndex = 51
        Button15.Text = "チェック S"
        Button15.UseVisualStyleBackColor = False
        Button16.Location = New Drawing.Point(167, 475)
        Button16.Name = "Button16"
        Button16.Size = New Drawing.Size(92, 23)
        Button16.TabIndex = 52
        Button16.Text = "ClearAllMemo"
        Button16.UseVisualStyleBackColor = True
        AutoScaleDimensions = New Drawing.SizeF(7.0!, 15.0!)
        AutoScaleMode = Windows.Forms.AutoScaleMode.Font
        ClientSize = New Drawing.Size(464, 643)
        Controls.Add(Button16)
        Controls.Add(Button15)
        Controls.Add(Button14)
        Controls.Add(Button13)
        Controls.Add(Button12)
        Controls.Add(Button11)
        Controls.Add(Button10)
        Controls.Add(PictureBox10)
        Controls.Add(PictureBox9)
        Controls.Add(PictureBox8)
        Controls.Add(PictureBox7)
        Controls.Add(PictureBox6)
        Controls.Add(PictureBox5)
        Controls.Add(PictureBox4)
        Controls.Add(PictureBox3)
        Controls.Add(PictureBox2)
        Controls.Add(PictureBox1)
        Controls.Add(Button9)
        Controls.Add(Button8)
        Controls.Add(Button7)
        Controls.Add(Button6)
        Controls.Add(Button5)
        Controls.Add(Label11)
        Controls.Add(Label2)
        Controls.Add(Button4)
        Controls.Add(Label10)
        Controls.Add(Label9)
        Controls.Add(Label8)
        Controls.Add(Label7)
        Controls.Add(Label6)
        Controls.Add(Label5)
        Controls.Add(Label4)
        Controls.Add(Label3)
        Controls.Add(Label1)
        Controls.Add(Button3)
        Controls.Add(Button2)
        Controls.Add(labelMondai)
        Controls.Add(Button1)
        Controls.Add(GroupBox3)
        Controls.Add(GroupBox2)
        Controls.Add(GroupBox7)
        Controls.Add(GroupBox9)
        Controls.Add(GroupBox5)
        Controls.Add(GroupBox8)
        Controls.Add(GroupBox6)
        Controls.Add(GroupBox4)
        Controls.Add(GroupBox1)
        Font = New Drawing.Font("Yu Gothic UI", 9.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point)
        Icon = CType(resources.GetObject("$this.Icon"), Drawing.Icon)
        Name = "Form1"
        Text = "数独"
        GroupBox1.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        GroupBox3.ResumeLayout(False)
        GroupBox4.ResumeLayout(False)
        GroupBox5.ResumeLayout(False)
        GroupBox6.ResumeLayout(False)
        GroupBox7.ResumeLayout(False)
        GroupBox8.ResumeLayout(False)
        GroupBox9.ResumeLayout(False)
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox4, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox5, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox6, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox7, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox8, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox9, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox10, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()

    End Sub

End Class
