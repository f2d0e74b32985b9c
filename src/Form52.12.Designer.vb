Partial Class Form52
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form52))
        Me.RichTextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox31.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox31.Name = "RichTextBox31"
        resources.ApplyResources(Me.Label730, "Label730")
        Me.Label730.ForeColor = System.Drawing.Color.Black
        Me.Label730.Name = "Label730"
        resources.ApplyResources(Me.Label714, "Label714")
        Me.Label714.ForeColor = System.Drawing.Color.Black
        Me.Label714.Name = "Label714"
        resources.ApplyResources(Me.Label729, "Label729")
        Me.Label729.ForeColor = System.Drawing.Color.Black
        Me.Label729.Name = "Label729"
        resources.ApplyResources(Me.NumericUpDown103, "NumericUpDown103")
        Me.NumericUpDown103.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown103.Name = "NumericUpDown103"
        resources.ApplyResources(Me.NumericUpDown102, "NumericUpDown102")
        Me.NumericUpDown102.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown102.Name = "NumericUpDown102"
        resources.ApplyResources(Me.DateTimePicker5, "DateTimePicker5")
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.TabPage6.Controls.Add(Me.Button8)
        Me.TabPage6.Controls.Add(Me.Button44)
        Me.TabPage6.Controls.Add(Me.Button29)
        Me.TabPage6.Controls.Add(Me.Button28)
        Me.TabPage6.Controls.Add(Me.Button19)
        Me.TabPage6.Controls.Add(Me.Label727)
        Me.TabPage6.Controls.Add(Me.ComboBox2)
        Me.TabPage6.Controls.Add(Me.Label726)
        Me.TabPage6.Controls.Add(Me.DateTimePicker4)
        Me.TabPage6.Controls.Add(Me.Label725)
        Me.TabPage6.Controls.Add(Me.Label723)
        Me.TabPage6.Controls.Add(Me.RichTextBox28)
        Me.TabPage6.Controls.Add(Me.Label724)
        Me.TabPage6.Controls.Add(Me.ComboBox1)
        Me.TabPage6.Controls.Add(Me.Button16)
        Me.TabPage6.Controls.Add(Me.Button15)
        Me.TabPage6.Controls.Add(Me.RichTextBox27)
        Me.TabPage6.Controls.Add(Me.PictureBox8)
        Me.TabPage6.Controls.Add(Me.Label244)
        Me.TabPage6.Controls.Add(Me.Label245)
        Me.TabPage6.Controls.Add(Me.NumericUpDown16)
        Me.TabPage6.Controls.Add(Me.NumericUpDown17)
        Me.TabPage6.Controls.Add(Me.DateTimePicker3)
        Me.TabPage6.Controls.Add(Me.Button6)
        Me.TabPage6.Controls.Add(Me.PictureBox9)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button44, "Button44")
        Me.Button44.Name = "Button44"
        Me.Button44.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button29, "Button29")
        Me.Button29.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button29.Name = "Button29"
        Me.Button29.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button28, "Button28")
        Me.Button28.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button28.Name = "Button28"
        Me.Button28.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button19, "Button19")
        Me.Button19.Name = "Button19"
        Me.Button19.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label727, "Label727")
        Me.Label727.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label727.Name = "Label727"
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3")})
        Me.ComboBox2.Name = "ComboBox2"
        resources.ApplyResources(Me.Label726, "Label726")
        Me.Label726.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label726.Name = "Label726"
        resources.ApplyResources(Me.DateTimePicker4, "DateTimePicker4")
        Me.DateTimePicker4.Name = "DateTimePicker4"
        resources.ApplyResources(Me.Label725, "Label725")
        Me.Label725.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label725.Name = "Label725"
        resources.ApplyResources(Me.Label723, "Label723")
        Me.Label723.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label723.Name = "Label723"
        Me.RichTextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox28, "RichTextBox28")
        Me.RichTextBox28.Name = "RichTextBox28"
        resources.ApplyResources(Me.Label724, "Label724")
        Me.Label724.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label724.Name = "Label724"
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2")})
        Me.ComboBox1.Name = "ComboBox1"
        resources.ApplyResources(Me.Button16, "Button16")
        Me.Button16.Name = "Button16"
        Me.Button16.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button15, "Button15")
        Me.Button15.Name = "Button15"
        Me.Button15.UseVisualStyleBackColor = True
        Me.RichTextBox27.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.RichTextBox27, "RichTextBox27")
        Me.RichTextBox27.Name = "RichTextBox27"
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        resources.ApplyResources(Me.Label244, "Label244")
        Me.Label244.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label244.Name = "Label244"
        resources.ApplyResources(Me.Label245, "Label245")
        Me.Label245.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label245.Name = "Label245"
        resources.ApplyResources(Me.NumericUpDown16, "NumericUpDown16")
        Me.NumericUpDown16.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown16.Name = "NumericUpDown16"
        resources.ApplyResources(Me.NumericUpDown17, "NumericUpDown17")
        Me.NumericUpDown17.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown17.Name = "NumericUpDown17"
        resources.ApplyResources(Me.DateTimePicker3, "DateTimePicker3")
        Me.DateTimePicker3.Name = "DateTimePicker3"
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.Color.DarkOrchid
        Me.Label128.Name = "Label128"
        resources.ApplyResources(Me.sums, "sums")
        Me.sums.Name = "sums"
        resources.ApplyResources(Me.labs2, "labs2")
        Me.labs2.Name = "labs2"
        resources.ApplyResources(Me.labs, "labs")
        Me.labs.Name = "labs"
        resources.ApplyResources(Me.Medications, "Medications")
        Me.Medications.Name = "Medications"
        resources.ApplyResources(Me.mocks, "mocks")
        Me.mocks.Name = "mocks"
        resources.ApplyResources(Me.ultrasound, "ultrasound")
        Me.ultrasound.Name = "ultrasound"
        resources.ApplyResources(Me.general, "general")
        Me.general.Name = "general"
        resources.ApplyResources(Me.hormones, "hormones")
        Me.hormones.Name = "hormones"
        Me.DateTimePicker6.CalendarForeColor = System.Drawing.Color.DarkBlue
        resources.ApplyResources(Me.DateTimePicker6, "DateTimePicker6")
        Me.DateTimePicker6.Name = "DateTimePicker6"
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.posts, "posts")
        Me.posts.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.posts.Name = "posts"
        resources.ApplyResources(Me.pre, "pre")
        Me.pre.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.pre.Name = "pre"
        Me.GroupBox5.Controls.Add(Me.RadioButton2)
        Me.GroupBox5.Controls.Add(Me.RadioButton1)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label114.Name = "Label114"
        resources.ApplyResources(Me.PictureBox80, "PictureBox80")
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.TabStop = False
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label131.Name = "Label131"
        Me.GroupBox13.Controls.Add(Me.TabControl1)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        Me.GroupBox14.Controls.Add(Me.PictureBox5)
        Me.GroupBox14.Controls.Add(Me.pre)
        Me.GroupBox14.Controls.Add(Me.sums)
        Me.GroupBox14.Controls.Add(Me.hormones)
        Me.GroupBox14.Controls.Add(Me.labs2)
        Me.GroupBox14.Controls.Add(Me.general)
        Me.GroupBox14.Controls.Add(Me.labs)
        Me.GroupBox14.Controls.Add(Me.ultrasound)
        Me.GroupBox14.Controls.Add(Me.Medications)
        Me.GroupBox14.Controls.Add(Me.mocks)
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        Me.GroupBox15.Controls.Add(Me.PictureBox6)
        Me.GroupBox15.Controls.Add(Me.posts)
        Me.GroupBox15.Controls.Add(Me.Pictures)
        Me.GroupBox15.Controls.Add(Me.protocols)
        Me.GroupBox15.Controls.Add(Me.customs)
        Me.GroupBox15.Controls.Add(Me.savename)
        Me.GroupBox15.Controls.Add(Me.savecn)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        resources.ApplyResources(Me.Pictures, "Pictures")
        Me.Pictures.Name = "Pictures"
        resources.ApplyResources(Me.protocols, "protocols")
        Me.protocols.Name = "protocols"
        resources.ApplyResources(Me.customs, "customs")
        Me.customs.Name = "customs"
        resources.ApplyResources(Me.savename, "savename")
        Me.savename.Name = "savename"
        resources.ApplyResources(Me.savecn, "savecn")
        Me.savecn.Name = "savecn"
        Me.cycles.Controls.Add(Me.PictureBox7)
        Me.cycles.Controls.Add(Me.Label131)
        Me.cycles.Controls.Add(Me.NumericUpDown101)
        Me.cycles.Controls.Add(Me.NumericUpDown100)
        Me.cycles.ForeColor = System.Drawing.SystemColors.ActiveCaption
        resources.ApplyResources(Me.cycles, "cycles")
        Me.cycles.Name = "cycles"
        Me.cycles.TabStop = False
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        resources.ApplyResources(Me.NumericUpDown101, "NumericUpDown101")
        Me.NumericUpDown101.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown101.Name = "NumericUpDown101"
        resources.ApplyResources(Me.NumericUpDown100, "NumericUpDown100")
        Me.NumericUpDown100.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDown100.Name = "NumericUpDown100"
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button13.Name = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        Me.Timer1.Interval = 5000
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label127.Name = "Label127"
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label130.Name = "Label130"
        resources.ApplyResources(Me.PictureBox13, "PictureBox13")
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.TabStop = False
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.Name = "Label143"
        Me.GroupBox17.Controls.Add(Me.Label128)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.ForeColor = System.Drawing.Color.Indigo
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        resources.ApplyResources(Me.Button21, "Button21")
        Me.Button21.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button21.Name = "Button21"
        Me.Button21.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button22, "Button22")
        Me.Button22.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button22.Name = "Button22"
        Me.Button22.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button23, "Button23")
        Me.Button23.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button23.Name = "Button23"
        Me.Button23.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button24, "Button24")
        Me.Button24.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button24.Name = "Button24"
        Me.Button24.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.PictureBox14, "PictureBox14")
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.TabStop = False
        Me.GroupBox21.Controls.Add(Me.cycleno)
        Me.GroupBox21.Controls.Add(Me.Button54)
        Me.GroupBox21.Controls.Add(Me.Button53)
        Me.GroupBox21.Controls.Add(Me.Label127)
        Me.GroupBox21.Controls.Add(Me.DateTimePicker6)
        Me.GroupBox21.Controls.Add(Me.Label130)
        Me.GroupBox21.Controls.Add(Me.CheckBox2)
        Me.GroupBox21.Controls.Add(Me.Label114)
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        resources.ApplyResources(Me.cycleno, "cycleno")
        Me.cycleno.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cycleno.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.cycleno.Name = "cycleno"
        resources.ApplyResources(Me.Button54, "Button54")
        Me.Button54.Name = "Button54"
        Me.Button54.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button53, "Button53")
        Me.Button53.Name = "Button53"
        Me.Button53.Tag = "1"
        Me.Button53.UseVisualStyleBackColor = True
        Me.Timer2.Interval = 59600
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        Me.OpenFileDialog3.FileName = "OpenFileDialog3"
        Me.OpenFileDialog4.FileName = "OpenFileDialog4"
        Me.OpenFileDialog5.FileName = "OpenFileDialog5"
        resources.ApplyResources(Me.Button51, "Button51")
        Me.Button51.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button51.Name = "Button51"
        Me.Button51.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button52, "Button52")
        Me.Button52.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button52.Name = "Button52"
        Me.Button52.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ctag, "Ctag")
        Me.Ctag.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Ctag.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.Ctag.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ctag.Name = "Ctag"
        Me.Ctag.Tag = "1"
        Me.Ctag.Value = New Decimal(New Integer() {2, 0, 0, 0})
        resources.ApplyResources(Me.Ctag2, "Ctag2")
        Me.Ctag2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Ctag2.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.Ctag2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Ctag2.Name = "Ctag2"
        Me.Ctag2.Tag = "1"
        Me.Ctag2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Timer3.Interval = 500
        resources.ApplyResources(Me.Label824, "Label824")
        Me.Label824.Name = "Label824"
        resources.ApplyResources(Me.Label825, "Label825")
        Me.Label825.Name = "Label825"
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label825)
        Me.Controls.Add(Me.Label824)
        Me.Controls.Add(Me.Ctag2)
        Me.Controls.Add(Me.Ctag)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.cycles)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Form52"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown107, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown109, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown111, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown113, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.clen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ulen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.none, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.LP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.post, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mids, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uterus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.retro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ante, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.PictureBox152, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PictureBox154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox159, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.NumericUpDown84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.cycle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HCG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HMG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GAN1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GA1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox160, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage23.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.NumericUpDown114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown130, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.NumericUpDown178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        CType(Me.NumericUpDown161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage24.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.NumericUpDown198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown237, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown126, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage25.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        CType(Me.gray, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.green, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.red, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.cycles.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.Ctag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ctag2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
