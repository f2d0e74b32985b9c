<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Sa = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MLP = New System.Windows.Forms.ComboBox()
        Me.hyst2 = New System.Windows.Forms.RichTextBox()
        Me.email2 = New System.Windows.Forms.RichTextBox()
        Me.phone2 = New System.Windows.Forms.RichTextBox()
        Me.DOB2 = New System.Windows.Forms.RichTextBox()
        Me.age2 = New System.Windows.Forms.RichTextBox()
        Me.names2 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.reserve = New System.Windows.Forms.ComboBox()
        Me.lap2 = New System.Windows.Forms.RichTextBox()
        Me.sa2 = New System.Windows.Forms.RichTextBox()
        Me.diagnosis2 = New System.Windows.Forms.RichTextBox()
        Me.diagnosis = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.hsg2 = New System.Windows.Forms.RichTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cn = New System.Windows.Forms.RichTextBox()
        Me.names = New System.Windows.Forms.RichTextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.hyst = New System.Windows.Forms.ComboBox()
        Me.lap = New System.Windows.Forms.ComboBox()
        Me.hsg = New System.Windows.Forms.ComboBox()
        Me.email = New System.Windows.Forms.RichTextBox()
        Me.phone = New System.Windows.Forms.RichTextBox()
        Me.address = New System.Windows.Forms.RichTextBox()
        Me.DOB = New System.Windows.Forms.RichTextBox()
        Me.age = New System.Windows.Forms.RichTextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Sa
        '
        Me.Sa.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sa.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Sa.FormattingEnabled = True
        Me.Sa.Items.AddRange(New Object() {"Normal", "Abnormal", "Not available"})
        Me.Sa.Location = New System.Drawing.Point(256, 133)
        Me.Sa.Name = "Sa"
        Me.Sa.Size = New System.Drawing.Size(212, 28)
        Me.Sa.TabIndex = 2522
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Chocolate
        Me.Label15.Location = New System.Drawing.Point(493, 210)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(210, 18)
        Me.Label15.TabIndex = 2520
        Me.Label15.Text = "Ovarian reserve assessment"
        '
        'MLP
        '
        Me.MLP.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MLP.ForeColor = System.Drawing.Color.SaddleBrown
        Me.MLP.FormattingEnabled = True
        Me.MLP.Items.AddRange(New Object() {"Ovulatory", "Non-ovulatory", "Not done"})
        Me.MLP.Location = New System.Drawing.Point(256, 205)
        Me.MLP.Name = "MLP"
        Me.MLP.Size = New System.Drawing.Size(212, 28)
        Me.MLP.TabIndex = 2519
        '
        'hyst2
        '
        Me.hyst2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hyst2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hyst2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.hyst2.Location = New System.Drawing.Point(474, 277)
        Me.hyst2.Name = "hyst2"
        Me.hyst2.Size = New System.Drawing.Size(486, 31)
        Me.hyst2.TabIndex = 2518
        Me.hyst2.Text = ""
        '
        'email2
        '
        Me.email2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.email2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.email2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.email2.Location = New System.Drawing.Point(191, 279)
        Me.email2.Name = "email2"
        Me.email2.Size = New System.Drawing.Size(266, 31)
        Me.email2.TabIndex = 2533
        Me.email2.Text = ""
        '
        'phone2
        '
        Me.phone2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.phone2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.phone2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.phone2.Location = New System.Drawing.Point(191, 241)
        Me.phone2.Name = "phone2"
        Me.phone2.Size = New System.Drawing.Size(266, 31)
        Me.phone2.TabIndex = 2532
        Me.phone2.Text = ""
        '
        'DOB2
        '
        Me.DOB2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DOB2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOB2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DOB2.Location = New System.Drawing.Point(191, 167)
        Me.DOB2.Name = "DOB2"
        Me.DOB2.Size = New System.Drawing.Size(266, 31)
        Me.DOB2.TabIndex = 2530
        Me.DOB2.Text = ""
        '
        'age2
        '
        Me.age2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.age2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.age2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.age2.Location = New System.Drawing.Point(191, 130)
        Me.age2.Name = "age2"
        Me.age2.Size = New System.Drawing.Size(266, 31)
        Me.age2.TabIndex = 2529
        Me.age2.Text = ""
        '
        'names2
        '
        Me.names2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.names2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.names2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.names2.Location = New System.Drawing.Point(191, 56)
        Me.names2.Name = "names2"
        Me.names2.Size = New System.Drawing.Size(266, 31)
        Me.names2.TabIndex = 2527
        Me.names2.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(223, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(161, 19)
        Me.Label1.TabIndex = 2526
        Me.Label1.Text = "Partner information"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Chocolate
        Me.Label3.Location = New System.Drawing.Point(80, 284)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 18)
        Me.Label3.TabIndex = 2524
        Me.Label3.Text = "Email"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Chocolate
        Me.Label4.Location = New System.Drawing.Point(37, 247)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 18)
        Me.Label4.TabIndex = 2523
        Me.Label4.Text = "Contact number"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Chocolate
        Me.Label6.Location = New System.Drawing.Point(52, 172)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 18)
        Me.Label6.TabIndex = 2521
        Me.Label6.Text = "Date of birth"
        '
        'reserve
        '
        Me.reserve.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reserve.ForeColor = System.Drawing.Color.SaddleBrown
        Me.reserve.FormattingEnabled = True
        Me.reserve.Items.AddRange(New Object() {"Diminished", "Normal", "Increased"})
        Me.reserve.Location = New System.Drawing.Point(730, 205)
        Me.reserve.Name = "reserve"
        Me.reserve.Size = New System.Drawing.Size(230, 28)
        Me.reserve.TabIndex = 2521
        '
        'lap2
        '
        Me.lap2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lap2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lap2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lap2.Location = New System.Drawing.Point(474, 240)
        Me.lap2.Name = "lap2"
        Me.lap2.Size = New System.Drawing.Size(486, 31)
        Me.lap2.TabIndex = 2517
        Me.lap2.Text = ""
        '
        'sa2
        '
        Me.sa2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.sa2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sa2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.sa2.Location = New System.Drawing.Point(474, 131)
        Me.sa2.Name = "sa2"
        Me.sa2.Size = New System.Drawing.Size(485, 31)
        Me.sa2.TabIndex = 2514
        Me.sa2.Text = ""
        '
        'diagnosis2
        '
        Me.diagnosis2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.diagnosis2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.diagnosis2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.diagnosis2.Location = New System.Drawing.Point(311, 94)
        Me.diagnosis2.Name = "diagnosis2"
        Me.diagnosis2.Size = New System.Drawing.Size(648, 31)
        Me.diagnosis2.TabIndex = 2513
        Me.diagnosis2.Text = ""
        '
        'diagnosis
        '
        Me.diagnosis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.diagnosis.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.diagnosis.ForeColor = System.Drawing.Color.SaddleBrown
        Me.diagnosis.Location = New System.Drawing.Point(256, 57)
        Me.diagnosis.Name = "diagnosis"
        Me.diagnosis.Size = New System.Drawing.Size(703, 31)
        Me.diagnosis.TabIndex = 2512
        Me.diagnosis.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(438, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 19)
        Me.Label2.TabIndex = 2511
        Me.Label2.Text = "Clinical data"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Chocolate
        Me.Label5.Location = New System.Drawing.Point(28, 211)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(186, 18)
        Me.Label5.TabIndex = 2510
        Me.Label5.Text = "Mid-luteal progesterone"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Chocolate
        Me.Label9.Location = New System.Drawing.Point(18, 283)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(197, 18)
        Me.Label9.TabIndex = 2509
        Me.Label9.Text = "Hysteroscopic assessment"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Chocolate
        Me.Label10.Location = New System.Drawing.Point(19, 247)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(195, 18)
        Me.Label10.TabIndex = 2508
        Me.Label10.Text = "Laparoscopic assessment"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Chocolate
        Me.Label11.Location = New System.Drawing.Point(111, 101)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(171, 18)
        Me.Label11.TabIndex = 2507
        Me.Label11.Text = "Additional information"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Chocolate
        Me.Label12.Location = New System.Drawing.Point(34, 174)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(168, 18)
        Me.Label12.TabIndex = 2506
        Me.Label12.Text = "Hysterosalingography"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Chocolate
        Me.Label13.Location = New System.Drawing.Point(60, 137)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(121, 18)
        Me.Label13.TabIndex = 2505
        Me.Label13.Text = "Semen analysis"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Chocolate
        Me.Label14.Location = New System.Drawing.Point(68, 63)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(113, 18)
        Me.Label14.TabIndex = 2504
        Me.Label14.Text = "Brief diagnosis"
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Font = New System.Drawing.Font("Century Gothic", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button3.Location = New System.Drawing.Point(930, 17)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(41, 37)
        Me.Button3.TabIndex = 2543
        Me.Button3.UseVisualStyleBackColor = True
        '
        'hsg2
        '
        Me.hsg2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hsg2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hsg2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.hsg2.Location = New System.Drawing.Point(474, 168)
        Me.hsg2.Name = "hsg2"
        Me.hsg2.Size = New System.Drawing.Size(485, 31)
        Me.hsg2.TabIndex = 2515
        Me.hsg2.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Chocolate
        Me.Label7.Location = New System.Drawing.Point(84, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 18)
        Me.Label7.TabIndex = 2520
        Me.Label7.Text = "Age"
        '
        'cn
        '
        Me.cn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cn.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cn.ForeColor = System.Drawing.Color.SaddleBrown
        Me.cn.Location = New System.Drawing.Point(173, 94)
        Me.cn.Name = "cn"
        Me.cn.Size = New System.Drawing.Size(221, 31)
        Me.cn.TabIndex = 2513
        Me.cn.Text = ""
        '
        'names
        '
        Me.names.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.names.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.names.ForeColor = System.Drawing.Color.SaddleBrown
        Me.names.Location = New System.Drawing.Point(173, 57)
        Me.names.Name = "names"
        Me.names.Size = New System.Drawing.Size(266, 31)
        Me.names.TabIndex = 2512
        Me.names.Text = ""
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Century Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Maroon
        Me.Label130.Location = New System.Drawing.Point(205, 23)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(159, 19)
        Me.Label130.TabIndex = 2511
        Me.Label130.Text = "Patient information"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.hyst)
        Me.GroupBox3.Controls.Add(Me.lap)
        Me.GroupBox3.Controls.Add(Me.hsg)
        Me.GroupBox3.Controls.Add(Me.Sa)
        Me.GroupBox3.Controls.Add(Me.reserve)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.MLP)
        Me.GroupBox3.Controls.Add(Me.hyst2)
        Me.GroupBox3.Controls.Add(Me.lap2)
        Me.GroupBox3.Controls.Add(Me.hsg2)
        Me.GroupBox3.Controls.Add(Me.sa2)
        Me.GroupBox3.Controls.Add(Me.diagnosis2)
        Me.GroupBox3.Controls.Add(Me.diagnosis)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 415)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1017, 342)
        Me.GroupBox3.TabIndex = 2542
        Me.GroupBox3.TabStop = False
        '
        'hyst
        '
        Me.hyst.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hyst.ForeColor = System.Drawing.Color.SaddleBrown
        Me.hyst.FormattingEnabled = True
        Me.hyst.Items.AddRange(New Object() {"Normal", "Abnormal"})
        Me.hyst.Location = New System.Drawing.Point(256, 279)
        Me.hyst.Name = "hyst"
        Me.hyst.Size = New System.Drawing.Size(212, 28)
        Me.hyst.TabIndex = 2525
        '
        'lap
        '
        Me.lap.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lap.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lap.FormattingEnabled = True
        Me.lap.Items.AddRange(New Object() {"Normal", "Abnormal"})
        Me.lap.Location = New System.Drawing.Point(256, 242)
        Me.lap.Name = "lap"
        Me.lap.Size = New System.Drawing.Size(212, 28)
        Me.lap.TabIndex = 2524
        '
        'hsg
        '
        Me.hsg.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hsg.ForeColor = System.Drawing.Color.SaddleBrown
        Me.hsg.FormattingEnabled = True
        Me.hsg.Items.AddRange(New Object() {"Normal", "Abnormal"})
        Me.hsg.Location = New System.Drawing.Point(256, 169)
        Me.hsg.Name = "hsg"
        Me.hsg.Size = New System.Drawing.Size(212, 28)
        Me.hsg.TabIndex = 2523
        '
        'email
        '
        Me.email.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.email.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.email.ForeColor = System.Drawing.Color.SaddleBrown
        Me.email.Location = New System.Drawing.Point(173, 280)
        Me.email.Name = "email"
        Me.email.Size = New System.Drawing.Size(266, 31)
        Me.email.TabIndex = 2518
        Me.email.Text = ""
        '
        'phone
        '
        Me.phone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.phone.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.phone.ForeColor = System.Drawing.Color.SaddleBrown
        Me.phone.Location = New System.Drawing.Point(173, 242)
        Me.phone.Name = "phone"
        Me.phone.Size = New System.Drawing.Size(266, 31)
        Me.phone.TabIndex = 2517
        Me.phone.Text = ""
        '
        'address
        '
        Me.address.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.address.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.address.ForeColor = System.Drawing.Color.SaddleBrown
        Me.address.Location = New System.Drawing.Point(173, 205)
        Me.address.Name = "address"
        Me.address.Size = New System.Drawing.Size(266, 31)
        Me.address.TabIndex = 2516
        Me.address.Text = ""
        '
        'DOB
        '
        Me.DOB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DOB.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOB.ForeColor = System.Drawing.Color.SaddleBrown
        Me.DOB.Location = New System.Drawing.Point(173, 168)
        Me.DOB.Name = "DOB"
        Me.DOB.Size = New System.Drawing.Size(266, 31)
        Me.DOB.TabIndex = 2515
        Me.DOB.Text = ""
        '
        'age
        '
        Me.age.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.age.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.age.ForeColor = System.Drawing.Color.SaddleBrown
        Me.age.Location = New System.Drawing.Point(173, 131)
        Me.age.Name = "age"
        Me.age.Size = New System.Drawing.Size(266, 31)
        Me.age.TabIndex = 2514
        Me.age.Text = ""
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Chocolate
        Me.Label125.Location = New System.Drawing.Point(50, 211)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(66, 18)
        Me.Label125.TabIndex = 2510
        Me.Label125.Text = "Address"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Chocolate
        Me.Label8.Location = New System.Drawing.Point(52, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 18)
        Me.Label8.TabIndex = 2519
        Me.Label8.Text = "Patient name"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.email)
        Me.GroupBox1.Controls.Add(Me.phone)
        Me.GroupBox1.Controls.Add(Me.address)
        Me.GroupBox1.Controls.Add(Me.DOB)
        Me.GroupBox1.Controls.Add(Me.age)
        Me.GroupBox1.Controls.Add(Me.cn)
        Me.GroupBox1.Controls.Add(Me.names)
        Me.GroupBox1.Controls.Add(Me.Label130)
        Me.GroupBox1.Controls.Add(Me.Label125)
        Me.GroupBox1.Controls.Add(Me.Label119)
        Me.GroupBox1.Controls.Add(Me.Label121)
        Me.GroupBox1.Controls.Add(Me.Label115)
        Me.GroupBox1.Controls.Add(Me.Label117)
        Me.GroupBox1.Controls.Add(Me.Label123)
        Me.GroupBox1.Controls.Add(Me.Label129)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 67)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(487, 342)
        Me.GroupBox1.TabIndex = 2540
        Me.GroupBox1.TabStop = False
        '
        'Button5
        '
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Location = New System.Drawing.Point(403, 94)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(33, 30)
        Me.Button5.TabIndex = 2545
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Chocolate
        Me.Label119.Location = New System.Drawing.Point(62, 285)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(48, 18)
        Me.Label119.TabIndex = 2509
        Me.Label119.Text = "Email"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Chocolate
        Me.Label121.Location = New System.Drawing.Point(19, 248)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(128, 18)
        Me.Label121.TabIndex = 2508
        Me.Label121.Text = "Contact number"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Chocolate
        Me.Label115.Location = New System.Drawing.Point(32, 99)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(112, 18)
        Me.Label115.TabIndex = 2507
        Me.Label115.Text = "Clinic number"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Chocolate
        Me.Label117.Location = New System.Drawing.Point(34, 173)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(97, 18)
        Me.Label117.TabIndex = 2506
        Me.Label117.Text = "Date of birth"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Chocolate
        Me.Label123.Location = New System.Drawing.Point(66, 137)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(39, 18)
        Me.Label123.TabIndex = 2505
        Me.Label123.Text = "Age"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Chocolate
        Me.Label129.Location = New System.Drawing.Point(34, 61)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(104, 18)
        Me.Label129.TabIndex = 2504
        Me.Label129.Text = "Patient name"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Century Gothic", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button1.Location = New System.Drawing.Point(977, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(41, 37)
        Me.Button1.TabIndex = 2544
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.email2)
        Me.GroupBox2.Controls.Add(Me.phone2)
        Me.GroupBox2.Controls.Add(Me.DOB2)
        Me.GroupBox2.Controls.Add(Me.age2)
        Me.GroupBox2.Controls.Add(Me.names2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(514, 67)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(515, 341)
        Me.GroupBox2.TabIndex = 2541
        Me.GroupBox2.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(12, 17)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(417, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2545
        Me.PictureBox2.TabStop = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1041, 767)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patient profile"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Sa As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents MLP As ComboBox
    Friend WithEvents hyst2 As RichTextBox
    Friend WithEvents email2 As RichTextBox
    Friend WithEvents phone2 As RichTextBox
    Friend WithEvents DOB2 As RichTextBox
    Friend WithEvents age2 As RichTextBox
    Friend WithEvents names2 As RichTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents reserve As ComboBox
    Friend WithEvents lap2 As RichTextBox
    Friend WithEvents sa2 As RichTextBox
    Friend WithEvents diagnosis2 As RichTextBox
    Friend WithEvents diagnosis As RichTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents hsg2 As RichTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents cn As RichTextBox
    Friend WithEvents names As RichTextBox
    Friend WithEvents Label130 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents email As RichTextBox
    Friend WithEvents phone As RichTextBox
    Friend WithEvents address As RichTextBox
    Friend WithEvents DOB As RichTextBox
    Friend WithEvents age As RichTextBox
    Friend WithEvents Label125 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label119 As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents Label115 As Label
    Friend WithEvents Label117 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents hyst As ComboBox
    Friend WithEvents lap As ComboBox
    Friend WithEvents hsg As ComboBox
    Friend WithEvents Button5 As Button
    Friend WithEvents PictureBox2 As PictureBox
End Class
