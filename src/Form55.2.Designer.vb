Partial Class Form55
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form55))
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Management = New System.Windows.Forms.RichTextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.diagnosis = New System.Windows.Forms.RichTextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox2 = New IVF_core.FindRichTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.menopause = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.hrt = New System.Windows.Forms.ComboBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Pelvic = New System.Windows.Forms.RichTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Abdominal = New System.Windows.Forms.RichTextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.BMI = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.weight = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.HR = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.BP = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Gs = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.cups = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CheckBox50 = New System.Windows.Forms.CheckBox()
        Me.CheckBox49 = New System.Windows.Forms.CheckBox()
        Me.CheckBox48 = New System.Windows.Forms.CheckBox()
        Me.CheckBox47 = New System.Windows.Forms.CheckBox()
        Me.CheckBox46 = New System.Windows.Forms.CheckBox()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.CheckBox44 = New System.Windows.Forms.CheckBox()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.obcomp = New System.Windows.Forms.TextBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.surgeries = New System.Windows.Forms.TextBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.androgen = New System.Windows.Forms.ComboBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.dysp = New System.Windows.Forms.ComboBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Durations = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.type = New System.Windows.Forms.ComboBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.site = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.cycle = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Period = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.HPI = New System.Windows.Forms.RichTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Duration = New System.Windows.Forms.TextBox()
        Me.complaint = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.RF = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.contraception2 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.contraception = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.complications = New System.Windows.Forms.TextBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.last = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.dys = New System.Windows.Forms.ComboBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.clots = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.volume = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.regularity = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CC = New System.Windows.Forms.TextBox()
        Me.PP = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LMP = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.menarche = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CheckBox53 = New System.Windows.Forms.CheckBox()
        Me.CheckBox52 = New System.Windows.Forms.CheckBox()
        Me.CheckBox51 = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.colon = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.uterine = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ovarian = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.breast = New System.Windows.Forms.TextBox()
        Me.POF = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.surgical = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.medical = New System.Windows.Forms.TextBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.meds = New System.Windows.Forms.TextBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.sexual2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.sexual = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.hba1c = New System.Windows.Forms.TextBox()
        Me.CheckBox64 = New System.Windows.Forms.CheckBox()
        Me.OH = New System.Windows.Forms.RichTextBox()
        Me.CheckBox63 = New System.Windows.Forms.CheckBox()
        Me.lapar = New System.Windows.Forms.RichTextBox()
        Me.CheckBox62 = New System.Windows.Forms.CheckBox()
        Me.HCS = New System.Windows.Forms.RichTextBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.HSG = New System.Windows.Forms.RichTextBox()
        Me.CheckBox61 = New System.Windows.Forms.CheckBox()
        Me.amh = New System.Windows.Forms.TextBox()
        Me.CheckBox60 = New System.Windows.Forms.CheckBox()
        Me.lipid = New System.Windows.Forms.TextBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.Testo = New System.Windows.Forms.TextBox()
        Me.CheckBox59 = New System.Windows.Forms.CheckBox()
        Me.HOP = New System.Windows.Forms.TextBox()
        Me.CheckBox58 = New System.Windows.Forms.CheckBox()
        Me.fsh = New System.Windows.Forms.TextBox()
        Me.CheckBox57 = New System.Windows.Forms.CheckBox()
        Me.prolactin = New System.Windows.Forms.TextBox()
        Me.CheckBox56 = New System.Windows.Forms.CheckBox()
        Me.tsh = New System.Windows.Forms.TextBox()
        Me.CheckBox55 = New System.Windows.Forms.CheckBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.CheckBox54 = New System.Windows.Forms.CheckBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.semens = New System.Windows.Forms.RichTextBox()
        Me.usus = New System.Windows.Forms.RichTextBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.progesterone = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.age = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.names = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Ps = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.CN = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.font = New System.Windows.Forms.ComboBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label13.Location = New System.Drawing.Point(179, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 18)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "Menstrual history"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Location = New System.Drawing.Point(887, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 20)
        Me.Label4.TabIndex = 131
        Me.Label4.Text = "Name"
        'PictureBox17
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(8, 9)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(210, 42)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 124
        Me.PictureBox17.TabStop = False
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label56.Location = New System.Drawing.Point(194, 148)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(145, 18)
        Me.Label56.TabIndex = 156
        Me.Label56.Text = "Management plan"
        'Management
        Me.Management.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Management.ForeColor = System.Drawing.Color.SteelBlue
        Me.Management.Location = New System.Drawing.Point(38, 181)
        Me.Management.Name = "Management"
        Me.Management.Size = New System.Drawing.Size(451, 90)
        Me.Management.TabIndex = 155
        Me.Management.Text = ""
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label58.Location = New System.Drawing.Point(194, 10)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(145, 18)
        Me.Label58.TabIndex = 154
        Me.Label58.Text = "Possible diagnoses"
        'diagnosis
        Me.diagnosis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.diagnosis.ForeColor = System.Drawing.Color.SteelBlue
        Me.diagnosis.Location = New System.Drawing.Point(38, 43)
        Me.diagnosis.Name = "diagnosis"
        Me.diagnosis.Size = New System.Drawing.Size(451, 90)
        Me.diagnosis.TabIndex = 153
        Me.diagnosis.Text = ""
        'TabPage6
        Me.TabPage6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage6.Controls.Add(Me.Label56)
        Me.TabPage6.Controls.Add(Me.Management)
        Me.TabPage6.Controls.Add(Me.Label58)
        Me.TabPage6.Controls.Add(Me.diagnosis)
        Me.TabPage6.ForeColor = System.Drawing.Color.DarkCyan
        Me.TabPage6.Location = New System.Drawing.Point(4, 29)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(511, 656)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "IRP"
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.RichTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.menopause)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.hrt)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(859, 694)
        Me.GroupBox1.TabIndex = 128
        Me.GroupBox1.TabStop = False
        'RichTextBox2
        Me.RichTextBox2.Font = New System.Drawing.Font("Century Gothic", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(16, 24)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(829, 652)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.Text = ""
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label22.Location = New System.Drawing.Point(371, 254)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(151, 18)
        Me.Label22.TabIndex = 107
        Me.Label22.Text = "Menopausal history"
        'CheckBox4
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(349, 255)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox4.TabIndex = 108
        Me.CheckBox4.UseVisualStyleBackColor = True
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(224, 283)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(127, 17)
        Me.Label23.TabIndex = 109
        Me.Label23.Text = "Age at menopause"
        'NumericUpDown1
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown1.Location = New System.Drawing.Point(386, 281)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(56, 22)
        Me.NumericUpDown1.TabIndex = 110
        Me.NumericUpDown1.Value = New Decimal(New Integer() {50, 0, 0, 0})
        'CheckBox8
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(229, 317)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(174, 21)
        Me.CheckBox8.TabIndex = 111
        Me.CheckBox8.Text = "Menopausal symptoms"
        Me.CheckBox8.UseVisualStyleBackColor = True
        'menopause
        Me.menopause.ForeColor = System.Drawing.Color.SteelBlue
        Me.menopause.Location = New System.Drawing.Point(463, 316)
        Me.menopause.Name = "menopause"
        Me.menopause.Size = New System.Drawing.Size(197, 22)
        Me.menopause.TabIndex = 112
        'CheckBox5
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(465, 283)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(59, 21)
        Me.CheckBox5.TabIndex = 113
        Me.CheckBox5.Text = "HRT"
        Me.CheckBox5.UseVisualStyleBackColor = True
        'hrt
        Me.hrt.ForeColor = System.Drawing.Color.SteelBlue
        Me.hrt.FormattingEnabled = True
        Me.hrt.Items.AddRange(New Object() {"cyclic", "continous"})
        Me.hrt.Location = New System.Drawing.Point(535, 280)
        Me.hrt.Name = "hrt"
        Me.hrt.Size = New System.Drawing.Size(125, 24)
        Me.hrt.TabIndex = 114
        'TabPage4
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.Pelvic)
        Me.TabPage4.Controls.Add(Me.Label55)
        Me.TabPage4.Controls.Add(Me.Abdominal)
        Me.TabPage4.Controls.Add(Me.Label54)
        Me.TabPage4.Controls.Add(Me.BMI)
        Me.TabPage4.Controls.Add(Me.Label53)
        Me.TabPage4.Controls.Add(Me.weight)
        Me.TabPage4.Controls.Add(Me.Label52)
        Me.TabPage4.Controls.Add(Me.HR)
        Me.TabPage4.Controls.Add(Me.Label51)
        Me.TabPage4.Controls.Add(Me.BP)
        Me.TabPage4.Controls.Add(Me.Label50)
        Me.TabPage4.Controls.Add(Me.Label49)
        Me.TabPage4.ForeColor = System.Drawing.Color.DarkCyan
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(511, 656)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Exam"
        'Pelvic
        Me.Pelvic.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Pelvic.ForeColor = System.Drawing.Color.SteelBlue
        Me.Pelvic.Location = New System.Drawing.Point(24, 394)
        Me.Pelvic.Name = "Pelvic"
        Me.Pelvic.Size = New System.Drawing.Size(465, 181)
        Me.Pelvic.TabIndex = 157
        Me.Pelvic.Text = ""
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label55.Location = New System.Drawing.Point(190, 362)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(148, 18)
        Me.Label55.TabIndex = 156
        Me.Label55.Text = "Pelvic examination"
        'Abdominal
        Me.Abdominal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Abdominal.ForeColor = System.Drawing.Color.SteelBlue
        Me.Abdominal.Location = New System.Drawing.Point(24, 159)
        Me.Abdominal.Name = "Abdominal"
        Me.Abdominal.Size = New System.Drawing.Size(465, 181)
        Me.Abdominal.TabIndex = 155
        Me.Abdominal.Text = ""
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label54.Location = New System.Drawing.Point(173, 128)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(186, 18)
        Me.Label54.TabIndex = 154
        Me.Label54.Text = "Abdominal examination"
        'BMI
        Me.BMI.ForeColor = System.Drawing.Color.SteelBlue
        Me.BMI.Location = New System.Drawing.Point(227, 83)
        Me.BMI.Name = "BMI"
        Me.BMI.Size = New System.Drawing.Size(72, 26)
        Me.BMI.TabIndex = 149
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(179, 86)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(38, 20)
        Me.Label53.TabIndex = 148
        Me.Label53.Text = "BMI"
        'weight
        Me.weight.ForeColor = System.Drawing.Color.SteelBlue
        Me.weight.Location = New System.Drawing.Point(399, 48)
        Me.weight.Name = "weight"
        Me.weight.Size = New System.Drawing.Size(72, 26)
        Me.weight.TabIndex = 147
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(328, 51)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(61, 20)
        Me.Label52.TabIndex = 146
        Me.Label52.Text = "Weight"
        'HR
        Me.HR.ForeColor = System.Drawing.Color.SteelBlue
        Me.HR.Location = New System.Drawing.Point(227, 47)
        Me.HR.Name = "HR"
        Me.HR.Size = New System.Drawing.Size(72, 26)
        Me.HR.TabIndex = 145
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(192, 50)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(28, 20)
        Me.Label51.TabIndex = 144
        Me.Label51.Text = "HR"
        'BP
        Me.BP.ForeColor = System.Drawing.Color.SteelBlue
        Me.BP.Location = New System.Drawing.Point(65, 46)
        Me.BP.Name = "BP"
        Me.BP.Size = New System.Drawing.Size(72, 26)
        Me.BP.TabIndex = 143
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(30, 48)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(27, 20)
        Me.Label50.TabIndex = 142
        Me.Label50.Text = "BP"
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label49.Location = New System.Drawing.Point(178, 12)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(165, 18)
        Me.Label49.TabIndex = 141
        Me.Label49.Text = "General examination"
        'Button8
        Me.Button8.Location = New System.Drawing.Point(722, 13)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 49)
        Me.Button8.TabIndex = 144
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        'Gs
        Me.Gs.ForeColor = System.Drawing.Color.SteelBlue
        Me.Gs.Location = New System.Drawing.Point(1217, 40)
        Me.Gs.Name = "Gs"
        Me.Gs.Size = New System.Drawing.Size(52, 22)
        Me.Gs.TabIndex = 123
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(881, 73)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(519, 689)
        Me.TabControl1.TabIndex = 130
        'TabPage1
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.CheckBox32)
        Me.TabPage1.Controls.Add(Me.cups)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.CheckBox50)
        Me.TabPage1.Controls.Add(Me.CheckBox49)
        Me.TabPage1.Controls.Add(Me.CheckBox48)
        Me.TabPage1.Controls.Add(Me.CheckBox47)
        Me.TabPage1.Controls.Add(Me.CheckBox46)
        Me.TabPage1.Controls.Add(Me.CheckBox45)
        Me.TabPage1.Controls.Add(Me.CheckBox44)
        Me.TabPage1.Controls.Add(Me.CheckBox43)
        Me.TabPage1.Controls.Add(Me.CheckBox14)
        Me.TabPage1.Controls.Add(Me.CheckBox42)
        Me.TabPage1.Controls.Add(Me.CheckBox41)
        Me.TabPage1.Controls.Add(Me.CheckBox40)
        Me.TabPage1.Controls.Add(Me.CheckBox39)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.obcomp)
        Me.TabPage1.Controls.Add(Me.CheckBox38)
        Me.TabPage1.Controls.Add(Me.surgeries)
        Me.TabPage1.Controls.Add(Me.CheckBox37)
        Me.TabPage1.Controls.Add(Me.androgen)
        Me.TabPage1.Controls.Add(Me.CheckBox36)
        Me.TabPage1.Controls.Add(Me.CheckBox35)
        Me.TabPage1.Controls.Add(Me.CheckBox34)
        Me.TabPage1.Controls.Add(Me.CheckBox33)
        Me.TabPage1.Controls.Add(Me.CheckBox13)
        Me.TabPage1.Controls.Add(Me.dysp)
        Me.TabPage1.Controls.Add(Me.CheckBox12)
        Me.TabPage1.Controls.Add(Me.Durations)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.type)
        Me.TabPage1.Controls.Add(Me.Label60)
        Me.TabPage1.Controls.Add(Me.site)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.CheckBox27)
        Me.TabPage1.Controls.Add(Me.CheckBox18)
        Me.TabPage1.Controls.Add(Me.cycle)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Period)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.HPI)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Duration)
        Me.TabPage1.Controls.Add(Me.complaint)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1)
        Me.TabPage1.Controls.Add(Me.RF)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.ForeColor = System.Drawing.Color.DarkCyan
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(511, 656)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "HPI"
        'CheckBox32
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(14, 227)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(138, 24)
        Me.CheckBox32.TabIndex = 177
        Me.CheckBox32.Text = "Regular cycles"
        Me.CheckBox32.UseVisualStyleBackColor = True
        'cups
        Me.cups.ForeColor = System.Drawing.Color.SteelBlue
        Me.cups.Location = New System.Drawing.Point(418, 624)
        Me.cups.Name = "cups"
        Me.cups.Size = New System.Drawing.Size(64, 26)
        Me.cups.TabIndex = 176
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(326, 627)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(79, 20)
        Me.Label29.TabIndex = 175
        Me.Label29.Text = "cups/day"
        'CheckBox50
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(222, 626)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(83, 24)
        Me.CheckBox50.TabIndex = 174
        Me.CheckBox50.Text = "Coffee"
        Me.CheckBox50.UseVisualStyleBackColor = True
        'CheckBox49
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(115, 626)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(87, 24)
        Me.CheckBox49.TabIndex = 173
        Me.CheckBox49.Text = "Alcohol"
        Me.CheckBox49.UseVisualStyleBackColor = True
        'CheckBox48
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Location = New System.Drawing.Point(17, 626)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(79, 24)
        Me.CheckBox48.TabIndex = 172
        Me.CheckBox48.Text = "Smoke"
        Me.CheckBox48.UseVisualStyleBackColor = True
        'CheckBox47
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(287, 597)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(190, 24)
        Me.CheckBox47.TabIndex = 171
        Me.CheckBox47.Text = "recent contraception"
        Me.CheckBox47.UseVisualStyleBackColor = True
        'CheckBox46
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(17, 598)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(210, 24)
        Me.CheckBox46.TabIndex = 170
        Me.CheckBox46.Text = "History of chemotherapy"
        Me.CheckBox46.UseVisualStyleBackColor = True
        'CheckBox45
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(16, 570)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(377, 24)
        Me.CheckBox45.TabIndex = 169
        Me.CheckBox45.Text = "Using hyperprolactinemia inducing medications"
        Me.CheckBox45.UseVisualStyleBackColor = True
        'CheckBox44
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(357, 542)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(108, 24)
        Me.CheckBox44.TabIndex = 168
        Me.CheckBox44.Text = "On NSAIDs"
        Me.CheckBox44.UseVisualStyleBackColor = True
        'CheckBox43
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(183, 541)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(125, 24)
        Me.CheckBox43.TabIndex = 167
        Me.CheckBox43.Text = "Liver disease"
        Me.CheckBox43.UseVisualStyleBackColor = True
        'CheckBox14
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(16, 541)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(131, 24)
        Me.CheckBox14.TabIndex = 166
        Me.CheckBox14.Text = "Renal disease"
        Me.CheckBox14.UseVisualStyleBackColor = True
        'CheckBox42
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(266, 514)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(210, 24)
        Me.CheckBox42.TabIndex = 165
        Me.CheckBox42.Text = "History of thyroid disease"
        Me.CheckBox42.UseVisualStyleBackColor = True
        'CheckBox41
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(15, 512)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(165, 24)
        Me.CheckBox41.TabIndex = 164
        Me.CheckBox41.Text = "History of diabetes"
        Me.CheckBox41.UseVisualStyleBackColor = True
        'CheckBox40
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(266, 487)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(201, 24)
        Me.CheckBox40.TabIndex = 163
        Me.CheckBox40.Text = "History of endometriosis"
        Me.CheckBox40.UseVisualStyleBackColor = True
        'CheckBox39
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(15, 484)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(153, 24)
        Me.CheckBox39.TabIndex = 162
        Me.CheckBox39.Text = "History of fibroids"
        Me.CheckBox39.UseVisualStyleBackColor = True
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(191, 458)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(137, 20)
        Me.Label27.TabIndex = 161
        Me.Label27.Text = "OB complications"
        'obcomp
        Me.obcomp.ForeColor = System.Drawing.Color.SteelBlue
        Me.obcomp.Location = New System.Drawing.Point(351, 455)
        Me.obcomp.Name = "obcomp"
        Me.obcomp.Size = New System.Drawing.Size(135, 26)
        Me.obcomp.TabIndex = 160
        'CheckBox38
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(15, 455)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(153, 24)
        Me.CheckBox38.TabIndex = 159
        Me.CheckBox38.Text = "Prior conception"
        Me.CheckBox38.UseVisualStyleBackColor = True
        'surgeries
        Me.surgeries.ForeColor = System.Drawing.Color.SteelBlue
        Me.surgeries.Location = New System.Drawing.Point(250, 422)
        Me.surgeries.Name = "surgeries"
        Me.surgeries.Size = New System.Drawing.Size(238, 26)
        Me.surgeries.TabIndex = 158
        'CheckBox37
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(14, 423)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(194, 24)
        Me.CheckBox37.TabIndex = 157
        Me.CheckBox37.Text = "Uterine/pelvic surgery"
        Me.CheckBox37.UseVisualStyleBackColor = True
        'androgen
        Me.androgen.ForeColor = System.Drawing.Color.SteelBlue
        Me.androgen.FormattingEnabled = True
        Me.androgen.Items.AddRange(New Object() {"hirsutism", "acne", "hirsutism and acne", "alopecia"})
        Me.androgen.Location = New System.Drawing.Point(250, 388)
        Me.androgen.Name = "androgen"
        Me.androgen.Size = New System.Drawing.Size(238, 28)
        Me.androgen.TabIndex = 156
        'CheckBox36
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(14, 390)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(169, 24)
        Me.CheckBox36.TabIndex = 155
        Me.CheckBox36.Text = "Hyperandrogenism"
        Me.CheckBox36.UseVisualStyleBackColor = True
        'CheckBox35
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(354, 359)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(126, 24)
        Me.CheckBox35.TabIndex = 154
        Me.CheckBox35.Text = "History of PID"
        Me.CheckBox35.UseVisualStyleBackColor = True
        'CheckBox34
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(178, 359)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(148, 24)
        Me.CheckBox34.TabIndex = 153
        Me.CheckBox34.Text = "Visual symptoms"
        Me.CheckBox34.UseVisualStyleBackColor = True
        'CheckBox33
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(14, 359)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(131, 24)
        Me.CheckBox33.TabIndex = 152
        Me.CheckBox33.Text = "Galactorrhea"
        Me.CheckBox33.UseVisualStyleBackColor = True
        'CheckBox13
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(326, 327)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(156, 24)
        Me.CheckBox13.TabIndex = 150
        Me.CheckBox13.Text = "Thyroid symptoms"
        Me.CheckBox13.UseVisualStyleBackColor = True
        'dysp
        Me.dysp.ForeColor = System.Drawing.Color.SteelBlue
        Me.dysp.FormattingEnabled = True
        Me.dysp.Items.AddRange(New Object() {"yes", "no"})
        Me.dysp.Location = New System.Drawing.Point(150, 325)
        Me.dysp.Name = "dysp"
        Me.dysp.Size = New System.Drawing.Size(130, 28)
        Me.dysp.TabIndex = 149
        'CheckBox12
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(14, 327)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(122, 24)
        Me.CheckBox12.TabIndex = 143
        Me.CheckBox12.Text = "Dyspareunia"
        Me.CheckBox12.UseVisualStyleBackColor = True
        'Durations
        Me.Durations.ForeColor = System.Drawing.Color.SteelBlue
        Me.Durations.Location = New System.Drawing.Point(371, 259)
        Me.Durations.Name = "Durations"
        Me.Durations.Size = New System.Drawing.Size(117, 26)
        Me.Durations.TabIndex = 142
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(276, 262)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(71, 20)
        Me.Label26.TabIndex = 141
        Me.Label26.Text = "Duration"
        'type
        Me.type.ForeColor = System.Drawing.Color.SteelBlue
        Me.type.FormattingEnabled = True
        Me.type.Items.AddRange(New Object() {"aching", "throbbing", "sharp", "stabbing", "burning"})
        Me.type.Location = New System.Drawing.Point(352, 291)
        Me.type.Name = "type"
        Me.type.Size = New System.Drawing.Size(134, 28)
        Me.type.TabIndex = 140
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(296, 295)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(42, 20)
        Me.Label60.TabIndex = 139
        Me.Label60.Text = "Type"
        'site
        Me.site.ForeColor = System.Drawing.Color.SteelBlue
        Me.site.FormattingEnabled = True
        Me.site.Items.AddRange(New Object() {"RUQ", "LUQ", "epigastric", "periumbilical", "RLQ", "LLQ", "suprapubic", "generalized"})
        Me.site.Location = New System.Drawing.Point(150, 291)
        Me.site.Name = "site"
        Me.site.Size = New System.Drawing.Size(130, 28)
        Me.site.TabIndex = 138
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(36, 294)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(89, 20)
        Me.Label25.TabIndex = 137
        Me.Label25.Text = "Site of pain"
        'CheckBox27
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(14, 261)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(243, 24)
        Me.CheckBox27.TabIndex = 136
        Me.CheckBox27.Text = "History of chronic pelvic pain"
        Me.CheckBox27.UseVisualStyleBackColor = True
        'CheckBox18
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(349, 227)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(139, 24)
        Me.CheckBox18.TabIndex = 135
        Me.CheckBox18.Text = "With homrones"
        Me.CheckBox18.UseVisualStyleBackColor = True
        'cycle
        Me.cycle.ForeColor = System.Drawing.Color.SteelBlue
        Me.cycle.Location = New System.Drawing.Point(282, 225)
        Me.cycle.Name = "cycle"
        Me.cycle.Size = New System.Drawing.Size(42, 26)
        Me.cycle.TabIndex = 134
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(257, 228)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 20)
        Me.Label12.TabIndex = 133
        Me.Label12.Text = "/"
        'Period
        Me.Period.ForeColor = System.Drawing.Color.SteelBlue
        Me.Period.Location = New System.Drawing.Point(210, 225)
        Me.Period.Name = "Period"
        Me.Period.Size = New System.Drawing.Size(39, 26)
        Me.Period.TabIndex = 132
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(164, 228)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 20)
        Me.Label11.TabIndex = 131
        Me.Label11.Text = "P/C"
        'HPI
        Me.HPI.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HPI.ForeColor = System.Drawing.Color.SteelBlue
        Me.HPI.Location = New System.Drawing.Point(172, 175)
        Me.HPI.Name = "HPI"
        Me.HPI.Size = New System.Drawing.Size(322, 41)
        Me.HPI.TabIndex = 61
        Me.HPI.Text = ""
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(23, 179)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(121, 20)
        Me.Label10.TabIndex = 60
        Me.Label10.Text = "Detailed history"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(48, 142)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 20)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "Duration"
        'Duration
        Me.Duration.ForeColor = System.Drawing.Color.SteelBlue
        Me.Duration.Location = New System.Drawing.Point(172, 139)
        Me.Duration.Name = "Duration"
        Me.Duration.Size = New System.Drawing.Size(322, 26)
        Me.Duration.TabIndex = 56
        'complaint
        Me.complaint.ForeColor = System.Drawing.Color.SteelBlue
        Me.complaint.Location = New System.Drawing.Point(172, 107)
        Me.complaint.Name = "complaint"
        Me.complaint.Size = New System.Drawing.Size(322, 26)
        Me.complaint.TabIndex = 55
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(44, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 20)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Complaint"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label3.Location = New System.Drawing.Point(172, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(179, 18)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "History of present illness"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(60, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 20)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Date of visit"
        'DateTimePicker1
        Me.DateTimePicker1.Location = New System.Drawing.Point(237, 44)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(257, 26)
        Me.DateTimePicker1.TabIndex = 51
        'RF
        Me.RF.ForeColor = System.Drawing.Color.SteelBlue
        Me.RF.Location = New System.Drawing.Point(237, 12)
        Me.RF.Name = "RF"
        Me.RF.Size = New System.Drawing.Size(257, 26)
        Me.RF.TabIndex = 45
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(28, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(147, 20)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "Referring physician"
        'TabPage2
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.contraception2)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.contraception)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.CheckBox16)
        Me.TabPage2.Controls.Add(Me.CheckBox15)
        Me.TabPage2.Controls.Add(Me.CheckBox11)
        Me.TabPage2.Controls.Add(Me.CheckBox10)
        Me.TabPage2.Controls.Add(Me.CheckBox9)
        Me.TabPage2.Controls.Add(Me.CheckBox7)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.complications)
        Me.TabPage2.Controls.Add(Me.CheckBox6)
        Me.TabPage2.Controls.Add(Me.NumericUpDown7)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.last)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.NumericUpDown6)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.NumericUpDown5)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.NumericUpDown2)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.NumericUpDown3)
        Me.TabPage2.Controls.Add(Me.dys)
        Me.TabPage2.Controls.Add(Me.CheckBox2)
        Me.TabPage2.Controls.Add(Me.CheckBox1)
        Me.TabPage2.Controls.Add(Me.CheckBox3)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.clots)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.volume)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.regularity)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.CC)
        Me.TabPage2.Controls.Add(Me.PP)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.LMP)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.menarche)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.ForeColor = System.Drawing.Color.DarkCyan
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(511, 656)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "OBGYN history"
        'contraception2
        Me.contraception2.ForeColor = System.Drawing.Color.SteelBlue
        Me.contraception2.Location = New System.Drawing.Point(384, 510)
        Me.contraception2.Name = "contraception2"
        Me.contraception2.Size = New System.Drawing.Size(97, 26)
        Me.contraception2.TabIndex = 139
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(293, 513)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(71, 20)
        Me.Label38.TabIndex = 138
        Me.Label38.Text = "Duration"
        'contraception
        Me.contraception.ForeColor = System.Drawing.Color.SteelBlue
        Me.contraception.Location = New System.Drawing.Point(164, 510)
        Me.contraception.Name = "contraception"
        Me.contraception.Size = New System.Drawing.Size(104, 26)
        Me.contraception.TabIndex = 137
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(22, 513)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(125, 20)
        Me.Label37.TabIndex = 136
        Me.Label37.Text = "Current method"
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label36.Location = New System.Drawing.Point(161, 477)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(165, 18)
        Me.Label36.TabIndex = 135
        Me.Label36.Text = "Contracpetive history"
        'CheckBox16
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(353, 412)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(136, 24)
        Me.CheckBox16.TabIndex = 134
        Me.CheckBox16.Text = "Uptodate pap"
        Me.CheckBox16.UseVisualStyleBackColor = True
        'CheckBox15
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(285, 440)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(205, 24)
        Me.CheckBox15.TabIndex = 133
        Me.CheckBox15.Text = "History of abnormal pap"
        Me.CheckBox15.UseVisualStyleBackColor = True
        'CheckBox11
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(28, 440)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(201, 24)
        Me.CheckBox11.TabIndex = 132
        Me.CheckBox11.Text = "History of endometriosis"
        Me.CheckBox11.UseVisualStyleBackColor = True
        'CheckBox10
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(28, 412)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(243, 24)
        Me.CheckBox10.TabIndex = 131
        Me.CheckBox10.Text = "History of chronic pelvic pain"
        Me.CheckBox10.UseVisualStyleBackColor = True
        'CheckBox9
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(290, 387)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(197, 24)
        Me.CheckBox9.TabIndex = 130
        Me.CheckBox9.Text = "History of ovarian cysts"
        Me.CheckBox9.UseVisualStyleBackColor = True
        'CheckBox7
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(28, 386)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(153, 24)
        Me.CheckBox7.TabIndex = 129
        Me.CheckBox7.Text = "History of fibroids"
        Me.CheckBox7.UseVisualStyleBackColor = True
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label35.Location = New System.Drawing.Point(168, 357)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(158, 18)
        Me.Label35.TabIndex = 128
        Me.Label35.Text = "Gynecologic history"
        'complications
        Me.complications.ForeColor = System.Drawing.Color.SteelBlue
        Me.complications.Location = New System.Drawing.Point(244, 317)
        Me.complications.Name = "complications"
        Me.complications.Size = New System.Drawing.Size(237, 26)
        Me.complications.TabIndex = 127
        'CheckBox6
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(23, 319)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(197, 24)
        Me.CheckBox6.TabIndex = 126
        Me.CheckBox6.Text = "Delivery complications"
        Me.CheckBox6.UseVisualStyleBackColor = True
        'NumericUpDown7
        Me.NumericUpDown7.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown7.Location = New System.Drawing.Point(425, 283)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(56, 26)
        Me.NumericUpDown7.TabIndex = 124
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(325, 286)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(78, 20)
        Me.Label34.TabIndex = 125
        Me.Label34.Text = "Abortions"
        'last
        Me.last.ForeColor = System.Drawing.Color.SteelBlue
        Me.last.Location = New System.Drawing.Point(190, 284)
        Me.last.Name = "last"
        Me.last.Size = New System.Drawing.Size(98, 26)
        Me.last.TabIndex = 123
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(18, 286)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(155, 20)
        Me.Label33.TabIndex = 122
        Me.Label33.Text = "Date of last delivery"
        'NumericUpDown6
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown6.Location = New System.Drawing.Point(425, 250)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(56, 26)
        Me.NumericUpDown6.TabIndex = 120
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(380, 254)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(28, 20)
        Me.Label32.TabIndex = 121
        Me.Label32.Text = "CS"
        'NumericUpDown5
        Me.NumericUpDown5.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown5.Location = New System.Drawing.Point(313, 251)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(47, 26)
        Me.NumericUpDown5.TabIndex = 118
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(264, 254)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(31, 20)
        Me.Label31.TabIndex = 119
        Me.Label31.Text = "VD"
        'NumericUpDown2
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown2.Location = New System.Drawing.Point(189, 251)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(56, 26)
        Me.NumericUpDown2.TabIndex = 116
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(17, 253)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(160, 20)
        Me.Label30.TabIndex = 117
        Me.Label30.Text = "Number of deliveries"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label24.Location = New System.Drawing.Point(179, 218)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(125, 18)
        Me.Label24.TabIndex = 115
        Me.Label24.Text = "Obstetric history"
        'NumericUpDown3
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumericUpDown3.Location = New System.Drawing.Point(429, 173)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(56, 26)
        Me.NumericUpDown3.TabIndex = 47
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'dys
        Me.dys.ForeColor = System.Drawing.Color.SteelBlue
        Me.dys.FormattingEnabled = True
        Me.dys.Items.AddRange(New Object() {"primary", "secondary"})
        Me.dys.Location = New System.Drawing.Point(181, 172)
        Me.dys.Name = "dys"
        Me.dys.Size = New System.Drawing.Size(118, 28)
        Me.dys.TabIndex = 103
        'CheckBox2
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(17, 174)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(137, 24)
        Me.CheckBox2.TabIndex = 102
        Me.CheckBox2.Text = "Dysmenorrhea"
        Me.CheckBox2.UseVisualStyleBackColor = True
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(346, 144)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(140, 24)
        Me.CheckBox1.TabIndex = 101
        Me.CheckBox1.Text = "Ovulatory pain"
        Me.CheckBox1.UseVisualStyleBackColor = True
        'CheckBox3
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(17, 144)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(204, 24)
        Me.CheckBox3.TabIndex = 46
        Me.CheckBox3.Text = "Intermenstrual bleeding"
        Me.CheckBox3.UseVisualStyleBackColor = True
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(291, 115)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(89, 20)
        Me.Label20.TabIndex = 100
        Me.Label20.Text = "Blood clots"
        'clots
        Me.clots.ForeColor = System.Drawing.Color.SteelBlue
        Me.clots.FormattingEnabled = True
        Me.clots.Items.AddRange(New Object() {"yes", "no"})
        Me.clots.Location = New System.Drawing.Point(405, 110)
        Me.clots.Name = "clots"
        Me.clots.Size = New System.Drawing.Size(83, 28)
        Me.clots.TabIndex = 99
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(13, 111)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 20)
        Me.Label19.TabIndex = 98
        Me.Label19.Text = "Volume"
        'volume
        Me.volume.ForeColor = System.Drawing.Color.SteelBlue
        Me.volume.FormattingEnabled = True
        Me.volume.Items.AddRange(New Object() {"heavy", "average", "scant"})
        Me.volume.Location = New System.Drawing.Point(111, 107)
        Me.volume.Name = "volume"
        Me.volume.Size = New System.Drawing.Size(147, 28)
        Me.volume.TabIndex = 97
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(289, 79)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(81, 20)
        Me.Label18.TabIndex = 96
        Me.Label18.Text = "Regularity"
        'regularity
        Me.regularity.ForeColor = System.Drawing.Color.SteelBlue
        Me.regularity.FormattingEnabled = True
        Me.regularity.Items.AddRange(New Object() {"regular", "irregular"})
        Me.regularity.Location = New System.Drawing.Point(388, 76)
        Me.regularity.Name = "regularity"
        Me.regularity.Size = New System.Drawing.Size(100, 28)
        Me.regularity.TabIndex = 48
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(187, 79)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 20)
        Me.Label17.TabIndex = 95
        Me.Label17.Text = "/"
        'CC
        Me.CC.ForeColor = System.Drawing.Color.SteelBlue
        Me.CC.Location = New System.Drawing.Point(210, 76)
        Me.CC.Name = "CC"
        Me.CC.Size = New System.Drawing.Size(48, 26)
        Me.CC.TabIndex = 94
        'PP
        Me.PP.ForeColor = System.Drawing.Color.SteelBlue
        Me.PP.Location = New System.Drawing.Point(129, 76)
        Me.PP.Name = "PP"
        Me.PP.Size = New System.Drawing.Size(48, 26)
        Me.PP.TabIndex = 93
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 79)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 20)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "Period/cycle"
        'LMP
        Me.LMP.ForeColor = System.Drawing.Color.SteelBlue
        Me.LMP.Location = New System.Drawing.Point(369, 44)
        Me.LMP.Name = "LMP"
        Me.LMP.Size = New System.Drawing.Size(119, 26)
        Me.LMP.TabIndex = 91
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(300, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 20)
        Me.Label15.TabIndex = 90
        Me.Label15.Text = "LMP"
        'menarche
        Me.menarche.ForeColor = System.Drawing.Color.SteelBlue
        Me.menarche.Location = New System.Drawing.Point(186, 45)
        Me.menarche.Name = "menarche"
        Me.menarche.Size = New System.Drawing.Size(72, 26)
        Me.menarche.TabIndex = 89
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 47)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(139, 20)
        Me.Label14.TabIndex = 88
        Me.Label14.Text = "Age at menarche"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(323, 176)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 20)
        Me.Label21.TabIndex = 104
        Me.Label21.Text = "Pain score"
        'TabPage3
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.CheckBox53)
        Me.TabPage3.Controls.Add(Me.CheckBox52)
        Me.TabPage3.Controls.Add(Me.CheckBox51)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.colon)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.uterine)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.ovarian)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.breast)
        Me.TabPage3.Controls.Add(Me.POF)
        Me.TabPage3.Controls.Add(Me.CheckBox26)
        Me.TabPage3.Controls.Add(Me.CheckBox23)
        Me.TabPage3.Controls.Add(Me.CheckBox24)
        Me.TabPage3.Controls.Add(Me.CheckBox25)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.surgical)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.medical)
        Me.TabPage3.Controls.Add(Me.CheckBox22)
        Me.TabPage3.Controls.Add(Me.TextBox20)
        Me.TabPage3.Controls.Add(Me.CheckBox21)
        Me.TabPage3.Controls.Add(Me.CheckBox20)
        Me.TabPage3.Controls.Add(Me.meds)
        Me.TabPage3.Controls.Add(Me.CheckBox19)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.sexual2)
        Me.TabPage3.Controls.Add(Me.ComboBox7)
        Me.TabPage3.Controls.Add(Me.CheckBox17)
        Me.TabPage3.Controls.Add(Me.sexual)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.ForeColor = System.Drawing.Color.DarkCyan
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(511, 656)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "+history"
        'CheckBox53
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(330, 386)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(144, 24)
        Me.CheckBox53.TabIndex = 179
        Me.CheckBox53.Text = "Fetal anomalies"
        Me.CheckBox53.UseVisualStyleBackColor = True
        'CheckBox52
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(26, 386)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(192, 24)
        Me.CheckBox52.TabIndex = 178
        Me.CheckBox52.Text = "Recurrent miscarriage"
        Me.CheckBox52.UseVisualStyleBackColor = True
        'CheckBox51
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(382, 356)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(92, 24)
        Me.CheckBox51.TabIndex = 177
        Me.CheckBox51.Text = "Infertility"
        Me.CheckBox51.UseVisualStyleBackColor = True
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(17, 75)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(100, 20)
        Me.Label57.TabIndex = 176
        Me.Label57.Text = "Dyspareunia"
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(213, 583)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(235, 20)
        Me.Label48.TabIndex = 175
        Me.Label48.Text = "Members and age at diagnosis"
        'colon
        Me.colon.ForeColor = System.Drawing.Color.SteelBlue
        Me.colon.Location = New System.Drawing.Point(47, 606)
        Me.colon.Name = "colon"
        Me.colon.Size = New System.Drawing.Size(437, 26)
        Me.colon.TabIndex = 174
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(212, 530)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(235, 20)
        Me.Label47.TabIndex = 173
        Me.Label47.Text = "Members and age at diagnosis"
        'uterine
        Me.uterine.ForeColor = System.Drawing.Color.SteelBlue
        Me.uterine.Location = New System.Drawing.Point(46, 554)
        Me.uterine.Name = "uterine"
        Me.uterine.Size = New System.Drawing.Size(437, 26)
        Me.uterine.TabIndex = 172
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(213, 473)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(235, 20)
        Me.Label46.TabIndex = 171
        Me.Label46.Text = "Members and age at diagnosis"
        'ovarian
        Me.ovarian.ForeColor = System.Drawing.Color.SteelBlue
        Me.ovarian.Location = New System.Drawing.Point(47, 497)
        Me.ovarian.Name = "ovarian"
        Me.ovarian.Size = New System.Drawing.Size(437, 26)
        Me.ovarian.TabIndex = 170
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(212, 417)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(235, 20)
        Me.Label45.TabIndex = 169
        Me.Label45.Text = "Members and age at diagnosis"
        'breast
        Me.breast.ForeColor = System.Drawing.Color.SteelBlue
        Me.breast.Location = New System.Drawing.Point(45, 442)
        Me.breast.Name = "breast"
        Me.breast.Size = New System.Drawing.Size(437, 26)
        Me.breast.TabIndex = 168
        'POF
        Me.POF.AutoSize = True
        Me.POF.Location = New System.Drawing.Point(26, 356)
        Me.POF.Name = "POF"
        Me.POF.Size = New System.Drawing.Size(217, 24)
        Me.POF.TabIndex = 167
        Me.POF.Text = "Premature ovarian failure"
        Me.POF.UseVisualStyleBackColor = True
        'CheckBox26
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(27, 582)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(133, 24)
        Me.CheckBox26.TabIndex = 166
        Me.CheckBox26.Text = "Colon cancer"
        Me.CheckBox26.UseVisualStyleBackColor = True
        'CheckBox23
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(27, 529)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(142, 24)
        Me.CheckBox23.TabIndex = 165
        Me.CheckBox23.Text = "Uterine cancer"
        Me.CheckBox23.UseVisualStyleBackColor = True
        'CheckBox24
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(26, 471)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox24.TabIndex = 164
        Me.CheckBox24.Text = "Ovarian cancer"
        Me.CheckBox24.UseVisualStyleBackColor = True
        'CheckBox25
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(26, 416)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(134, 24)
        Me.CheckBox25.TabIndex = 163
        Me.CheckBox25.Text = "Breast cancer"
        Me.CheckBox25.UseVisualStyleBackColor = True
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label44.Location = New System.Drawing.Point(184, 328)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(107, 18)
        Me.Label44.TabIndex = 162
        Me.Label44.Text = "Family history"
        'surgical
        Me.surgical.ForeColor = System.Drawing.Color.SteelBlue
        Me.surgical.Location = New System.Drawing.Point(25, 296)
        Me.surgical.Name = "surgical"
        Me.surgical.Size = New System.Drawing.Size(457, 26)
        Me.surgical.TabIndex = 161
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label43.Location = New System.Drawing.Point(201, 270)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(119, 18)
        Me.Label43.TabIndex = 160
        Me.Label43.Text = "Surgical history"
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(45, 233)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(107, 20)
        Me.Label42.TabIndex = 159
        Me.Label42.Text = "Current meds"
        'medical
        Me.medical.ForeColor = System.Drawing.Color.SteelBlue
        Me.medical.Location = New System.Drawing.Point(244, 197)
        Me.medical.Name = "medical"
        Me.medical.Size = New System.Drawing.Size(238, 26)
        Me.medical.TabIndex = 158
        'CheckBox22
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(21, 197)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(142, 24)
        Me.CheckBox22.TabIndex = 157
        Me.CheckBox22.Text = "Other disorders"
        Me.CheckBox22.UseVisualStyleBackColor = True
        'TextBox20
        Me.TextBox20.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBox20.Location = New System.Drawing.Point(244, 164)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(238, 26)
        Me.TextBox20.TabIndex = 156
        'CheckBox21
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(20, 165)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(164, 24)
        Me.CheckBox21.TabIndex = 155
        Me.CheckBox21.Text = "Bleeding disorders"
        Me.CheckBox21.UseVisualStyleBackColor = True
        'CheckBox20
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(334, 134)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(146, 24)
        Me.CheckBox20.TabIndex = 153
        Me.CheckBox20.Text = "Hyperthyroidism"
        Me.CheckBox20.UseVisualStyleBackColor = True
        'meds
        Me.meds.ForeColor = System.Drawing.Color.SteelBlue
        Me.meds.Location = New System.Drawing.Point(196, 231)
        Me.meds.Name = "meds"
        Me.meds.Size = New System.Drawing.Size(286, 26)
        Me.meds.TabIndex = 152
        'CheckBox19
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(20, 134)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(141, 24)
        Me.CheckBox19.TabIndex = 151
        Me.CheckBox19.Text = "Hypothyroidism"
        Me.CheckBox19.UseVisualStyleBackColor = True
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label39.Location = New System.Drawing.Point(201, 110)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(121, 18)
        Me.Label39.TabIndex = 150
        Me.Label39.Text = "Medical history"
        'sexual2
        Me.sexual2.ForeColor = System.Drawing.Color.SteelBlue
        Me.sexual2.FormattingEnabled = True
        Me.sexual2.Items.AddRange(New Object() {"deep", "superficial"})
        Me.sexual2.Location = New System.Drawing.Point(276, 73)
        Me.sexual2.Name = "sexual2"
        Me.sexual2.Size = New System.Drawing.Size(207, 28)
        Me.sexual2.TabIndex = 149
        'ComboBox7
        Me.ComboBox7.ForeColor = System.Drawing.Color.SteelBlue
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"yes", "no"})
        Me.ComboBox7.Location = New System.Drawing.Point(138, 72)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(80, 28)
        Me.ComboBox7.TabIndex = 148
        'CheckBox17
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(290, 40)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(187, 24)
        Me.CheckBox17.TabIndex = 146
        Me.CheckBox17.Text = "Pain after intercourse"
        Me.CheckBox17.UseVisualStyleBackColor = True
        'sexual
        Me.sexual.ForeColor = System.Drawing.Color.SteelBlue
        Me.sexual.FormattingEnabled = True
        Me.sexual.Items.AddRange(New Object() {"yes", "no"})
        Me.sexual.Location = New System.Drawing.Point(138, 38)
        Me.sexual.Name = "sexual"
        Me.sexual.Size = New System.Drawing.Size(80, 28)
        Me.sexual.TabIndex = 145
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(16, 42)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(118, 20)
        Me.Label40.TabIndex = 141
        Me.Label40.Text = "Sexually active"
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label41.Location = New System.Drawing.Point(207, 12)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(108, 18)
        Me.Label41.TabIndex = 140
        Me.Label41.Text = "Sexual history"
        'TabPage5
        Me.TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage5.Controls.Add(Me.hba1c)
        Me.TabPage5.Controls.Add(Me.CheckBox64)
        Me.TabPage5.Controls.Add(Me.OH)
        Me.TabPage5.Controls.Add(Me.CheckBox63)
        Me.TabPage5.Controls.Add(Me.lapar)
        Me.TabPage5.Controls.Add(Me.CheckBox62)
        Me.TabPage5.Controls.Add(Me.HCS)
        Me.TabPage5.Controls.Add(Me.CheckBox31)
        Me.TabPage5.Controls.Add(Me.HSG)
        Me.TabPage5.Controls.Add(Me.CheckBox61)
        Me.TabPage5.Controls.Add(Me.amh)
        Me.TabPage5.Controls.Add(Me.CheckBox60)
        Me.TabPage5.Controls.Add(Me.lipid)
        Me.TabPage5.Controls.Add(Me.CheckBox29)
        Me.TabPage5.Controls.Add(Me.Testo)
        Me.TabPage5.Controls.Add(Me.CheckBox59)
        Me.TabPage5.Controls.Add(Me.HOP)
        Me.TabPage5.Controls.Add(Me.CheckBox58)
        Me.TabPage5.Controls.Add(Me.fsh)
        Me.TabPage5.Controls.Add(Me.CheckBox57)
        Me.TabPage5.Controls.Add(Me.prolactin)
        Me.TabPage5.Controls.Add(Me.CheckBox56)
        Me.TabPage5.Controls.Add(Me.tsh)
        Me.TabPage5.Controls.Add(Me.CheckBox55)
        Me.TabPage5.Controls.Add(Me.Button10)
        Me.TabPage5.Controls.Add(Me.CheckBox54)
        Me.TabPage5.Controls.Add(Me.Button9)
        Me.TabPage5.Controls.Add(Me.semens)
        Me.TabPage5.Controls.Add(Me.usus)
        Me.TabPage5.Controls.Add(Me.CheckBox30)
        Me.TabPage5.Controls.Add(Me.CheckBox28)
        Me.TabPage5.Controls.Add(Me.progesterone)
        Me.TabPage5.ForeColor = System.Drawing.Color.DarkCyan
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(511, 656)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Workup"
        'hba1c
        Me.hba1c.ForeColor = System.Drawing.Color.SteelBlue
        Me.hba1c.Location = New System.Drawing.Point(168, 176)
        Me.hba1c.Name = "hba1c"
        Me.hba1c.Size = New System.Drawing.Size(86, 26)
        Me.hba1c.TabIndex = 191
        'CheckBox64
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Location = New System.Drawing.Point(27, 178)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(82, 24)
        Me.CheckBox64.TabIndex = 190
        Me.CheckBox64.Text = "HbA1C"
        Me.CheckBox64.UseVisualStyleBackColor = True
        'OH
        Me.OH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OH.ForeColor = System.Drawing.Color.SteelBlue
        Me.OH.Location = New System.Drawing.Point(48, 619)
        Me.OH.Name = "OH"
        Me.OH.Size = New System.Drawing.Size(441, 28)
        Me.OH.TabIndex = 189
        Me.OH.Text = ""
        'CheckBox63
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(26, 593)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(178, 24)
        Me.CheckBox63.TabIndex = 188
        Me.CheckBox63.Text = "Office hysteroscopy"
        Me.CheckBox63.UseVisualStyleBackColor = True
        'lapar
        Me.lapar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lapar.ForeColor = System.Drawing.Color.SteelBlue
        Me.lapar.Location = New System.Drawing.Point(51, 540)
        Me.lapar.Name = "lapar"
        Me.lapar.Size = New System.Drawing.Size(438, 47)
        Me.lapar.TabIndex = 187
        Me.lapar.Text = ""
        'CheckBox62
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(27, 509)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(127, 24)
        Me.CheckBox62.TabIndex = 186
        Me.CheckBox62.Text = "Laparoscopy"
        Me.CheckBox62.UseVisualStyleBackColor = True
        'HCS
        Me.HCS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCS.ForeColor = System.Drawing.Color.SteelBlue
        Me.HCS.Location = New System.Drawing.Point(54, 456)
        Me.HCS.Name = "HCS"
        Me.HCS.Size = New System.Drawing.Size(435, 47)
        Me.HCS.TabIndex = 185
        Me.HCS.Text = ""
        'CheckBox31
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(30, 425)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(302, 24)
        Me.CheckBox31.TabIndex = 184
        Me.CheckBox31.Text = "Hysterosalpingo-contrast sonography"
        Me.CheckBox31.UseVisualStyleBackColor = True
        'HSG
        Me.HSG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HSG.ForeColor = System.Drawing.Color.SteelBlue
        Me.HSG.Location = New System.Drawing.Point(53, 379)
        Me.HSG.Name = "HSG"
        Me.HSG.Size = New System.Drawing.Size(436, 40)
        Me.HSG.TabIndex = 183
        Me.HSG.Text = ""
        'CheckBox61
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(29, 348)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(198, 24)
        Me.CheckBox61.TabIndex = 182
        Me.CheckBox61.Text = "Hysterosalpingography"
        Me.CheckBox61.UseVisualStyleBackColor = True
        'amh
        Me.amh.ForeColor = System.Drawing.Color.SteelBlue
        Me.amh.Location = New System.Drawing.Point(424, 176)
        Me.amh.Name = "amh"
        Me.amh.Size = New System.Drawing.Size(71, 26)
        Me.amh.TabIndex = 181
        'CheckBox60
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(308, 178)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(67, 24)
        Me.CheckBox60.TabIndex = 180
        Me.CheckBox60.Text = "AMH"
        Me.CheckBox60.UseVisualStyleBackColor = True
        'lipid
        Me.lipid.ForeColor = System.Drawing.Color.SteelBlue
        Me.lipid.Location = New System.Drawing.Point(201, 316)
        Me.lipid.Name = "lipid"
        Me.lipid.Size = New System.Drawing.Size(288, 26)
        Me.lipid.TabIndex = 179
        'CheckBox29
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(29, 318)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(114, 24)
        Me.CheckBox29.TabIndex = 178
        Me.CheckBox29.Text = "Lipid profile"
        Me.CheckBox29.UseVisualStyleBackColor = True
        'Testo
        Me.Testo.ForeColor = System.Drawing.Color.SteelBlue
        Me.Testo.Location = New System.Drawing.Point(216, 209)
        Me.Testo.Name = "Testo"
        Me.Testo.Size = New System.Drawing.Size(120, 26)
        Me.Testo.TabIndex = 177
        'CheckBox59
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(27, 211)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(170, 24)
        Me.CheckBox59.TabIndex = 176
        Me.CheckBox59.Text = "Serum testosterone"
        Me.CheckBox59.UseVisualStyleBackColor = True
        'HOP
        Me.HOP.ForeColor = System.Drawing.Color.SteelBlue
        Me.HOP.Location = New System.Drawing.Point(424, 145)
        Me.HOP.Name = "HOP"
        Me.HOP.Size = New System.Drawing.Size(71, 26)
        Me.HOP.TabIndex = 175
        'CheckBox58
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(307, 147)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(79, 24)
        Me.CheckBox58.TabIndex = 174
        Me.CheckBox58.Text = "17OHP"
        Me.CheckBox58.UseVisualStyleBackColor = True
        'fsh
        Me.fsh.ForeColor = System.Drawing.Color.SteelBlue
        Me.fsh.Location = New System.Drawing.Point(167, 145)
        Me.fsh.Name = "fsh"
        Me.fsh.Size = New System.Drawing.Size(87, 26)
        Me.fsh.TabIndex = 173
        'CheckBox57
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(26, 147)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(103, 24)
        Me.CheckBox57.TabIndex = 172
        Me.CheckBox57.Text = "Serum FSH"
        Me.CheckBox57.UseVisualStyleBackColor = True
        'prolactin
        Me.prolactin.ForeColor = System.Drawing.Color.SteelBlue
        Me.prolactin.Location = New System.Drawing.Point(424, 114)
        Me.prolactin.Name = "prolactin"
        Me.prolactin.Size = New System.Drawing.Size(71, 26)
        Me.prolactin.TabIndex = 171
        'CheckBox56
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(307, 115)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(95, 24)
        Me.CheckBox56.TabIndex = 170
        Me.CheckBox56.Text = "Prolactin"
        Me.CheckBox56.UseVisualStyleBackColor = True
        'tsh
        Me.tsh.ForeColor = System.Drawing.Color.SteelBlue
        Me.tsh.Location = New System.Drawing.Point(167, 114)
        Me.tsh.Name = "tsh"
        Me.tsh.Size = New System.Drawing.Size(87, 26)
        Me.tsh.TabIndex = 169
        'CheckBox55
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(26, 116)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(101, 24)
        Me.CheckBox55.TabIndex = 168
        Me.CheckBox55.Text = "Serum TSH"
        Me.CheckBox55.UseVisualStyleBackColor = True
        'Button10
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Location = New System.Drawing.Point(463, 74)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(33, 31)
        Me.Button10.TabIndex = 167
        Me.Button10.UseVisualStyleBackColor = True
        'CheckBox54
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(26, 81)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(184, 24)
        Me.CheckBox54.TabIndex = 166
        Me.CheckBox54.Text = "Day 21 progesterone"
        Me.CheckBox54.UseVisualStyleBackColor = True
        'Button9
        Me.Button9.BackgroundImage = CType(resources.GetObject("Button9.BackgroundImage"), System.Drawing.Image)
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Location = New System.Drawing.Point(463, 31)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(33, 31)
        Me.Button9.TabIndex = 145
        Me.Button9.UseVisualStyleBackColor = True
        'semens
        Me.semens.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.semens.ForeColor = System.Drawing.Color.SteelBlue
        Me.semens.Location = New System.Drawing.Point(185, 25)
        Me.semens.Name = "semens"
        Me.semens.Size = New System.Drawing.Size(260, 46)
        Me.semens.TabIndex = 165
        Me.semens.Text = ""
        'usus
        Me.usus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.usus.ForeColor = System.Drawing.Color.SteelBlue
        Me.usus.Location = New System.Drawing.Point(48, 271)
        Me.usus.Name = "usus"
        Me.usus.Size = New System.Drawing.Size(441, 36)
        Me.usus.TabIndex = 162
        Me.usus.Text = ""
        'CheckBox30
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(27, 242)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(109, 24)
        Me.CheckBox30.TabIndex = 161
        Me.CheckBox30.Text = "Ultrasound"
        Me.CheckBox30.UseVisualStyleBackColor = True
        'CheckBox28
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(26, 24)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(139, 24)
        Me.CheckBox28.TabIndex = 158
        Me.CheckBox28.Text = "Semen analysis"
        Me.CheckBox28.UseVisualStyleBackColor = True
        'progesterone
        Me.progesterone.ForeColor = System.Drawing.Color.SteelBlue
        Me.progesterone.Location = New System.Drawing.Point(231, 79)
        Me.progesterone.Name = "progesterone"
        Me.progesterone.Size = New System.Drawing.Size(214, 26)
        Me.progesterone.TabIndex = 157
        'OpenFileDialog1
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        'Button1
        Me.Button1.Location = New System.Drawing.Point(641, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 49)
        Me.Button1.TabIndex = 127
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        'Button2
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Location = New System.Drawing.Point(1043, 778)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(177, 34)
        Me.Button2.TabIndex = 129
        Me.Button2.UseVisualStyleBackColor = True
        'age
        Me.age.ForeColor = System.Drawing.Color.SteelBlue
        Me.age.Location = New System.Drawing.Point(1281, 12)
        Me.age.Name = "age"
        Me.age.Size = New System.Drawing.Size(93, 22)
        Me.age.TabIndex = 134
        'Button6
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Location = New System.Drawing.Point(1256, 774)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(46, 44)
        Me.Button6.TabIndex = 142
        Me.Button6.UseVisualStyleBackColor = True
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label5.Location = New System.Drawing.Point(1232, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 20)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "Age"
        'PictureBox1
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(224, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 42)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 125
        Me.PictureBox1.TabStop = False
        'Button7
        Me.Button7.BackgroundImage = CType(resources.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Location = New System.Drawing.Point(817, 16)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(44, 46)
        Me.Button7.TabIndex = 143
        Me.Button7.UseVisualStyleBackColor = True
        'names
        Me.names.ForeColor = System.Drawing.Color.SteelBlue
        Me.names.Location = New System.Drawing.Point(948, 11)
        Me.names.Name = "names"
        Me.names.Size = New System.Drawing.Size(241, 22)
        Me.names.TabIndex = 132
        'Button3
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Location = New System.Drawing.Point(602, 774)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(258, 46)
        Me.Button3.TabIndex = 137
        Me.Button3.UseVisualStyleBackColor = True
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label7.Location = New System.Drawing.Point(1296, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 20)
        Me.Label7.TabIndex = 136
        Me.Label7.Text = "P"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Location = New System.Drawing.Point(1186, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 20)
        Me.Label6.TabIndex = 135
        Me.Label6.Text = "G"
        'Ps
        Me.Ps.ForeColor = System.Drawing.Color.SteelBlue
        Me.Ps.Location = New System.Drawing.Point(1321, 40)
        Me.Ps.Name = "Ps"
        Me.Ps.Size = New System.Drawing.Size(53, 22)
        Me.Ps.TabIndex = 126
        'Button5
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Location = New System.Drawing.Point(1128, 37)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(33, 30)
        Me.Button5.TabIndex = 141
        Me.Button5.UseVisualStyleBackColor = True
        'CN
        Me.CN.ForeColor = System.Drawing.Color.SteelBlue
        Me.CN.Location = New System.Drawing.Point(1016, 40)
        Me.CN.Name = "CN"
        Me.CN.Size = New System.Drawing.Size(106, 22)
        Me.CN.TabIndex = 139
        'Button4
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Location = New System.Drawing.Point(352, 774)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(244, 46)
        Me.Button4.TabIndex = 138
        Me.Button4.UseVisualStyleBackColor = True
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label28.Location = New System.Drawing.Point(887, 41)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(109, 20)
        Me.Label28.TabIndex = 140
        Me.Label28.Text = "Clinic number"
        'RichTextBox10
        Me.RichTextBox10.Font = New System.Drawing.Font("Century Gothic", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox10.Location = New System.Drawing.Point(22, 796)
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.Size = New System.Drawing.Size(10, 10)
        Me.RichTextBox10.TabIndex = 122
        Me.RichTextBox10.Text = ""
        Me.RichTextBox10.Visible = False
        'Button11
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Location = New System.Drawing.Point(297, 774)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(49, 45)
        Me.Button11.TabIndex = 145
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Visible = False
        'PictureBox2
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(530, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(94, 49)
        Me.PictureBox2.TabIndex = 146
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        'Button12
        Me.Button12.BackgroundImage = CType(resources.GetObject("Button12.BackgroundImage"), System.Drawing.Image)
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Location = New System.Drawing.Point(242, 774)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(49, 45)
        Me.Button12.TabIndex = 147
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Visible = False
        'Button13
        Me.Button13.BackgroundImage = CType(resources.GetObject("Button13.BackgroundImage"), System.Drawing.Image)
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Location = New System.Drawing.Point(1308, 773)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(46, 44)
        Me.Button13.TabIndex = 148
        Me.Button13.UseVisualStyleBackColor = True
        'TextBox3
        Me.TextBox3.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBox3.Location = New System.Drawing.Point(423, 34)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(151, 22)
        Me.TextBox3.TabIndex = 157
        Me.TextBox3.Visible = False
        'TextBox2
        Me.TextBox2.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBox2.Location = New System.Drawing.Point(423, 10)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(151, 22)
        Me.TextBox2.TabIndex = 156
        Me.TextBox2.Visible = False
        'PictureBox3
        Me.PictureBox3.Location = New System.Drawing.Point(866, 773)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox3.TabIndex = 155
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        'OpenFileDialog2
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        'font
        Me.font.Font = New System.Drawing.Font("Century Gothic", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.font.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.font.FormattingEnabled = True
        Me.font.Items.AddRange(New Object() {"6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18"})
        Me.font.Location = New System.Drawing.Point(626, 57)
        Me.font.Name = "font"
        Me.font.Size = New System.Drawing.Size(49, 25)
        Me.font.TabIndex = 163
        'Button14
        Me.Button14.Font = New System.Drawing.Font("Trebuchet MS", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Button14.Location = New System.Drawing.Point(776, 55)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(28, 29)
        Me.Button14.TabIndex = 162
        Me.Button14.Text = "X"
        Me.Button14.UseVisualStyleBackColor = True
        'Button15
        Me.Button15.Font = New System.Drawing.Font("Trebuchet MS", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Button15.Location = New System.Drawing.Point(742, 55)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(28, 29)
        Me.Button15.TabIndex = 161
        Me.Button15.Text = "U"
        Me.Button15.UseVisualStyleBackColor = True
        'Button16
        Me.Button16.Font = New System.Drawing.Font("Trebuchet MS", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.SteelBlue
        Me.Button16.Location = New System.Drawing.Point(714, 55)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(28, 29)
        Me.Button16.TabIndex = 160
        Me.Button16.Text = "I"
        Me.Button16.UseVisualStyleBackColor = True
        'Button17
        Me.Button17.Font = New System.Drawing.Font("Trebuchet MS", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.SteelBlue
        Me.Button17.Location = New System.Drawing.Point(686, 55)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(28, 29)
        Me.Button17.TabIndex = 159
        Me.Button17.Text = "B"
        Me.Button17.UseVisualStyleBackColor = True
        'Button18
        Me.Button18.BackgroundImage = CType(resources.GetObject("Button18.BackgroundImage"), System.Drawing.Image)
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.Location = New System.Drawing.Point(38, 774)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(44, 46)
        Me.Button18.TabIndex = 164
        Me.Button18.UseVisualStyleBackColor = True
        'Form55
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1412, 831)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.font)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Gs)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.age)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.names)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Ps)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.CN)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.RichTextBox10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form55"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patient clinic note: Infertility"
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
