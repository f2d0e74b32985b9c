Partial Class Form52
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form52))
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Reserve, "Reserve")
        Me.Reserve.ForeColor = System.Drawing.Color.SeaGreen
        Me.Reserve.Name = "Reserve"
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Name = "Label150"
        resources.ApplyResources(Me.MLP, "MLP")
        Me.MLP.ForeColor = System.Drawing.Color.SeaGreen
        Me.MLP.Name = "MLP"
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Name = "Label148"
        resources.ApplyResources(Me.HSG, "HSG")
        Me.HSG.ForeColor = System.Drawing.Color.SeaGreen
        Me.HSG.Name = "HSG"
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.Name = "Label146"
        resources.ApplyResources(Me.SA, "SA")
        Me.SA.ForeColor = System.Drawing.Color.SeaGreen
        Me.SA.Name = "SA"
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Name = "Label144"
        resources.ApplyResources(Me.diagnosis2, "diagnosis2")
        Me.diagnosis2.ForeColor = System.Drawing.Color.SeaGreen
        Me.diagnosis2.Name = "diagnosis2"
        resources.ApplyResources(Me.diagnosis, "diagnosis")
        Me.diagnosis.ForeColor = System.Drawing.Color.SeaGreen
        Me.diagnosis.Name = "diagnosis"
        Me.GroupBox4.Controls.Add(Me.Button46)
        Me.GroupBox4.Controls.Add(Me.Label225)
        Me.GroupBox4.Controls.Add(Me.PictureBox11)
        Me.GroupBox4.Controls.Add(Me.ListBox1)
        Me.GroupBox4.Controls.Add(Me.PictureBox2)
        Me.GroupBox4.Controls.Add(Me.email2)
        Me.GroupBox4.Controls.Add(Me.Label132)
        Me.GroupBox4.Controls.Add(Me.Phone2)
        Me.GroupBox4.Controls.Add(Me.Label134)
        Me.GroupBox4.Controls.Add(Me.DOB2)
        Me.GroupBox4.Controls.Add(Me.Label138)
        Me.GroupBox4.Controls.Add(Me.age2)
        Me.GroupBox4.Controls.Add(Me.Label140)
        Me.GroupBox4.Controls.Add(Me.names2)
        Me.GroupBox4.Controls.Add(Me.Label142)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        resources.ApplyResources(Me.Button46, "Button46")
        Me.Button46.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button46.Name = "Button46"
        Me.Button46.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label225, "Label225")
        Me.Label225.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label225.Name = "Label225"
        resources.ApplyResources(Me.PictureBox11, "PictureBox11")
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabStop = False
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Info
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {resources.GetString("ListBox1.Items")})
        Me.ListBox1.Name = "ListBox1"
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        resources.ApplyResources(Me.email2, "email2")
        Me.email2.ForeColor = System.Drawing.Color.SeaGreen
        Me.email2.Name = "email2"
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label132.Name = "Label132"
        resources.ApplyResources(Me.Phone2, "Phone2")
        Me.Phone2.ForeColor = System.Drawing.Color.SeaGreen
        Me.Phone2.Name = "Phone2"
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label134.Name = "Label134"
        resources.ApplyResources(Me.DOB2, "DOB2")
        Me.DOB2.ForeColor = System.Drawing.Color.SeaGreen
        Me.DOB2.Name = "DOB2"
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label138.Name = "Label138"
        resources.ApplyResources(Me.age2, "age2")
        Me.age2.ForeColor = System.Drawing.Color.SeaGreen
        Me.age2.Name = "age2"
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label140.Name = "Label140"
        resources.ApplyResources(Me.names2, "names2")
        Me.names2.ForeColor = System.Drawing.Color.SeaGreen
        Me.names2.Name = "names2"
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label142.Name = "Label142"
        Me.GroupBox3.Controls.Add(Me.PictureBox10)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.address)
        Me.GroupBox3.Controls.Add(Me.Label125)
        Me.GroupBox3.Controls.Add(Me.email)
        Me.GroupBox3.Controls.Add(Me.Label119)
        Me.GroupBox3.Controls.Add(Me.phone)
        Me.GroupBox3.Controls.Add(Me.Label121)
        Me.GroupBox3.Controls.Add(Me.CN)
        Me.GroupBox3.Controls.Add(Me.Label115)
        Me.GroupBox3.Controls.Add(Me.DOB)
        Me.GroupBox3.Controls.Add(Me.Label117)
        Me.GroupBox3.Controls.Add(Me.age)
        Me.GroupBox3.Controls.Add(Me.Label123)
        Me.GroupBox3.Controls.Add(Me.names)
        Me.GroupBox3.Controls.Add(Me.Label129)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = False
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        resources.ApplyResources(Me.address, "address")
        Me.address.ForeColor = System.Drawing.Color.SeaGreen
        Me.address.Name = "address"
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label125.Name = "Label125"
        resources.ApplyResources(Me.email, "email")
        Me.email.ForeColor = System.Drawing.Color.SeaGreen
        Me.email.Name = "email"
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label119.Name = "Label119"
        resources.ApplyResources(Me.phone, "phone")
        Me.phone.ForeColor = System.Drawing.Color.SeaGreen
        Me.phone.Name = "phone"
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label121.Name = "Label121"
        resources.ApplyResources(Me.CN, "CN")
        Me.CN.ForeColor = System.Drawing.Color.SeaGreen
        Me.CN.Name = "CN"
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label115.Name = "Label115"
        resources.ApplyResources(Me.DOB, "DOB")
        Me.DOB.ForeColor = System.Drawing.Color.SeaGreen
        Me.DOB.Name = "DOB"
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label117.Name = "Label117"
        resources.ApplyResources(Me.age, "age")
        Me.age.ForeColor = System.Drawing.Color.SeaGreen
        Me.age.Name = "age"
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label123.Name = "Label123"
        resources.ApplyResources(Me.names, "names")
        Me.names.ForeColor = System.Drawing.Color.SeaGreen
        Me.names.Name = "names"
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label129.Name = "Label129"
        Me.TabPage12.Controls.Add(Me.GroupBox23)
        resources.ApplyResources(Me.TabPage12, "TabPage12")
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        Me.GroupBox23.Controls.Add(Me.TabControl3)
        resources.ApplyResources(Me.GroupBox23, "GroupBox23")
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.TabStop = False
        resources.ApplyResources(Me.TabControl3, "TabControl3")
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabPage14.Controls.Add(Me.notes)
        Me.TabPage14.Controls.Add(Me.Button5)
        resources.ApplyResources(Me.TabPage14, "TabPage14")
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        Me.notes.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.notes, "notes")
        Me.notes.Name = "notes"
        Me.notes.ReadOnly = True
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TabPage15, "TabPage15")
        Me.TabPage15.Controls.Add(Me.TabControl4)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TabControl4, "TabControl4")
        Me.TabControl4.Controls.Add(Me.TabPage17)
        Me.TabControl4.Controls.Add(Me.TabPage20)
        Me.TabControl4.Controls.Add(Me.TabPage18)
        Me.TabControl4.Controls.Add(Me.TabPage19)
        Me.TabControl4.Controls.Add(Me.TabPage21)
        Me.TabControl4.Multiline = True
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        resources.ApplyResources(Me.TabPage17, "TabPage17")
        Me.TabPage17.Controls.Add(Me.ComboBox4)
        Me.TabPage17.Controls.Add(Me.Button39)
        Me.TabPage17.Controls.Add(Me.PictureBox15)
        Me.TabPage17.Controls.Add(Me.Label732)
        Me.TabPage17.Controls.Add(Me.Label731)
        Me.TabPage17.Controls.Add(Me.NumericUpDown105)
        Me.TabPage17.Controls.Add(Me.NumericUpDown104)
        Me.TabPage17.Controls.Add(Me.CheckBox3)
        Me.TabPage17.Controls.Add(Me.Button34)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.UseVisualStyleBackColor = True
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {resources.GetString("ComboBox4.Items"), resources.GetString("ComboBox4.Items1"), resources.GetString("ComboBox4.Items2"), resources.GetString("ComboBox4.Items3"), resources.GetString("ComboBox4.Items4"), resources.GetString("ComboBox4.Items5"), resources.GetString("ComboBox4.Items6"), resources.GetString("ComboBox4.Items7"), resources.GetString("ComboBox4.Items8"), resources.GetString("ComboBox4.Items9")})
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.Name = "ComboBox4"
        resources.ApplyResources(Me.Button39, "Button39")
        Me.Button39.Name = "Button39"
        Me.Button39.UseVisualStyleBackColor = True
        Me.PictureBox15.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        resources.ApplyResources(Me.Label732, "Label732")
        Me.Label732.Name = "Label732"
        resources.ApplyResources(Me.Label731, "Label731")
        Me.Label731.Name = "Label731"
        resources.ApplyResources(Me.NumericUpDown105, "NumericUpDown105")
        Me.NumericUpDown105.Maximum = New Decimal(New Integer() {200000, 0, 0, 0})
        Me.NumericUpDown105.Name = "NumericUpDown105"
        Me.NumericUpDown105.Value = New Decimal(New Integer() {500, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown104, "NumericUpDown104")
        Me.NumericUpDown104.Maximum = New Decimal(New Integer() {200000, 0, 0, 0})
        Me.NumericUpDown104.Name = "NumericUpDown104"
        Me.NumericUpDown104.Value = New Decimal(New Integer() {300, 0, 0, 0})
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button34, "Button34")
        Me.Button34.Name = "Button34"
        Me.Button34.UseVisualStyleBackColor = True
        Me.TabPage20.Controls.Add(Me.ComboBox3)
        Me.TabPage20.Controls.Add(Me.Button40)
        Me.TabPage20.Controls.Add(Me.PictureBox16)
        Me.TabPage20.Controls.Add(Me.Label733)
        Me.TabPage20.Controls.Add(Me.Label734)
        Me.TabPage20.Controls.Add(Me.NumericUpDown106)
        Me.TabPage20.Controls.Add(Me.NumericUpDown107)
        Me.TabPage20.Controls.Add(Me.CheckBox7)
        Me.TabPage20.Controls.Add(Me.Button35)
        resources.ApplyResources(Me.TabPage20, "TabPage20")
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.UseVisualStyleBackColor = True
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1"), resources.GetString("ComboBox3.Items2"), resources.GetString("ComboBox3.Items3"), resources.GetString("ComboBox3.Items4"), resources.GetString("ComboBox3.Items5"), resources.GetString("ComboBox3.Items6"), resources.GetString("ComboBox3.Items7"), resources.GetString("ComboBox3.Items8"), resources.GetString("ComboBox3.Items9")})
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.Name = "ComboBox3"
        resources.ApplyResources(Me.Button40, "Button40")
        Me.Button40.Name = "Button40"
        Me.Button40.UseVisualStyleBackColor = True
        Me.PictureBox16.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        resources.ApplyResources(Me.Label733, "Label733")
        Me.Label733.Name = "Label733"
        resources.ApplyResources(Me.Label734, "Label734")
        Me.Label734.Name = "Label734"
        resources.ApplyResources(Me.NumericUpDown106, "NumericUpDown106")
        Me.NumericUpDown106.Maximum = New Decimal(New Integer() {200000, 0, 0, 0})
        Me.NumericUpDown106.Name = "NumericUpDown106"
        Me.NumericUpDown106.Value = New Decimal(New Integer() {500, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown107, "NumericUpDown107")
        Me.NumericUpDown107.Maximum = New Decimal(New Integer() {200000, 0, 0, 0})
        Me.NumericUpDown107.Name = "NumericUpDown107"
        Me.NumericUpDown107.Value = New Decimal(New Integer() {300, 0, 0, 0})
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button35, "Button35")
        Me.Button35.Name = "Button35"
        Me.Button35.UseVisualStyleBackColor = True
        Me.TabPage18.Controls.Add(Me.ComboBox5)
        Me.TabPage18.Controls.Add(Me.Button41)
        Me.TabPage18.Controls.Add(Me.PictureBox17)
        Me.TabPage18.Controls.Add(Me.Label735)
        Me.TabPage18.Controls.Add(Me.Label736)
        Me.TabPage18.Controls.Add(Me.NumericUpDown108)
        Me.TabPage18.Controls.Add(Me.NumericUpDown109)
        Me.TabPage18.Controls.Add(Me.CheckBox10)
        Me.TabPage18.Controls.Add(Me.Button36)
        resources.ApplyResources(Me.TabPage18, "TabPage18")
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.UseVisualStyleBackColor = True
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {resources.GetString("ComboBox5.Items"), resources.GetString("ComboBox5.Items1"), resources.GetString("ComboBox5.Items2"), resources.GetString("ComboBox5.Items3"), resources.GetString("ComboBox5.Items4"), resources.GetString("ComboBox5.Items5"), resources.GetString("ComboBox5.Items6"), resources.GetString("ComboBox5.Items7"), resources.GetString("ComboBox5.Items8"), resources.GetString("ComboBox5.Items9")})
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.Name = "ComboBox5"
        resources.ApplyResources(Me.Button41, "Button41")
        Me.Button41.Name = "Button41"
        Me.Button41.UseVisualStyleBackColor = True
        Me.PictureBox17.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabStop = False
        resources.ApplyResources(Me.Label735, "Label735")
        Me.Label735.Name = "Label735"
        resources.ApplyResources(Me.Label736, "Label736")
        Me.Label736.Name = "Label736"
        resources.ApplyResources(Me.NumericUpDown108, "NumericUpDown108")
        Me.NumericUpDown108.Maximum = New Decimal(New Integer() {2000000, 0, 0, 0})
        Me.NumericUpDown108.Name = "NumericUpDown108"
        Me.NumericUpDown108.Value = New Decimal(New Integer() {500, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown109, "NumericUpDown109")
        Me.NumericUpDown109.Maximum = New Decimal(New Integer() {200000, 0, 0, 0})
        Me.NumericUpDown109.Name = "NumericUpDown109"
        Me.NumericUpDown109.Value = New Decimal(New Integer() {300, 0, 0, 0})
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button36, "Button36")
        Me.Button36.Name = "Button36"
        Me.Button36.UseVisualStyleBackColor = True
        Me.TabPage19.Controls.Add(Me.ComboBox6)
        Me.TabPage19.Controls.Add(Me.Button42)
        Me.TabPage19.Controls.Add(Me.PictureBox18)
        Me.TabPage19.Controls.Add(Me.Label737)
        Me.TabPage19.Controls.Add(Me.Label738)
        Me.TabPage19.Controls.Add(Me.NumericUpDown110)
        Me.TabPage19.Controls.Add(Me.NumericUpDown111)
        Me.TabPage19.Controls.Add(Me.CheckBox11)
        Me.TabPage19.Controls.Add(Me.Button37)
        resources.ApplyResources(Me.TabPage19, "TabPage19")
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.UseVisualStyleBackColor = True
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {resources.GetString("ComboBox6.Items"), resources.GetString("ComboBox6.Items1"), resources.GetString("ComboBox6.Items2"), resources.GetString("ComboBox6.Items3"), resources.GetString("ComboBox6.Items4"), resources.GetString("ComboBox6.Items5"), resources.GetString("ComboBox6.Items6"), resources.GetString("ComboBox6.Items7"), resources.GetString("ComboBox6.Items8"), resources.GetString("ComboBox6.Items9")})
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.Name = "ComboBox6"
        resources.ApplyResources(Me.Button42, "Button42")
        Me.Button42.Name = "Button42"
        Me.Button42.UseVisualStyleBackColor = True
        Me.PictureBox18.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.PictureBox18, "PictureBox18")
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.TabStop = False
        resources.ApplyResources(Me.Label737, "Label737")
        Me.Label737.Name = "Label737"
        resources.ApplyResources(Me.Label738, "Label738")
        Me.Label738.Name = "Label738"
        resources.ApplyResources(Me.NumericUpDown110, "NumericUpDown110")
        Me.NumericUpDown110.Maximum = New Decimal(New Integer() {200000, 0, 0, 0})
        Me.NumericUpDown110.Name = "NumericUpDown110"
        Me.NumericUpDown110.Value = New Decimal(New Integer() {500, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown111, "NumericUpDown111")
        Me.NumericUpDown111.Maximum = New Decimal(New Integer() {200000, 0, 0, 0})
        Me.NumericUpDown111.Name = "NumericUpDown111"
        Me.NumericUpDown111.Value = New Decimal(New Integer() {300, 0, 0, 0})
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button37, "Button37")
        Me.Button37.Name = "Button37"
        Me.Button37.UseVisualStyleBackColor = True
        Me.TabPage21.Controls.Add(Me.ComboBox7)
        Me.TabPage21.Controls.Add(Me.Button43)
        Me.TabPage21.Controls.Add(Me.PictureBox19)
        Me.TabPage21.Controls.Add(Me.Label739)
        Me.TabPage21.Controls.Add(Me.Label740)
        Me.TabPage21.Controls.Add(Me.NumericUpDown112)
        Me.TabPage21.Controls.Add(Me.NumericUpDown113)
        Me.TabPage21.Controls.Add(Me.CheckBox12)
        Me.TabPage21.Controls.Add(Me.Button38)
        resources.ApplyResources(Me.TabPage21, "TabPage21")
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.UseVisualStyleBackColor = True
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {resources.GetString("ComboBox7.Items"), resources.GetString("ComboBox7.Items1"), resources.GetString("ComboBox7.Items2"), resources.GetString("ComboBox7.Items3"), resources.GetString("ComboBox7.Items4"), resources.GetString("ComboBox7.Items5"), resources.GetString("ComboBox7.Items6"), resources.GetString("ComboBox7.Items7"), resources.GetString("ComboBox7.Items8"), resources.GetString("ComboBox7.Items9")})
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.Name = "ComboBox7"
        resources.ApplyResources(Me.Button43, "Button43")
        Me.Button43.Name = "Button43"
        Me.Button43.UseVisualStyleBackColor = True
        Me.PictureBox19.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.PictureBox19, "PictureBox19")
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.TabStop = False
        resources.ApplyResources(Me.Label739, "Label739")
        Me.Label739.Name = "Label739"
        resources.ApplyResources(Me.Label740, "Label740")
        Me.Label740.Name = "Label740"
        resources.ApplyResources(Me.NumericUpDown112, "NumericUpDown112")
        Me.NumericUpDown112.Maximum = New Decimal(New Integer() {200000, 0, 0, 0})
        Me.NumericUpDown112.Name = "NumericUpDown112"
        Me.NumericUpDown112.Value = New Decimal(New Integer() {500, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown113, "NumericUpDown113")
        Me.NumericUpDown113.Maximum = New Decimal(New Integer() {200000, 0, 0, 0})
        Me.NumericUpDown113.Name = "NumericUpDown113"
        Me.NumericUpDown113.Value = New Decimal(New Integer() {300, 0, 0, 0})
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button38, "Button38")
        Me.Button38.Name = "Button38"
        Me.Button38.UseVisualStyleBackColor = True
        Me.TabPage11.Controls.Add(Me.GroupBox18)
        Me.TabPage11.Controls.Add(Me.cx)
        Me.TabPage11.Controls.Add(Me.none)
        Me.TabPage11.Controls.Add(Me.GroupBox11)
        Me.TabPage11.Controls.Add(Me.retro)
        Me.TabPage11.Controls.Add(Me.mid)
        Me.TabPage11.Controls.Add(Me.ante)
        Me.TabPage11.Controls.Add(Me.Madd)
        Me.TabPage11.Controls.Add(Me.Label216)
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        Me.GroupBox18.Controls.Add(Me.Button33)
        Me.GroupBox18.Controls.Add(Me.Corient)
        Me.GroupBox18.Controls.Add(Me.Label215)
        Me.GroupBox18.Controls.Add(Me.Label214)
        Me.GroupBox18.Controls.Add(Me.Label213)
        Me.GroupBox18.Controls.Add(Me.Label212)
        Me.GroupBox18.Controls.Add(Me.clen)
        Me.GroupBox18.Controls.Add(Me.ulen)
        Me.GroupBox18.Controls.Add(Me.Label211)
        Me.GroupBox18.Controls.Add(Me.Uorient)
        Me.GroupBox18.Controls.Add(Me.Label210)
        Me.GroupBox18.Controls.Add(Me.Maccess)
        Me.GroupBox18.Controls.Add(Me.Label209)
        Me.GroupBox18.Controls.Add(Me.Mdate)
        Me.GroupBox18.Controls.Add(Me.Label208)
        Me.GroupBox18.Controls.Add(Me.mock)
        Me.GroupBox18.Controls.Add(Me.Label207)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        resources.ApplyResources(Me.Button33, "Button33")
        Me.Button33.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button33.Name = "Button33"
        Me.Button33.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Corient, "Corient")
        Me.Corient.ForeColor = System.Drawing.Color.Indigo
        Me.Corient.FormattingEnabled = True
        Me.Corient.Items.AddRange(New Object() {resources.GetString("Corient.Items"), resources.GetString("Corient.Items1"), resources.GetString("Corient.Items2"), resources.GetString("Corient.Items3"), resources.GetString("Corient.Items4"), resources.GetString("Corient.Items5"), resources.GetString("Corient.Items6"), resources.GetString("Corient.Items7"), resources.GetString("Corient.Items8"), resources.GetString("Corient.Items9")})
        Me.Corient.Name = "Corient"
        resources.ApplyResources(Me.Label215, "Label215")
        Me.Label215.ForeColor = System.Drawing.Color.Navy
        Me.Label215.Name = "Label215"
        resources.ApplyResources(Me.Label214, "Label214")
        Me.Label214.ForeColor = System.Drawing.Color.Navy
        Me.Label214.Name = "Label214"
        resources.ApplyResources(Me.Label213, "Label213")
        Me.Label213.ForeColor = System.Drawing.Color.Navy
        Me.Label213.Name = "Label213"
        resources.ApplyResources(Me.Label212, "Label212")
        Me.Label212.ForeColor = System.Drawing.Color.Navy
        Me.Label212.Name = "Label212"
        resources.ApplyResources(Me.clen, "clen")
        Me.clen.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.clen.Name = "clen"
        resources.ApplyResources(Me.ulen, "ulen")
        Me.ulen.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.ulen.Name = "ulen"
        resources.ApplyResources(Me.Label211, "Label211")
        Me.Label211.ForeColor = System.Drawing.Color.Navy
        Me.Label211.Name = "Label211"
        resources.ApplyResources(Me.Uorient, "Uorient")
        Me.Uorient.ForeColor = System.Drawing.Color.Indigo
        Me.Uorient.FormattingEnabled = True
        Me.Uorient.Items.AddRange(New Object() {resources.GetString("Uorient.Items"), resources.GetString("Uorient.Items1"), resources.GetString("Uorient.Items2"), resources.GetString("Uorient.Items3")})
        Me.Uorient.Name = "Uorient"
        resources.ApplyResources(Me.Label210, "Label210")
        Me.Label210.ForeColor = System.Drawing.Color.Navy
        Me.Label210.Name = "Label210"
        resources.ApplyResources(Me.Maccess, "Maccess")
        Me.Maccess.ForeColor = System.Drawing.Color.Indigo
        Me.Maccess.FormattingEnabled = True
        Me.Maccess.Items.AddRange(New Object() {resources.GetString("Maccess.Items"), resources.GetString("Maccess.Items1")})
        Me.Maccess.Name = "Maccess"
        resources.ApplyResources(Me.Label209, "Label209")
        Me.Label209.ForeColor = System.Drawing.Color.Navy
        Me.Label209.Name = "Label209"
        resources.ApplyResources(Me.Mdate, "Mdate")
        Me.Mdate.Name = "Mdate"
        resources.ApplyResources(Me.Label208, "Label208")
        Me.Label208.ForeColor = System.Drawing.Color.Navy
        Me.Label208.Name = "Label208"
        resources.ApplyResources(Me.mock, "mock")
        Me.mock.ForeColor = System.Drawing.Color.Indigo
        Me.mock.FormattingEnabled = True
        Me.mock.Items.AddRange(New Object() {resources.GetString("mock.Items"), resources.GetString("mock.Items1")})
        Me.mock.Name = "mock"
        resources.ApplyResources(Me.Label207, "Label207")
        Me.Label207.ForeColor = System.Drawing.Color.Navy
        Me.Label207.Name = "Label207"
        resources.ApplyResources(Me.cx, "cx")
        Me.cx.Name = "cx"
        Me.cx.TabStop = False
        resources.ApplyResources(Me.none, "none")
        Me.none.Name = "none"
        Me.none.TabStop = False
        Me.GroupBox11.Controls.Add(Me.clength)
        Me.GroupBox11.Controls.Add(Me.ulength)
        Me.GroupBox11.Controls.Add(Me.Label126)
        Me.GroupBox11.Controls.Add(Me.Label124)
        Me.GroupBox11.Controls.Add(Me.Label122)
        Me.GroupBox11.Controls.Add(Me.Label120)
        Me.GroupBox11.Controls.Add(Me.Label118)
        Me.GroupBox11.Controls.Add(Me.Label116)
        Me.GroupBox11.Controls.Add(Me.LP)
        Me.GroupBox11.Controls.Add(Me.Left)
        Me.GroupBox11.Controls.Add(Me.LA)
        Me.GroupBox11.Controls.Add(Me.post)
        Me.GroupBox11.Controls.Add(Me.mids)
        Me.GroupBox11.Controls.Add(Me.Ant)
        Me.GroupBox11.Controls.Add(Me.RP)
        Me.GroupBox11.Controls.Add(Me.right)
        Me.GroupBox11.Controls.Add(Me.RA)
        Me.GroupBox11.Controls.Add(Me.uterus)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Indigo
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        resources.ApplyResources(Me.clength, "clength")
        Me.clength.ForeColor = System.Drawing.Color.Navy
        Me.clength.Name = "clength"
        resources.ApplyResources(Me.ulength, "ulength")
        Me.ulength.ForeColor = System.Drawing.Color.Navy
        Me.ulength.Name = "ulength"
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.Color.Navy
        Me.Label126.Name = "Label126"
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.ForeColor = System.Drawing.Color.Navy
        Me.Label124.Name = "Label124"
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.ForeColor = System.Drawing.Color.Navy
        Me.Label122.Name = "Label122"
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.Color.Navy
        Me.Label120.Name = "Label120"
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.ForeColor = System.Drawing.Color.Navy
        Me.Label118.Name = "Label118"
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.Navy
        Me.Label116.Name = "Label116"
        Me.LP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.LP, "LP")
        Me.LP.Name = "LP"
        Me.LP.TabStop = False
        Me.Left.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Left, "Left")
        Me.Left.Name = "Left"
        Me.Left.TabStop = False
        Me.LA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.LA, "LA")
        Me.LA.Name = "LA"
        Me.LA.TabStop = False
        Me.post.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.post, "post")
        Me.post.Name = "post"
        Me.post.TabStop = False
        Me.mids.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.mids, "mids")
        Me.mids.Name = "mids"
        Me.mids.TabStop = False
        Me.Ant.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Ant, "Ant")
        Me.Ant.Name = "Ant"
        Me.Ant.TabStop = False
        Me.RP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.RP, "RP")
        Me.RP.Name = "RP"
        Me.RP.TabStop = False
        Me.right.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.right, "right")
        Me.right.Name = "right"
        Me.right.TabStop = False
        Me.RA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.RA, "RA")
        Me.RA.Name = "RA"
        Me.RA.TabStop = False
        Me.uterus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.uterus, "uterus")
        Me.uterus.Name = "uterus"
        Me.uterus.TabStop = False
        resources.ApplyResources(Me.retro, "retro")
        Me.retro.Name = "retro"
        Me.retro.TabStop = False
        resources.ApplyResources(Me.mid, "mid")
        Me.mid.Name = "mid"
        Me.mid.TabStop = False
        resources.ApplyResources(Me.ante, "ante")
        Me.ante.Name = "ante"
        Me.ante.TabStop = False
        Me.Madd.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.Madd, "Madd")
        Me.Madd.Name = "Madd"
        resources.ApplyResources(Me.Label216, "Label216")
        Me.Label216.ForeColor = System.Drawing.Color.Navy
        Me.Label216.Name = "Label216"
        Me.TabPage7.Controls.Add(Me.GroupBox22)
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        Me.GroupBox22.Controls.Add(Me.TabControl2)
        resources.ApplyResources(Me.GroupBox22, "GroupBox22")
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.TabStop = False
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Multiline = True
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabPage8.Controls.Add(Me.Button7)
        Me.TabPage8.Controls.Add(Me.Label190)
        Me.TabPage8.Controls.Add(Me.RadioButton13)
        Me.TabPage8.Controls.Add(Me.Label186)
        Me.TabPage8.Controls.Add(Me.RadioButton8)
        Me.TabPage8.Controls.Add(Me.Label187)
        Me.TabPage8.Controls.Add(Me.RadioButton9)
        Me.TabPage8.Controls.Add(Me.Label188)
        Me.TabPage8.Controls.Add(Me.RadioButton10)
        Me.TabPage8.Controls.Add(Me.Label189)
        Me.TabPage8.Controls.Add(Me.Label254)
        Me.TabPage8.Controls.Add(Me.RadioButton11)
        Me.TabPage8.Controls.Add(Me.RadioButton12)
        Me.TabPage8.Controls.Add(Me.PictureBox152)
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label190, "Label190")
        Me.Label190.ForeColor = System.Drawing.Color.Black
        Me.Label190.Name = "Label190"
        resources.ApplyResources(Me.RadioButton13, "RadioButton13")
        Me.RadioButton13.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label186, "Label186")
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.Name = "Label186"
        resources.ApplyResources(Me.RadioButton8, "RadioButton8")
        Me.RadioButton8.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label187, "Label187")
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.Name = "Label187"
        resources.ApplyResources(Me.RadioButton9, "RadioButton9")
        Me.RadioButton9.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label188, "Label188")
        Me.Label188.ForeColor = System.Drawing.Color.Black
        Me.Label188.Name = "Label188"
        resources.ApplyResources(Me.RadioButton10, "RadioButton10")
        Me.RadioButton10.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label189, "Label189")
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.Name = "Label189"
        resources.ApplyResources(Me.Label254, "Label254")
        Me.Label254.ForeColor = System.Drawing.Color.Black
        Me.Label254.Name = "Label254"
        resources.ApplyResources(Me.RadioButton11, "RadioButton11")
        Me.RadioButton11.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton12, "RadioButton12")
        Me.RadioButton12.Checked = True
        Me.RadioButton12.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.PictureBox152, "PictureBox152")
        Me.PictureBox152.Name = "PictureBox152"
        Me.PictureBox152.TabStop = False
        Me.TabPage9.Controls.Add(Me.GroupBox19)
        Me.TabPage9.Controls.Add(Me.PictureBox159)
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        Me.GroupBox19.Controls.Add(Me.Button9)
        Me.GroupBox19.Controls.Add(Me.GroupBox12)
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        Me.GroupBox12.Controls.Add(Me.Label196)
        Me.GroupBox12.Controls.Add(Me.RadioButton20)
        Me.GroupBox12.Controls.Add(Me.PictureBox154)
        Me.GroupBox12.Controls.Add(Me.Label197)
        Me.GroupBox12.Controls.Add(Me.PictureBox155)
        Me.GroupBox12.Controls.Add(Me.RadioButton15)
        Me.GroupBox12.Controls.Add(Me.PictureBox156)
        Me.GroupBox12.Controls.Add(Me.PictureBox157)
        Me.GroupBox12.Controls.Add(Me.RadioButton16)
        Me.GroupBox12.Controls.Add(Me.Label198)
        Me.GroupBox12.Controls.Add(Me.Label200)
        Me.GroupBox12.Controls.Add(Me.Label199)
        Me.GroupBox12.Controls.Add(Me.PictureBox158)
        Me.GroupBox12.Controls.Add(Me.RadioButton17)
        Me.GroupBox12.Controls.Add(Me.RadioButton18)
        Me.GroupBox12.Controls.Add(Me.PictureBox153)
        Me.GroupBox12.Controls.Add(Me.Label195)
        Me.GroupBox12.Controls.Add(Me.RadioButton19)
        Me.GroupBox12.Controls.Add(Me.RadioButton14)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        resources.ApplyResources(Me.Label196, "Label196")
        Me.Label196.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label196.Name = "Label196"
        resources.ApplyResources(Me.RadioButton20, "RadioButton20")
        Me.RadioButton20.Checked = True
        Me.RadioButton20.ForeColor = System.Drawing.Color.DarkRed
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.UseVisualStyleBackColor = True
        Me.PictureBox154.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox154, "PictureBox154")
        Me.PictureBox154.Name = "PictureBox154"
        Me.PictureBox154.TabStop = False
        resources.ApplyResources(Me.Label197, "Label197")
        Me.Label197.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label197.Name = "Label197"
        Me.PictureBox155.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox155, "PictureBox155")
        Me.PictureBox155.Name = "PictureBox155"
        Me.PictureBox155.TabStop = False
        resources.ApplyResources(Me.RadioButton15, "RadioButton15")
        Me.RadioButton15.ForeColor = System.Drawing.Color.DarkRed
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.UseVisualStyleBackColor = True
        Me.PictureBox156.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox156, "PictureBox156")
        Me.PictureBox156.Name = "PictureBox156"
        Me.PictureBox156.TabStop = False
        Me.PictureBox157.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox157, "PictureBox157")
        Me.PictureBox157.Name = "PictureBox157"
        Me.PictureBox157.TabStop = False
        resources.ApplyResources(Me.RadioButton16, "RadioButton16")
        Me.RadioButton16.ForeColor = System.Drawing.Color.DarkRed
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label198, "Label198")
        Me.Label198.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label198.Name = "Label198"
        resources.ApplyResources(Me.Label200, "Label200")
        Me.Label200.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label200.Name = "Label200"
        resources.ApplyResources(Me.Label199, "Label199")
        Me.Label199.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label199.Name = "Label199"
        Me.PictureBox158.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox158, "PictureBox158")
        Me.PictureBox158.Name = "PictureBox158"
        Me.PictureBox158.TabStop = False
        resources.ApplyResources(Me.RadioButton17, "RadioButton17")
        Me.RadioButton17.ForeColor = System.Drawing.Color.DarkRed
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton18, "RadioButton18")
        Me.RadioButton18.ForeColor = System.Drawing.Color.DarkRed
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.UseVisualStyleBackColor = True
        Me.PictureBox153.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox153, "PictureBox153")
        Me.PictureBox153.Name = "PictureBox153"
        Me.PictureBox153.TabStop = False
        resources.ApplyResources(Me.Label195, "Label195")
        Me.Label195.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label195.Name = "Label195"
        resources.ApplyResources(Me.RadioButton19, "RadioButton19")
        Me.RadioButton19.ForeColor = System.Drawing.Color.DarkRed
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton14, "RadioButton14")
        Me.RadioButton14.ForeColor = System.Drawing.Color.DarkRed
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.PictureBox159, "PictureBox159")
        Me.PictureBox159.Name = "PictureBox159"
        Me.PictureBox159.TabStop = False
        Me.TabPage13.Controls.Add(Me.Button48)
        Me.TabPage13.Controls.Add(Me.Button11)
        Me.TabPage13.Controls.Add(Me.GroupBox20)
        Me.TabPage13.Controls.Add(Me.Button10)
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button48, "Button48")
        Me.Button48.Name = "Button48"
        Me.Button48.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button11, "Button11")
        Me.Button11.Name = "Button11"
        Me.Button11.UseVisualStyleBackColor = True
        Me.GroupBox20.Controls.Add(Me.RichTextBox26)
        Me.GroupBox20.Controls.Add(Me.RichTextBox25)
        Me.GroupBox20.Controls.Add(Me.Label713)
        Me.GroupBox20.Controls.Add(Me.Label712)
        Me.GroupBox20.Controls.Add(Me.RichTextBox17)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown84)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown85)
        Me.GroupBox20.Controls.Add(Me.RichTextBox18)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown86)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown87)
        Me.GroupBox20.Controls.Add(Me.RichTextBox19)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown88)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown89)
        Me.GroupBox20.Controls.Add(Me.RichTextBox20)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown90)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown91)
        Me.GroupBox20.Controls.Add(Me.RadioButton24)
        Me.GroupBox20.Controls.Add(Me.RichTextBox21)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown92)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown93)
        Me.GroupBox20.Controls.Add(Me.RichTextBox22)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown94)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown95)
        Me.GroupBox20.Controls.Add(Me.RichTextBox23)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown96)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown97)
        Me.GroupBox20.Controls.Add(Me.RichTextBox24)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown98)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown99)
        Me.GroupBox20.Controls.Add(Me.RadioButton25)
        Me.GroupBox20.Controls.Add(Me.RichTextBox9)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown68)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown69)
        Me.GroupBox20.Controls.Add(Me.RichTextBox10)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown70)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown71)
        Me.GroupBox20.Controls.Add(Me.RichTextBox11)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown72)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown73)
        Me.GroupBox20.Controls.Add(Me.RichTextBox12)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown74)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown75)
        Me.GroupBox20.Controls.Add(Me.RadioButton22)
        Me.GroupBox20.Controls.Add(Me.RichTextBox13)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown76)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown77)
        Me.GroupBox20.Controls.Add(Me.RichTextBox14)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown78)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown79)
        Me.GroupBox20.Controls.Add(Me.RichTextBox15)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown80)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown81)
        Me.GroupBox20.Controls.Add(Me.RichTextBox16)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown82)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown83)
        Me.GroupBox20.Controls.Add(Me.RadioButton23)
        Me.GroupBox20.Controls.Add(Me.RichTextBox5)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown55)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown56)
        Me.GroupBox20.Controls.Add(Me.RichTextBox6)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown59)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown60)
        Me.GroupBox20.Controls.Add(Me.RichTextBox7)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown63)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown64)
        Me.GroupBox20.Controls.Add(Me.RichTextBox8)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown66)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown67)
        Me.GroupBox20.Controls.Add(Me.RadioButton21)
        Me.GroupBox20.Controls.Add(Me.RichTextBox3)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown47)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown48)
        Me.GroupBox20.Controls.Add(Me.Label149)
        Me.GroupBox20.Controls.Add(Me.Label152)
        Me.GroupBox20.Controls.Add(Me.Label180)
        Me.GroupBox20.Controls.Add(Me.Label181)
        Me.GroupBox20.Controls.Add(Me.RichTextBox4)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown51)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown52)
        Me.GroupBox20.Controls.Add(Me.Label182)
        Me.GroupBox20.Controls.Add(Me.Label183)
        Me.GroupBox20.Controls.Add(Me.Label184)
        Me.GroupBox20.Controls.Add(Me.Label185)
        Me.GroupBox20.Controls.Add(Me.RichTextBox2)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown45)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown46)
        Me.GroupBox20.Controls.Add(Me.Label139)
        Me.GroupBox20.Controls.Add(Me.Label141)
        Me.GroupBox20.Controls.Add(Me.Label145)
        Me.GroupBox20.Controls.Add(Me.Label147)
        Me.GroupBox20.Controls.Add(Me.RichTextBox1)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox20.Controls.Add(Me.Label137)
        Me.GroupBox20.Controls.Add(Me.Label136)
        Me.GroupBox20.Controls.Add(Me.Label135)
        Me.GroupBox20.Controls.Add(Me.Label133)
        Me.GroupBox20.Controls.Add(Me.RadioButton7)
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        Me.RichTextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox26, "RichTextBox26")
        Me.RichTextBox26.ForeColor = System.Drawing.Color.Sienna
        Me.RichTextBox26.Name = "RichTextBox26"
        Me.RichTextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox25, "RichTextBox25")
        Me.RichTextBox25.ForeColor = System.Drawing.Color.Sienna
        Me.RichTextBox25.Name = "RichTextBox25"
        resources.ApplyResources(Me.Label713, "Label713")
        Me.Label713.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label713.Name = "Label713"
        resources.ApplyResources(Me.Label712, "Label712")
        Me.Label712.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label712.Name = "Label712"
        resources.ApplyResources(Me.RichTextBox17, "RichTextBox17")
        Me.RichTextBox17.Name = "RichTextBox17"
        resources.ApplyResources(Me.NumericUpDown84, "NumericUpDown84")
        Me.NumericUpDown84.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown84.Name = "NumericUpDown84"
        resources.ApplyResources(Me.NumericUpDown85, "NumericUpDown85")
        Me.NumericUpDown85.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown85.Name = "NumericUpDown85"
        resources.ApplyResources(Me.RichTextBox18, "RichTextBox18")
        Me.RichTextBox18.Name = "RichTextBox18"
        resources.ApplyResources(Me.NumericUpDown86, "NumericUpDown86")
        Me.NumericUpDown86.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown86.Name = "NumericUpDown86"
        resources.ApplyResources(Me.NumericUpDown87, "NumericUpDown87")
        Me.NumericUpDown87.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown87.Name = "NumericUpDown87"
        resources.ApplyResources(Me.RichTextBox19, "RichTextBox19")
        Me.RichTextBox19.Name = "RichTextBox19"
        resources.ApplyResources(Me.NumericUpDown88, "NumericUpDown88")
        Me.NumericUpDown88.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown88.Name = "NumericUpDown88"
        resources.ApplyResources(Me.NumericUpDown89, "NumericUpDown89")
        Me.NumericUpDown89.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown89.Name = "NumericUpDown89"
        resources.ApplyResources(Me.RichTextBox20, "RichTextBox20")
        Me.RichTextBox20.Name = "RichTextBox20"
        resources.ApplyResources(Me.NumericUpDown90, "NumericUpDown90")
        Me.NumericUpDown90.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown90.Name = "NumericUpDown90"
        resources.ApplyResources(Me.NumericUpDown91, "NumericUpDown91")
        Me.NumericUpDown91.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown91.Name = "NumericUpDown91"
        resources.ApplyResources(Me.RadioButton24, "RadioButton24")
        Me.RadioButton24.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RichTextBox21, "RichTextBox21")
        Me.RichTextBox21.Name = "RichTextBox21"
        resources.ApplyResources(Me.NumericUpDown92, "NumericUpDown92")
        Me.NumericUpDown92.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown92.Name = "NumericUpDown92"
        resources.ApplyResources(Me.NumericUpDown93, "NumericUpDown93")
        Me.NumericUpDown93.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown93.Name = "NumericUpDown93"
        resources.ApplyResources(Me.RichTextBox22, "RichTextBox22")
        Me.RichTextBox22.Name = "RichTextBox22"
        resources.ApplyResources(Me.NumericUpDown94, "NumericUpDown94")
        Me.NumericUpDown94.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown94.Name = "NumericUpDown94"
        resources.ApplyResources(Me.NumericUpDown95, "NumericUpDown95")
        Me.NumericUpDown95.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown95.Name = "NumericUpDown95"
        resources.ApplyResources(Me.RichTextBox23, "RichTextBox23")
        Me.RichTextBox23.Name = "RichTextBox23"
        resources.ApplyResources(Me.NumericUpDown96, "NumericUpDown96")
        Me.NumericUpDown96.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown96.Name = "NumericUpDown96"
        resources.ApplyResources(Me.NumericUpDown97, "NumericUpDown97")
        Me.NumericUpDown97.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown97.Name = "NumericUpDown97"
        resources.ApplyResources(Me.RichTextBox24, "RichTextBox24")
        Me.RichTextBox24.Name = "RichTextBox24"
        resources.ApplyResources(Me.NumericUpDown98, "NumericUpDown98")
        Me.NumericUpDown98.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown98.Name = "NumericUpDown98"
        resources.ApplyResources(Me.NumericUpDown99, "NumericUpDown99")
        Me.NumericUpDown99.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown99.Name = "NumericUpDown99"
        resources.ApplyResources(Me.RadioButton25, "RadioButton25")
        Me.RadioButton25.ForeColor = System.Drawing.Color.Chocolate
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RichTextBox9, "RichTextBox9")
        Me.RichTextBox9.Name = "RichTextBox9"
        resources.ApplyResources(Me.NumericUpDown68, "NumericUpDown68")
        Me.NumericUpDown68.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown68.Name = "NumericUpDown68"
        resources.ApplyResources(Me.NumericUpDown69, "NumericUpDown69")
        Me.NumericUpDown69.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown69.Name = "NumericUpDown69"
        resources.ApplyResources(Me.RichTextBox10, "RichTextBox10")
        Me.RichTextBox10.Name = "RichTextBox10"
        resources.ApplyResources(Me.NumericUpDown70, "NumericUpDown70")
        Me.NumericUpDown70.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown70.Name = "NumericUpDown70"
        resources.ApplyResources(Me.NumericUpDown71, "NumericUpDown71")
        Me.NumericUpDown71.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown71.Name = "NumericUpDown71"
        resources.ApplyResources(Me.RichTextBox11, "RichTextBox11")
        Me.RichTextBox11.Name = "RichTextBox11"
        resources.ApplyResources(Me.NumericUpDown72, "NumericUpDown72")
        Me.NumericUpDown72.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown72.Name = "NumericUpDown72"
        resources.ApplyResources(Me.NumericUpDown73, "NumericUpDown73")
        Me.NumericUpDown73.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.NumericUpDown73.Name = "NumericUpDown73"
    End Sub

End Class
