Partial Class Form52
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form52))
        resources.ApplyResources(Me.RichTextBox12, "RichTextBox12")
        Me.RichTextBox12.Name = "RichTextBox12"
        resources.ApplyResources(Me.NumericUpDown74, "NumericUpDown74")
        Me.NumericUpDown74.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown74.Name = "NumericUpDown74"
        resources.ApplyResources(Me.NumericUpDown75, "NumericUpDown75")
        Me.NumericUpDown75.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown75.Name = "NumericUpDown75"
        resources.ApplyResources(Me.RadioButton22, "RadioButton22")
        Me.RadioButton22.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RichTextBox13, "RichTextBox13")
        Me.RichTextBox13.Name = "RichTextBox13"
        resources.ApplyResources(Me.NumericUpDown76, "NumericUpDown76")
        Me.NumericUpDown76.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown76.Name = "NumericUpDown76"
        resources.ApplyResources(Me.NumericUpDown77, "NumericUpDown77")
        Me.NumericUpDown77.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown77.Name = "NumericUpDown77"
        resources.ApplyResources(Me.RichTextBox14, "RichTextBox14")
        Me.RichTextBox14.Name = "RichTextBox14"
        resources.ApplyResources(Me.NumericUpDown78, "NumericUpDown78")
        Me.NumericUpDown78.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown78.Name = "NumericUpDown78"
        resources.ApplyResources(Me.NumericUpDown79, "NumericUpDown79")
        Me.NumericUpDown79.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown79.Name = "NumericUpDown79"
        resources.ApplyResources(Me.RichTextBox15, "RichTextBox15")
        Me.RichTextBox15.Name = "RichTextBox15"
        resources.ApplyResources(Me.NumericUpDown80, "NumericUpDown80")
        Me.NumericUpDown80.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown80.Name = "NumericUpDown80"
        resources.ApplyResources(Me.NumericUpDown81, "NumericUpDown81")
        Me.NumericUpDown81.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown81.Name = "NumericUpDown81"
        resources.ApplyResources(Me.RichTextBox16, "RichTextBox16")
        Me.RichTextBox16.Name = "RichTextBox16"
        resources.ApplyResources(Me.NumericUpDown82, "NumericUpDown82")
        Me.NumericUpDown82.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown82.Name = "NumericUpDown82"
        resources.ApplyResources(Me.NumericUpDown83, "NumericUpDown83")
        Me.NumericUpDown83.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown83.Name = "NumericUpDown83"
        resources.ApplyResources(Me.RadioButton23, "RadioButton23")
        Me.RadioButton23.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RichTextBox5, "RichTextBox5")
        Me.RichTextBox5.Name = "RichTextBox5"
        resources.ApplyResources(Me.NumericUpDown55, "NumericUpDown55")
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        resources.ApplyResources(Me.NumericUpDown56, "NumericUpDown56")
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        resources.ApplyResources(Me.RichTextBox6, "RichTextBox6")
        Me.RichTextBox6.Name = "RichTextBox6"
        resources.ApplyResources(Me.NumericUpDown59, "NumericUpDown59")
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        resources.ApplyResources(Me.NumericUpDown60, "NumericUpDown60")
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        resources.ApplyResources(Me.RichTextBox7, "RichTextBox7")
        Me.RichTextBox7.Name = "RichTextBox7"
        resources.ApplyResources(Me.NumericUpDown63, "NumericUpDown63")
        Me.NumericUpDown63.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        resources.ApplyResources(Me.NumericUpDown64, "NumericUpDown64")
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        resources.ApplyResources(Me.RichTextBox8, "RichTextBox8")
        Me.RichTextBox8.Name = "RichTextBox8"
        resources.ApplyResources(Me.NumericUpDown66, "NumericUpDown66")
        Me.NumericUpDown66.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown66.Name = "NumericUpDown66"
        resources.ApplyResources(Me.NumericUpDown67, "NumericUpDown67")
        Me.NumericUpDown67.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown67.Name = "NumericUpDown67"
        resources.ApplyResources(Me.RadioButton21, "RadioButton21")
        Me.RadioButton21.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RichTextBox3, "RichTextBox3")
        Me.RichTextBox3.Name = "RichTextBox3"
        resources.ApplyResources(Me.NumericUpDown47, "NumericUpDown47")
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        resources.ApplyResources(Me.NumericUpDown48, "NumericUpDown48")
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label149.Name = "Label149"
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label152.Name = "Label152"
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label180.Name = "Label180"
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.ForeColor = System.Drawing.Color.Tomato
        Me.Label181.Name = "Label181"
        resources.ApplyResources(Me.RichTextBox4, "RichTextBox4")
        Me.RichTextBox4.Name = "RichTextBox4"
        resources.ApplyResources(Me.NumericUpDown51, "NumericUpDown51")
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        resources.ApplyResources(Me.NumericUpDown52, "NumericUpDown52")
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        resources.ApplyResources(Me.Label182, "Label182")
        Me.Label182.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label182.Name = "Label182"
        resources.ApplyResources(Me.Label183, "Label183")
        Me.Label183.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label183.Name = "Label183"
        resources.ApplyResources(Me.Label184, "Label184")
        Me.Label184.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label184.Name = "Label184"
        resources.ApplyResources(Me.Label185, "Label185")
        Me.Label185.ForeColor = System.Drawing.Color.Tomato
        Me.Label185.Name = "Label185"
        resources.ApplyResources(Me.RichTextBox2, "RichTextBox2")
        Me.RichTextBox2.Name = "RichTextBox2"
        resources.ApplyResources(Me.NumericUpDown45, "NumericUpDown45")
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        resources.ApplyResources(Me.NumericUpDown46, "NumericUpDown46")
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label139.Name = "Label139"
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label141.Name = "Label141"
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label145.Name = "Label145"
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.Color.Tomato
        Me.Label147.Name = "Label147"
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.Name = "RichTextBox1"
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label137.Name = "Label137"
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label136.Name = "Label136"
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label135.Name = "Label135"
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.Tomato
        Me.Label133.Name = "Label133"
        resources.ApplyResources(Me.RadioButton7, "RadioButton7")
        Me.RadioButton7.Checked = True
        Me.RadioButton7.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.GroupBox7)
        Me.GroupBox9.Controls.Add(Me.GroupBox6)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button12)
        Me.GroupBox7.Controls.Add(Me.Label205)
        Me.GroupBox7.Controls.Add(Me.CheckBox4)
        Me.GroupBox7.Controls.Add(Me.Label206)
        Me.GroupBox7.Controls.Add(Me.CheckBox5)
        Me.GroupBox7.Controls.Add(Me.PictureBox4)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Button12
        '
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Name = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label205
        '
        resources.ApplyResources(Me.Label205, "Label205")
        Me.Label205.ForeColor = System.Drawing.Color.Black
        Me.Label205.Name = "Label205"
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.ForeColor = System.Drawing.Color.Chocolate
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label206
        '
        resources.ApplyResources(Me.Label206, "Label206")
        Me.Label206.ForeColor = System.Drawing.Color.Black
        Me.Label206.Name = "Label206"
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.ForeColor = System.Drawing.Color.Chocolate
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label201)
        Me.GroupBox6.Controls.Add(Me.RadioButton4)
        Me.GroupBox6.Controls.Add(Me.Label202)
        Me.GroupBox6.Controls.Add(Me.RadioButton3)
        Me.GroupBox6.Controls.Add(Me.Label203)
        Me.GroupBox6.Controls.Add(Me.Label204)
        Me.GroupBox6.Controls.Add(Me.RadioButton5)
        Me.GroupBox6.Controls.Add(Me.RadioButton6)
        Me.GroupBox6.Controls.Add(Me.PictureBox3)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Label201
        '
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.ForeColor = System.Drawing.Color.Black
        Me.Label201.Name = "Label201"
        '
        'RadioButton4
        '
        resources.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label202
        '
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.ForeColor = System.Drawing.Color.Black
        Me.Label202.Name = "Label202"
        '
        'RadioButton3
        '
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Label203
        '
        resources.ApplyResources(Me.Label203, "Label203")
        Me.Label203.ForeColor = System.Drawing.Color.Black
        Me.Label203.Name = "Label203"
        '
        'Label204
        '
        resources.ApplyResources(Me.Label204, "Label204")
        Me.Label204.ForeColor = System.Drawing.Color.Black
        Me.Label204.Name = "Label204"
        '
        'RadioButton5
        '
        resources.ApplyResources(Me.RadioButton5, "RadioButton5")
        Me.RadioButton5.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        resources.ApplyResources(Me.RadioButton6, "RadioButton6")
        Me.RadioButton6.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button32)
        Me.TabPage5.Controls.Add(Me.GAD28)
        Me.TabPage5.Controls.Add(Me.GAD27)
        Me.TabPage5.Controls.Add(Me.Button17)
        Me.TabPage5.Controls.Add(Me.cycle)
        Me.TabPage5.Controls.Add(Me.GAD26)
        Me.TabPage5.Controls.Add(Me.GAD25)
        Me.TabPage5.Controls.Add(Me.GAD24)
        Me.TabPage5.Controls.Add(Me.GAD9)
        Me.TabPage5.Controls.Add(Me.GAD23)
        Me.TabPage5.Controls.Add(Me.GAD22)
        Me.TabPage5.Controls.Add(Me.GAD21)
        Me.TabPage5.Controls.Add(Me.GAD20)
        Me.TabPage5.Controls.Add(Me.GAD19)
        Me.TabPage5.Controls.Add(Me.GAD18)
        Me.TabPage5.Controls.Add(Me.GAD17)
        Me.TabPage5.Controls.Add(Me.GAD16)
        Me.TabPage5.Controls.Add(Me.GAD15)
        Me.TabPage5.Controls.Add(Me.GAD14)
        Me.TabPage5.Controls.Add(Me.GAD13)
        Me.TabPage5.Controls.Add(Me.GAD12)
        Me.TabPage5.Controls.Add(Me.GAD11)
        Me.TabPage5.Controls.Add(Me.GAD10)
        Me.TabPage5.Controls.Add(Me.GAD8)
        Me.TabPage5.Controls.Add(Me.GAD7)
        Me.TabPage5.Controls.Add(Me.GAD6)
        Me.TabPage5.Controls.Add(Me.GAD5)
        Me.TabPage5.Controls.Add(Me.GAD4)
        Me.TabPage5.Controls.Add(Me.GAD3)
        Me.TabPage5.Controls.Add(Me.GAD2)
        Me.TabPage5.Controls.Add(Me.GAD1)
        Me.TabPage5.Controls.Add(Me.GAND28)
        Me.TabPage5.Controls.Add(Me.GAND27)
        Me.TabPage5.Controls.Add(Me.GAND26)
        Me.TabPage5.Controls.Add(Me.GAND25)
        Me.TabPage5.Controls.Add(Me.GAND24)
        Me.TabPage5.Controls.Add(Me.GAND23)
        Me.TabPage5.Controls.Add(Me.GAND22)
        Me.TabPage5.Controls.Add(Me.GAND21)
        Me.TabPage5.Controls.Add(Me.GAND20)
        Me.TabPage5.Controls.Add(Me.GAND19)
        Me.TabPage5.Controls.Add(Me.GAND18)
        Me.TabPage5.Controls.Add(Me.GAND17)
        Me.TabPage5.Controls.Add(Me.GAND16)
        Me.TabPage5.Controls.Add(Me.GAND15)
        Me.TabPage5.Controls.Add(Me.GAND14)
        Me.TabPage5.Controls.Add(Me.GAND13)
        Me.TabPage5.Controls.Add(Me.GAND12)
        Me.TabPage5.Controls.Add(Me.GAND11)
        Me.TabPage5.Controls.Add(Me.GAND10)
        Me.TabPage5.Controls.Add(Me.GAND9)
        Me.TabPage5.Controls.Add(Me.GAND8)
        Me.TabPage5.Controls.Add(Me.GAND7)
        Me.TabPage5.Controls.Add(Me.GAND6)
        Me.TabPage5.Controls.Add(Me.GAND5)
        Me.TabPage5.Controls.Add(Me.GAND4)
        Me.TabPage5.Controls.Add(Me.GAND3)
        Me.TabPage5.Controls.Add(Me.GAND2)
        Me.TabPage5.Controls.Add(Me.GAND1)
        Me.TabPage5.Controls.Add(Me.PictureBox166)
        Me.TabPage5.Controls.Add(Me.HMGD28)
        Me.TabPage5.Controls.Add(Me.HMGD27)
        Me.TabPage5.Controls.Add(Me.HMGD26)
        Me.TabPage5.Controls.Add(Me.HMGD25)
        Me.TabPage5.Controls.Add(Me.HMGD24)
        Me.TabPage5.Controls.Add(Me.HMGD23)
        Me.TabPage5.Controls.Add(Me.HMGD22)
        Me.TabPage5.Controls.Add(Me.HMGD21)
        Me.TabPage5.Controls.Add(Me.HMGD20)
        Me.TabPage5.Controls.Add(Me.HMGD19)
        Me.TabPage5.Controls.Add(Me.HMGD18)
        Me.TabPage5.Controls.Add(Me.HMGD17)
        Me.TabPage5.Controls.Add(Me.HMGD16)
        Me.TabPage5.Controls.Add(Me.HMGD15)
        Me.TabPage5.Controls.Add(Me.HMGD14)
        Me.TabPage5.Controls.Add(Me.HMGD13)
        Me.TabPage5.Controls.Add(Me.HMGD12)
        Me.TabPage5.Controls.Add(Me.HMGD11)
        Me.TabPage5.Controls.Add(Me.HMGD10)
        Me.TabPage5.Controls.Add(Me.HMGD9)
        Me.TabPage5.Controls.Add(Me.HMGD8)
        Me.TabPage5.Controls.Add(Me.HMGD7)
        Me.TabPage5.Controls.Add(Me.HMGD6)
        Me.TabPage5.Controls.Add(Me.HMGD5)
        Me.TabPage5.Controls.Add(Me.HMGD4)
        Me.TabPage5.Controls.Add(Me.HMGD3)
        Me.TabPage5.Controls.Add(Me.HMGD2)
        Me.TabPage5.Controls.Add(Me.HMGD1)
        Me.TabPage5.Controls.Add(Me.PictureBox165)
        Me.TabPage5.Controls.Add(Me.FSHD28)
        Me.TabPage5.Controls.Add(Me.FSHD27)
        Me.TabPage5.Controls.Add(Me.FSHD26)
        Me.TabPage5.Controls.Add(Me.FSHD25)
        Me.TabPage5.Controls.Add(Me.FSHD24)
        Me.TabPage5.Controls.Add(Me.FSHD23)
        Me.TabPage5.Controls.Add(Me.FSHD22)
        Me.TabPage5.Controls.Add(Me.FSHD21)
        Me.TabPage5.Controls.Add(Me.FSHD20)
        Me.TabPage5.Controls.Add(Me.FSHD19)
        Me.TabPage5.Controls.Add(Me.FSHD18)
        Me.TabPage5.Controls.Add(Me.FSHD17)
        Me.TabPage5.Controls.Add(Me.FSHD16)
        Me.TabPage5.Controls.Add(Me.FSHD15)
        Me.TabPage5.Controls.Add(Me.FSHD14)
        Me.TabPage5.Controls.Add(Me.FSHD13)
        Me.TabPage5.Controls.Add(Me.FSHD12)
        Me.TabPage5.Controls.Add(Me.FSHD11)
        Me.TabPage5.Controls.Add(Me.FSHD10)
        Me.TabPage5.Controls.Add(Me.FSHD9)
        Me.TabPage5.Controls.Add(Me.FSHD8)
        Me.TabPage5.Controls.Add(Me.FSHD7)
        Me.TabPage5.Controls.Add(Me.FSHD6)
        Me.TabPage5.Controls.Add(Me.FSHD5)
        Me.TabPage5.Controls.Add(Me.FSHD4)
        Me.TabPage5.Controls.Add(Me.FSHD3)
        Me.TabPage5.Controls.Add(Me.FSHD2)
        Me.TabPage5.Controls.Add(Me.FSHD1)
        Me.TabPage5.Controls.Add(Me.HCGD28)
        Me.TabPage5.Controls.Add(Me.HCGD27)
        Me.TabPage5.Controls.Add(Me.HCGD26)
        Me.TabPage5.Controls.Add(Me.HCGD25)
        Me.TabPage5.Controls.Add(Me.HCGD24)
        Me.TabPage5.Controls.Add(Me.HCGD23)
        Me.TabPage5.Controls.Add(Me.HCGD22)
        Me.TabPage5.Controls.Add(Me.HCGD21)
        Me.TabPage5.Controls.Add(Me.HCGD20)
        Me.TabPage5.Controls.Add(Me.HCGD19)
        Me.TabPage5.Controls.Add(Me.HCGD18)
        Me.TabPage5.Controls.Add(Me.HCGD17)
        Me.TabPage5.Controls.Add(Me.HCGD16)
        Me.TabPage5.Controls.Add(Me.HCGD15)
        Me.TabPage5.Controls.Add(Me.HCGD14)
        Me.TabPage5.Controls.Add(Me.HCGD13)
        Me.TabPage5.Controls.Add(Me.HCGD12)
        Me.TabPage5.Controls.Add(Me.HCGD11)
        Me.TabPage5.Controls.Add(Me.HCGD10)
        Me.TabPage5.Controls.Add(Me.HCGD9)
        Me.TabPage5.Controls.Add(Me.HCGD8)
        Me.TabPage5.Controls.Add(Me.HCGD7)
        Me.TabPage5.Controls.Add(Me.HCGD6)
        Me.TabPage5.Controls.Add(Me.HCGD5)
        Me.TabPage5.Controls.Add(Me.HCGD4)
        Me.TabPage5.Controls.Add(Me.HCGD3)
        Me.TabPage5.Controls.Add(Me.HCGD2)
        Me.TabPage5.Controls.Add(Me.HCGD1)
        Me.TabPage5.Controls.Add(Me.PictureBox164)
        Me.TabPage5.Controls.Add(Me.PictureBox163)
        Me.TabPage5.Controls.Add(Me.PictureBox162)
        Me.TabPage5.Controls.Add(Me.HCG28)
        Me.TabPage5.Controls.Add(Me.HCG27)
        Me.TabPage5.Controls.Add(Me.HCG26)
        Me.TabPage5.Controls.Add(Me.HCG25)
        Me.TabPage5.Controls.Add(Me.HCG24)
        Me.TabPage5.Controls.Add(Me.HCG23)
        Me.TabPage5.Controls.Add(Me.HCG22)
        Me.TabPage5.Controls.Add(Me.HCG21)
        Me.TabPage5.Controls.Add(Me.HCG20)
        Me.TabPage5.Controls.Add(Me.HCG19)
        Me.TabPage5.Controls.Add(Me.HCG18)
        Me.TabPage5.Controls.Add(Me.HCG17)
        Me.TabPage5.Controls.Add(Me.HCG16)
        Me.TabPage5.Controls.Add(Me.HCG15)
        Me.TabPage5.Controls.Add(Me.HCG14)
        Me.TabPage5.Controls.Add(Me.HCG13)
        Me.TabPage5.Controls.Add(Me.HCG12)
        Me.TabPage5.Controls.Add(Me.HCG11)
        Me.TabPage5.Controls.Add(Me.HCG10)
        Me.TabPage5.Controls.Add(Me.HCG9)
        Me.TabPage5.Controls.Add(Me.HCG8)
        Me.TabPage5.Controls.Add(Me.HCG7)
        Me.TabPage5.Controls.Add(Me.HCG6)
        Me.TabPage5.Controls.Add(Me.HCG5)
        Me.TabPage5.Controls.Add(Me.HCG4)
        Me.TabPage5.Controls.Add(Me.HCG3)
        Me.TabPage5.Controls.Add(Me.HCG2)
        Me.TabPage5.Controls.Add(Me.HCG1)
        Me.TabPage5.Controls.Add(Me.FSH28)
        Me.TabPage5.Controls.Add(Me.FSH27)
        Me.TabPage5.Controls.Add(Me.FSH26)
        Me.TabPage5.Controls.Add(Me.FSH25)
        Me.TabPage5.Controls.Add(Me.FSH24)
        Me.TabPage5.Controls.Add(Me.FSH23)
        Me.TabPage5.Controls.Add(Me.FSH22)
        Me.TabPage5.Controls.Add(Me.FSH21)
        Me.TabPage5.Controls.Add(Me.FSH20)
        Me.TabPage5.Controls.Add(Me.FSH19)
        Me.TabPage5.Controls.Add(Me.FSH18)
        Me.TabPage5.Controls.Add(Me.FSH17)
        Me.TabPage5.Controls.Add(Me.FSH16)
        Me.TabPage5.Controls.Add(Me.FSH15)
        Me.TabPage5.Controls.Add(Me.FSH14)
        Me.TabPage5.Controls.Add(Me.FSH13)
        Me.TabPage5.Controls.Add(Me.FSH12)
        Me.TabPage5.Controls.Add(Me.FSH11)
        Me.TabPage5.Controls.Add(Me.FSH10)
        Me.TabPage5.Controls.Add(Me.FSH9)
        Me.TabPage5.Controls.Add(Me.FSH8)
        Me.TabPage5.Controls.Add(Me.FSH7)
        Me.TabPage5.Controls.Add(Me.FSH6)
        Me.TabPage5.Controls.Add(Me.FSH5)
        Me.TabPage5.Controls.Add(Me.FSH4)
        Me.TabPage5.Controls.Add(Me.FSH3)
        Me.TabPage5.Controls.Add(Me.FSH2)
        Me.TabPage5.Controls.Add(Me.FSH1)
        Me.TabPage5.Controls.Add(Me.HMG28)
        Me.TabPage5.Controls.Add(Me.HMG27)
        Me.TabPage5.Controls.Add(Me.HMG26)
        Me.TabPage5.Controls.Add(Me.HMG25)
        Me.TabPage5.Controls.Add(Me.HMG24)
        Me.TabPage5.Controls.Add(Me.HMG23)
        Me.TabPage5.Controls.Add(Me.HMG22)
        Me.TabPage5.Controls.Add(Me.HMG21)
        Me.TabPage5.Controls.Add(Me.HMG20)
        Me.TabPage5.Controls.Add(Me.HMG19)
        Me.TabPage5.Controls.Add(Me.HMG18)
        Me.TabPage5.Controls.Add(Me.HMG17)
        Me.TabPage5.Controls.Add(Me.HMG16)
        Me.TabPage5.Controls.Add(Me.HMG15)
        Me.TabPage5.Controls.Add(Me.HMG14)
        Me.TabPage5.Controls.Add(Me.HMG13)
        Me.TabPage5.Controls.Add(Me.HMG12)
        Me.TabPage5.Controls.Add(Me.HMG11)
        Me.TabPage5.Controls.Add(Me.HMG10)
        Me.TabPage5.Controls.Add(Me.HMG9)
        Me.TabPage5.Controls.Add(Me.HMG8)
        Me.TabPage5.Controls.Add(Me.HMG7)
        Me.TabPage5.Controls.Add(Me.HMG6)
        Me.TabPage5.Controls.Add(Me.HMG5)
        Me.TabPage5.Controls.Add(Me.HMG4)
        Me.TabPage5.Controls.Add(Me.HMG3)
        Me.TabPage5.Controls.Add(Me.HMG2)
        Me.TabPage5.Controls.Add(Me.HMG1)
        Me.TabPage5.Controls.Add(Me.GAN28)
        Me.TabPage5.Controls.Add(Me.GAN27)
        Me.TabPage5.Controls.Add(Me.GAN26)
        Me.TabPage5.Controls.Add(Me.GAN25)
        Me.TabPage5.Controls.Add(Me.GAN24)
        Me.TabPage5.Controls.Add(Me.GAN23)
        Me.TabPage5.Controls.Add(Me.GAN22)
        Me.TabPage5.Controls.Add(Me.GAN21)
        Me.TabPage5.Controls.Add(Me.GAN20)
        Me.TabPage5.Controls.Add(Me.GAN19)
        Me.TabPage5.Controls.Add(Me.GAN18)
        Me.TabPage5.Controls.Add(Me.GAN17)
        Me.TabPage5.Controls.Add(Me.GAN16)
        Me.TabPage5.Controls.Add(Me.GAN15)
        Me.TabPage5.Controls.Add(Me.GAN14)
        Me.TabPage5.Controls.Add(Me.GAN13)
        Me.TabPage5.Controls.Add(Me.GAN12)
        Me.TabPage5.Controls.Add(Me.GAN11)
        Me.TabPage5.Controls.Add(Me.GAN10)
        Me.TabPage5.Controls.Add(Me.GAN9)
        Me.TabPage5.Controls.Add(Me.GAN8)
        Me.TabPage5.Controls.Add(Me.GAN7)
        Me.TabPage5.Controls.Add(Me.GAN6)
        Me.TabPage5.Controls.Add(Me.GAN5)
        Me.TabPage5.Controls.Add(Me.GAN4)
        Me.TabPage5.Controls.Add(Me.GAN3)
        Me.TabPage5.Controls.Add(Me.GAN2)
        Me.TabPage5.Controls.Add(Me.GAN1)
        Me.TabPage5.Controls.Add(Me.GA28)
        Me.TabPage5.Controls.Add(Me.GA27)
        Me.TabPage5.Controls.Add(Me.GA26)
        Me.TabPage5.Controls.Add(Me.GA25)
        Me.TabPage5.Controls.Add(Me.GA24)
        Me.TabPage5.Controls.Add(Me.GA23)
        Me.TabPage5.Controls.Add(Me.GA22)
        Me.TabPage5.Controls.Add(Me.GA21)
        Me.TabPage5.Controls.Add(Me.GA20)
        Me.TabPage5.Controls.Add(Me.GA19)
        Me.TabPage5.Controls.Add(Me.GA18)
        Me.TabPage5.Controls.Add(Me.GA17)
        Me.TabPage5.Controls.Add(Me.GA16)
        Me.TabPage5.Controls.Add(Me.GA15)
        Me.TabPage5.Controls.Add(Me.GA14)
        Me.TabPage5.Controls.Add(Me.GA13)
        Me.TabPage5.Controls.Add(Me.GA12)
        Me.TabPage5.Controls.Add(Me.GA11)
        Me.TabPage5.Controls.Add(Me.GA10)
        Me.TabPage5.Controls.Add(Me.GA9)
        Me.TabPage5.Controls.Add(Me.GA8)
        Me.TabPage5.Controls.Add(Me.GA7)
        Me.TabPage5.Controls.Add(Me.GA6)
        Me.TabPage5.Controls.Add(Me.GA5)
        Me.TabPage5.Controls.Add(Me.GA4)
        Me.TabPage5.Controls.Add(Me.GA3)
        Me.TabPage5.Controls.Add(Me.GA2)
        Me.TabPage5.Controls.Add(Me.GA1)
        Me.TabPage5.Controls.Add(Me.Label151)
        Me.TabPage5.Controls.Add(Me.Label153)
        Me.TabPage5.Controls.Add(Me.Label154)
        Me.TabPage5.Controls.Add(Me.Label155)
        Me.TabPage5.Controls.Add(Me.Label156)
        Me.TabPage5.Controls.Add(Me.Label157)
        Me.TabPage5.Controls.Add(Me.Label158)
        Me.TabPage5.Controls.Add(Me.Label159)
        Me.TabPage5.Controls.Add(Me.Label160)
        Me.TabPage5.Controls.Add(Me.Label161)
        Me.TabPage5.Controls.Add(Me.Label162)
        Me.TabPage5.Controls.Add(Me.Label163)
        Me.TabPage5.Controls.Add(Me.Label164)
        Me.TabPage5.Controls.Add(Me.Label165)
        Me.TabPage5.Controls.Add(Me.Label166)
        Me.TabPage5.Controls.Add(Me.Label167)
        Me.TabPage5.Controls.Add(Me.Label168)
        Me.TabPage5.Controls.Add(Me.Label169)
        Me.TabPage5.Controls.Add(Me.Label170)
        Me.TabPage5.Controls.Add(Me.Label171)
        Me.TabPage5.Controls.Add(Me.Label172)
        Me.TabPage5.Controls.Add(Me.Label173)
        Me.TabPage5.Controls.Add(Me.Label174)
        Me.TabPage5.Controls.Add(Me.Label175)
        Me.TabPage5.Controls.Add(Me.Label176)
        Me.TabPage5.Controls.Add(Me.Label177)
        Me.TabPage5.Controls.Add(Me.Label178)
        Me.TabPage5.Controls.Add(Me.Label179)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button32
        '
        resources.ApplyResources(Me.Button32, "Button32")
        Me.Button32.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button32.Name = "Button32"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'GAD28
        '
        resources.ApplyResources(Me.GAD28, "GAD28")
        Me.GAD28.BackColor = System.Drawing.Color.White
        Me.GAD28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD28.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD28.Name = "GAD28"
        '
        'GAD27
        '
        resources.ApplyResources(Me.GAD27, "GAD27")
        Me.GAD27.BackColor = System.Drawing.Color.White
        Me.GAD27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD27.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD27.Name = "GAD27"
        '
        'Button17
        '
        resources.ApplyResources(Me.Button17, "Button17")
        Me.Button17.Name = "Button17"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'cycle
        '
        resources.ApplyResources(Me.cycle, "cycle")
        Me.cycle.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.cycle.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.cycle.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cycle.Name = "cycle"
        Me.cycle.Tag = "1"
        Me.cycle.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GAD26
        '
        resources.ApplyResources(Me.GAD26, "GAD26")
        Me.GAD26.BackColor = System.Drawing.Color.White
        Me.GAD26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD26.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD26.Name = "GAD26"
        '
        'GAD25
        '
        resources.ApplyResources(Me.GAD25, "GAD25")
        Me.GAD25.BackColor = System.Drawing.Color.White
        Me.GAD25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD25.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD25.Name = "GAD25"
        '
        'GAD24
        '
        resources.ApplyResources(Me.GAD24, "GAD24")
        Me.GAD24.BackColor = System.Drawing.Color.White
        Me.GAD24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD24.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD24.Name = "GAD24"
        '
        'GAD9
        '
        resources.ApplyResources(Me.GAD9, "GAD9")
        Me.GAD9.BackColor = System.Drawing.Color.White
        Me.GAD9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD9.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD9.Name = "GAD9"
        '
        'GAD23
        '
        resources.ApplyResources(Me.GAD23, "GAD23")
        Me.GAD23.BackColor = System.Drawing.Color.White
        Me.GAD23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD23.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD23.Name = "GAD23"
        '
        'GAD22
        '
        resources.ApplyResources(Me.GAD22, "GAD22")
        Me.GAD22.BackColor = System.Drawing.Color.White
        Me.GAD22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD22.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD22.Name = "GAD22"
        '
        'GAD21
        '
        resources.ApplyResources(Me.GAD21, "GAD21")
        Me.GAD21.BackColor = System.Drawing.Color.White
        Me.GAD21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD21.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD21.Name = "GAD21"
        '
        'GAD20
        '
        resources.ApplyResources(Me.GAD20, "GAD20")
        Me.GAD20.BackColor = System.Drawing.Color.White
        Me.GAD20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD20.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD20.Name = "GAD20"
        '
        'GAD19
        '
        resources.ApplyResources(Me.GAD19, "GAD19")
        Me.GAD19.BackColor = System.Drawing.Color.White
        Me.GAD19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD19.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD19.Name = "GAD19"
        '
        'GAD18
        '
        resources.ApplyResources(Me.GAD18, "GAD18")
        Me.GAD18.BackColor = System.Drawing.Color.White
        Me.GAD18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD18.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD18.Name = "GAD18"
        '
        'GAD17
        '
        resources.ApplyResources(Me.GAD17, "GAD17")
        Me.GAD17.BackColor = System.Drawing.Color.White
        Me.GAD17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD17.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD17.Name = "GAD17"
        '
        'GAD16
        '
        resources.ApplyResources(Me.GAD16, "GAD16")
        Me.GAD16.BackColor = System.Drawing.Color.White
        Me.GAD16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD16.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD16.Name = "GAD16"
        '
        'GAD15
        '
        resources.ApplyResources(Me.GAD15, "GAD15")
        Me.GAD15.BackColor = System.Drawing.Color.White
        Me.GAD15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD15.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD15.Name = "GAD15"
        '
        'GAD14
        '
        resources.ApplyResources(Me.GAD14, "GAD14")
        Me.GAD14.BackColor = System.Drawing.Color.White
        Me.GAD14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD14.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD14.Name = "GAD14"
        '
        'GAD13
        '
        resources.ApplyResources(Me.GAD13, "GAD13")
        Me.GAD13.BackColor = System.Drawing.Color.White
        Me.GAD13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD13.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD13.Name = "GAD13"
        '
        'GAD12
        '
        resources.ApplyResources(Me.GAD12, "GAD12")
        Me.GAD12.BackColor = System.Drawing.Color.White
        Me.GAD12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD12.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD12.Name = "GAD12"
        '
        'GAD11
        '
        resources.ApplyResources(Me.GAD11, "GAD11")
        Me.GAD11.BackColor = System.Drawing.Color.White
        Me.GAD11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD11.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD11.Name = "GAD11"
        '
        'GAD10
        '
        resources.ApplyResources(Me.GAD10, "GAD10")
        Me.GAD10.BackColor = System.Drawing.Color.White
        Me.GAD10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD10.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD10.Name = "GAD10"
        '
        'GAD8
        '
        resources.ApplyResources(Me.GAD8, "GAD8")
        Me.GAD8.BackColor = System.Drawing.Color.White
        Me.GAD8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD8.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD8.Name = "GAD8"
        '
        'GAD7
        '
        resources.ApplyResources(Me.GAD7, "GAD7")
        Me.GAD7.BackColor = System.Drawing.Color.White
        Me.GAD7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD7.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD7.Name = "GAD7"
        '
        'GAD6
        '
        resources.ApplyResources(Me.GAD6, "GAD6")
        Me.GAD6.BackColor = System.Drawing.Color.White
        Me.GAD6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD6.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD6.Name = "GAD6"
        '
        'GAD5
        '
        resources.ApplyResources(Me.GAD5, "GAD5")
        Me.GAD5.BackColor = System.Drawing.Color.White
        Me.GAD5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD5.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD5.Name = "GAD5"
        '
        'GAD4
        '
        resources.ApplyResources(Me.GAD4, "GAD4")
        Me.GAD4.BackColor = System.Drawing.Color.White
        Me.GAD4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD4.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD4.Name = "GAD4"
        '
        'GAD3
        '
        resources.ApplyResources(Me.GAD3, "GAD3")
        Me.GAD3.BackColor = System.Drawing.Color.White
        Me.GAD3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD3.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD3.Name = "GAD3"
        '
        'GAD2
        '
        resources.ApplyResources(Me.GAD2, "GAD2")
        Me.GAD2.BackColor = System.Drawing.Color.White
        Me.GAD2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD2.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD2.Name = "GAD2"
        '
        'GAD1
        '
        resources.ApplyResources(Me.GAD1, "GAD1")
        Me.GAD1.BackColor = System.Drawing.Color.White
        Me.GAD1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAD1.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAD1.Name = "GAD1"
        '
        'GAND28
        '
        resources.ApplyResources(Me.GAND28, "GAND28")
        Me.GAND28.BackColor = System.Drawing.Color.White
        Me.GAND28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND28.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND28.Name = "GAND28"
        '
        'GAND27
        '
        resources.ApplyResources(Me.GAND27, "GAND27")
        Me.GAND27.BackColor = System.Drawing.Color.White
        Me.GAND27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND27.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND27.Name = "GAND27"
        '
        'GAND26
        '
        resources.ApplyResources(Me.GAND26, "GAND26")
        Me.GAND26.BackColor = System.Drawing.Color.White
        Me.GAND26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND26.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND26.Name = "GAND26"
        '
        'GAND25
        '
        resources.ApplyResources(Me.GAND25, "GAND25")
        Me.GAND25.BackColor = System.Drawing.Color.White
        Me.GAND25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND25.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND25.Name = "GAND25"
        '
        'GAND24
        '
        resources.ApplyResources(Me.GAND24, "GAND24")
        Me.GAND24.BackColor = System.Drawing.Color.White
        Me.GAND24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND24.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND24.Name = "GAND24"
        '
        'GAND23
        '
        resources.ApplyResources(Me.GAND23, "GAND23")
        Me.GAND23.BackColor = System.Drawing.Color.White
        Me.GAND23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND23.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND23.Name = "GAND23"
        '
        'GAND22
        '
        resources.ApplyResources(Me.GAND22, "GAND22")
        Me.GAND22.BackColor = System.Drawing.Color.White
        Me.GAND22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND22.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND22.Name = "GAND22"
        '
        'GAND21
        '
        resources.ApplyResources(Me.GAND21, "GAND21")
        Me.GAND21.BackColor = System.Drawing.Color.White
        Me.GAND21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND21.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND21.Name = "GAND21"
        '
        'GAND20
        '
        resources.ApplyResources(Me.GAND20, "GAND20")
        Me.GAND20.BackColor = System.Drawing.Color.White
        Me.GAND20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND20.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND20.Name = "GAND20"
        '
        'GAND19
        '
        resources.ApplyResources(Me.GAND19, "GAND19")
        Me.GAND19.BackColor = System.Drawing.Color.White
        Me.GAND19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND19.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND19.Name = "GAND19"
        '
        'GAND18
        '
        resources.ApplyResources(Me.GAND18, "GAND18")
        Me.GAND18.BackColor = System.Drawing.Color.White
        Me.GAND18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND18.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND18.Name = "GAND18"
        '
        'GAND17
        '
        resources.ApplyResources(Me.GAND17, "GAND17")
        Me.GAND17.BackColor = System.Drawing.Color.White
        Me.GAND17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND17.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND17.Name = "GAND17"
        '
        'GAND16
        '
        resources.ApplyResources(Me.GAND16, "GAND16")
        Me.GAND16.BackColor = System.Drawing.Color.White
        Me.GAND16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND16.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND16.Name = "GAND16"
        '
        'GAND15
        '
        resources.ApplyResources(Me.GAND15, "GAND15")
        Me.GAND15.BackColor = System.Drawing.Color.White
        Me.GAND15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND15.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND15.Name = "GAND15"
        '
        'GAND14
        '
        resources.ApplyResources(Me.GAND14, "GAND14")
        Me.GAND14.BackColor = System.Drawing.Color.White
        Me.GAND14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND14.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND14.Name = "GAND14"
        '
        'GAND13
        '
        resources.ApplyResources(Me.GAND13, "GAND13")
        Me.GAND13.BackColor = System.Drawing.Color.White
        Me.GAND13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND13.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND13.Name = "GAND13"
        '
        'GAND12
        '
        resources.ApplyResources(Me.GAND12, "GAND12")
        Me.GAND12.BackColor = System.Drawing.Color.White
        Me.GAND12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND12.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND12.Name = "GAND12"
        '
        'GAND11
        '
        resources.ApplyResources(Me.GAND11, "GAND11")
        Me.GAND11.BackColor = System.Drawing.Color.White
        Me.GAND11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND11.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND11.Name = "GAND11"
        '
        'GAND10
        '
        resources.ApplyResources(Me.GAND10, "GAND10")
        Me.GAND10.BackColor = System.Drawing.Color.White
        Me.GAND10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND10.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND10.Name = "GAND10"
        '
        'GAND9
        '
        resources.ApplyResources(Me.GAND9, "GAND9")
        Me.GAND9.BackColor = System.Drawing.Color.White
        Me.GAND9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND9.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND9.Name = "GAND9"
        '
        'GAND8
        '
        resources.ApplyResources(Me.GAND8, "GAND8")
        Me.GAND8.BackColor = System.Drawing.Color.White
        Me.GAND8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND8.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND8.Name = "GAND8"
        '
        'GAND7
        '
        resources.ApplyResources(Me.GAND7, "GAND7")
        Me.GAND7.BackColor = System.Drawing.Color.White
        Me.GAND7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND7.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND7.Name = "GAND7"
        '
        'GAND6
        '
        resources.ApplyResources(Me.GAND6, "GAND6")
        Me.GAND6.BackColor = System.Drawing.Color.White
        Me.GAND6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND6.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND6.Name = "GAND6"
        '
        'GAND5
        '
        resources.ApplyResources(Me.GAND5, "GAND5")
        Me.GAND5.BackColor = System.Drawing.Color.White
        Me.GAND5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND5.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND5.Name = "GAND5"
        '
        'GAND4
        '
        resources.ApplyResources(Me.GAND4, "GAND4")
        Me.GAND4.BackColor = System.Drawing.Color.White
        Me.GAND4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND4.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND4.Name = "GAND4"
        '
        'GAND3
        '
        resources.ApplyResources(Me.GAND3, "GAND3")
        Me.GAND3.BackColor = System.Drawing.Color.White
        Me.GAND3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND3.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND3.Name = "GAND3"
        '
        'GAND2
        '
        resources.ApplyResources(Me.GAND2, "GAND2")
        Me.GAND2.BackColor = System.Drawing.Color.White
        Me.GAND2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND2.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND2.Name = "GAND2"
        '
        'GAND1
        '
        resources.ApplyResources(Me.GAND1, "GAND1")
        Me.GAND1.BackColor = System.Drawing.Color.White
        Me.GAND1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GAND1.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GAND1.Name = "GAND1"
        '
        'PictureBox166
        '
        resources.ApplyResources(Me.PictureBox166, "PictureBox166")
        Me.PictureBox166.Name = "PictureBox166"
        Me.PictureBox166.TabStop = False
        '
        'HMGD28
        '
        resources.ApplyResources(Me.HMGD28, "HMGD28")
        Me.HMGD28.BackColor = System.Drawing.Color.White
        Me.HMGD28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD28.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD28.Name = "HMGD28"
        '
        'HMGD27
        '
        resources.ApplyResources(Me.HMGD27, "HMGD27")
        Me.HMGD27.BackColor = System.Drawing.Color.White
        Me.HMGD27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD27.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD27.Name = "HMGD27"
        '
        'HMGD26
        '
        resources.ApplyResources(Me.HMGD26, "HMGD26")
        Me.HMGD26.BackColor = System.Drawing.Color.White
        Me.HMGD26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD26.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD26.Name = "HMGD26"
        '
        'HMGD25
        '
        resources.ApplyResources(Me.HMGD25, "HMGD25")
        Me.HMGD25.BackColor = System.Drawing.Color.White
        Me.HMGD25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD25.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD25.Name = "HMGD25"
        '
        'HMGD24
        '
        resources.ApplyResources(Me.HMGD24, "HMGD24")
        Me.HMGD24.BackColor = System.Drawing.Color.White
        Me.HMGD24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD24.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD24.Name = "HMGD24"
        '
        'HMGD23
        '
        resources.ApplyResources(Me.HMGD23, "HMGD23")
        Me.HMGD23.BackColor = System.Drawing.Color.White
        Me.HMGD23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD23.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD23.Name = "HMGD23"
        '
        'HMGD22
        '
        resources.ApplyResources(Me.HMGD22, "HMGD22")
        Me.HMGD22.BackColor = System.Drawing.Color.White
        Me.HMGD22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD22.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD22.Name = "HMGD22"
        '
        'HMGD21
        '
        resources.ApplyResources(Me.HMGD21, "HMGD21")
        Me.HMGD21.BackColor = System.Drawing.Color.White
        Me.HMGD21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD21.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD21.Name = "HMGD21"
        '
        'HMGD20
        '
        resources.ApplyResources(Me.HMGD20, "HMGD20")
        Me.HMGD20.BackColor = System.Drawing.Color.White
        Me.HMGD20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD20.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD20.Name = "HMGD20"
        '
        'HMGD19
        '
        resources.ApplyResources(Me.HMGD19, "HMGD19")
        Me.HMGD19.BackColor = System.Drawing.Color.White
        Me.HMGD19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD19.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD19.Name = "HMGD19"
        '
        'HMGD18
        '
        resources.ApplyResources(Me.HMGD18, "HMGD18")
        Me.HMGD18.BackColor = System.Drawing.Color.White
        Me.HMGD18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD18.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD18.Name = "HMGD18"
        '
        'HMGD17
        '
        resources.ApplyResources(Me.HMGD17, "HMGD17")
        Me.HMGD17.BackColor = System.Drawing.Color.White
        Me.HMGD17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD17.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD17.Name = "HMGD17"
        '
        'HMGD16
        '
        resources.ApplyResources(Me.HMGD16, "HMGD16")
        Me.HMGD16.BackColor = System.Drawing.Color.White
        Me.HMGD16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD16.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD16.Name = "HMGD16"
        '
        'HMGD15
        '
        resources.ApplyResources(Me.HMGD15, "HMGD15")
        Me.HMGD15.BackColor = System.Drawing.Color.White
        Me.HMGD15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD15.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD15.Name = "HMGD15"
        '
        'HMGD14
        '
        resources.ApplyResources(Me.HMGD14, "HMGD14")
        Me.HMGD14.BackColor = System.Drawing.Color.White
        Me.HMGD14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD14.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD14.Name = "HMGD14"
        '
        'HMGD13
        '
        resources.ApplyResources(Me.HMGD13, "HMGD13")
        Me.HMGD13.BackColor = System.Drawing.Color.White
        Me.HMGD13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD13.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD13.Name = "HMGD13"
        '
        'HMGD12
        '
        resources.ApplyResources(Me.HMGD12, "HMGD12")
        Me.HMGD12.BackColor = System.Drawing.Color.White
        Me.HMGD12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD12.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD12.Name = "HMGD12"
        '
        'HMGD11
        '
        resources.ApplyResources(Me.HMGD11, "HMGD11")
        Me.HMGD11.BackColor = System.Drawing.Color.White
        Me.HMGD11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD11.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD11.Name = "HMGD11"
        '
        'HMGD10
        '
        resources.ApplyResources(Me.HMGD10, "HMGD10")
        Me.HMGD10.BackColor = System.Drawing.Color.White
        Me.HMGD10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD10.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD10.Name = "HMGD10"
        '
        'HMGD9
        '
        resources.ApplyResources(Me.HMGD9, "HMGD9")
        Me.HMGD9.BackColor = System.Drawing.Color.White
        Me.HMGD9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD9.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD9.Name = "HMGD9"
        '
        'HMGD8
        '
        resources.ApplyResources(Me.HMGD8, "HMGD8")
        Me.HMGD8.BackColor = System.Drawing.Color.White
        Me.HMGD8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD8.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD8.Name = "HMGD8"
        '
        'HMGD7
        '
        resources.ApplyResources(Me.HMGD7, "HMGD7")
        Me.HMGD7.BackColor = System.Drawing.Color.White
        Me.HMGD7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD7.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD7.Name = "HMGD7"
        '
        'HMGD6
        '
        resources.ApplyResources(Me.HMGD6, "HMGD6")
        Me.HMGD6.BackColor = System.Drawing.Color.White
        Me.HMGD6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD6.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD6.Name = "HMGD6"
        '
        'HMGD5
        '
        resources.ApplyResources(Me.HMGD5, "HMGD5")
        Me.HMGD5.BackColor = System.Drawing.Color.White
        Me.HMGD5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD5.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD5.Name = "HMGD5"
        '
        'HMGD4
        '
        resources.ApplyResources(Me.HMGD4, "HMGD4")
        Me.HMGD4.BackColor = System.Drawing.Color.White
        Me.HMGD4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD4.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD4.Name = "HMGD4"
        '
        'HMGD3
        '
        resources.ApplyResources(Me.HMGD3, "HMGD3")
        Me.HMGD3.BackColor = System.Drawing.Color.White
        Me.HMGD3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD3.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD3.Name = "HMGD3"
        '
        'HMGD2
        '
        resources.ApplyResources(Me.HMGD2, "HMGD2")
        Me.HMGD2.BackColor = System.Drawing.Color.White
        Me.HMGD2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD2.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD2.Name = "HMGD2"
        '
        'HMGD1
        '
        resources.ApplyResources(Me.HMGD1, "HMGD1")
        Me.HMGD1.BackColor = System.Drawing.Color.White
        Me.HMGD1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HMGD1.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HMGD1.Name = "HMGD1"
        '
        'PictureBox165
        '
        resources.ApplyResources(Me.PictureBox165, "PictureBox165")
        Me.PictureBox165.Name = "PictureBox165"
        Me.PictureBox165.TabStop = False
        '
        'FSHD28
        '
        resources.ApplyResources(Me.FSHD28, "FSHD28")
        Me.FSHD28.BackColor = System.Drawing.Color.White
        Me.FSHD28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD28.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD28.Name = "FSHD28"
        '
        'FSHD27
        '
        resources.ApplyResources(Me.FSHD27, "FSHD27")
        Me.FSHD27.BackColor = System.Drawing.Color.White
        Me.FSHD27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD27.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD27.Name = "FSHD27"
        '
        'FSHD26
        '
        resources.ApplyResources(Me.FSHD26, "FSHD26")
        Me.FSHD26.BackColor = System.Drawing.Color.White
        Me.FSHD26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD26.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD26.Name = "FSHD26"
        '
        'FSHD25
        '
        resources.ApplyResources(Me.FSHD25, "FSHD25")
        Me.FSHD25.BackColor = System.Drawing.Color.White
        Me.FSHD25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD25.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD25.Name = "FSHD25"
        '
        'FSHD24
        '
        resources.ApplyResources(Me.FSHD24, "FSHD24")
        Me.FSHD24.BackColor = System.Drawing.Color.White
        Me.FSHD24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD24.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD24.Name = "FSHD24"
        '
        'FSHD23
        '
        resources.ApplyResources(Me.FSHD23, "FSHD23")
        Me.FSHD23.BackColor = System.Drawing.Color.White
        Me.FSHD23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD23.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD23.Name = "FSHD23"
        '
        'FSHD22
        '
        resources.ApplyResources(Me.FSHD22, "FSHD22")
        Me.FSHD22.BackColor = System.Drawing.Color.White
        Me.FSHD22.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

End Class
