Partial Class Form52
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form52))
        CType(Me.HMG17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HMG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GAN1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GA1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox160, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.NumericUpDown114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown130, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.NumericUpDown178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        CType(Me.NumericUpDown161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage24.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        CType(Me.NumericUpDown198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown237, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox29.SuspendLayout()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown126, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage25.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        CType(Me.gray, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.green, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.red, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.cycles.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.Ctag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ctag2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button49)
        Me.TabPage2.Controls.Add(Me.Button31)
        Me.TabPage2.Controls.Add(Me.Button18)
        Me.TabPage2.Controls.Add(Me.Label722)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.P28)
        Me.TabPage2.Controls.Add(Me.P27)
        Me.TabPage2.Controls.Add(Me.P26)
        Me.TabPage2.Controls.Add(Me.P25)
        Me.TabPage2.Controls.Add(Me.P24)
        Me.TabPage2.Controls.Add(Me.P23)
        Me.TabPage2.Controls.Add(Me.P22)
        Me.TabPage2.Controls.Add(Me.P21)
        Me.TabPage2.Controls.Add(Me.P20)
        Me.TabPage2.Controls.Add(Me.P19)
        Me.TabPage2.Controls.Add(Me.P18)
        Me.TabPage2.Controls.Add(Me.P17)
        Me.TabPage2.Controls.Add(Me.P16)
        Me.TabPage2.Controls.Add(Me.P15)
        Me.TabPage2.Controls.Add(Me.P14)
        Me.TabPage2.Controls.Add(Me.P13)
        Me.TabPage2.Controls.Add(Me.P12)
        Me.TabPage2.Controls.Add(Me.P11)
        Me.TabPage2.Controls.Add(Me.P10)
        Me.TabPage2.Controls.Add(Me.P9)
        Me.TabPage2.Controls.Add(Me.P8)
        Me.TabPage2.Controls.Add(Me.P7)
        Me.TabPage2.Controls.Add(Me.P6)
        Me.TabPage2.Controls.Add(Me.P5)
        Me.TabPage2.Controls.Add(Me.P4)
        Me.TabPage2.Controls.Add(Me.P3)
        Me.TabPage2.Controls.Add(Me.P2)
        Me.TabPage2.Controls.Add(Me.P1)
        Me.TabPage2.Controls.Add(Me.RichTextBox829)
        Me.TabPage2.Controls.Add(Me.RichTextBox830)
        Me.TabPage2.Controls.Add(Me.RichTextBox831)
        Me.TabPage2.Controls.Add(Me.RichTextBox832)
        Me.TabPage2.Controls.Add(Me.RichTextBox833)
        Me.TabPage2.Controls.Add(Me.RichTextBox834)
        Me.TabPage2.Controls.Add(Me.RichTextBox835)
        Me.TabPage2.Controls.Add(Me.RichTextBox836)
        Me.TabPage2.Controls.Add(Me.RichTextBox837)
        Me.TabPage2.Controls.Add(Me.RichTextBox838)
        Me.TabPage2.Controls.Add(Me.RichTextBox839)
        Me.TabPage2.Controls.Add(Me.RichTextBox840)
        Me.TabPage2.Controls.Add(Me.RichTextBox841)
        Me.TabPage2.Controls.Add(Me.RichTextBox842)
        Me.TabPage2.Controls.Add(Me.RichTextBox843)
        Me.TabPage2.Controls.Add(Me.RichTextBox844)
        Me.TabPage2.Controls.Add(Me.RichTextBox845)
        Me.TabPage2.Controls.Add(Me.RichTextBox846)
        Me.TabPage2.Controls.Add(Me.RichTextBox847)
        Me.TabPage2.Controls.Add(Me.RichTextBox848)
        Me.TabPage2.Controls.Add(Me.RichTextBox849)
        Me.TabPage2.Controls.Add(Me.RichTextBox850)
        Me.TabPage2.Controls.Add(Me.RichTextBox851)
        Me.TabPage2.Controls.Add(Me.RichTextBox852)
        Me.TabPage2.Controls.Add(Me.RichTextBox853)
        Me.TabPage2.Controls.Add(Me.RichTextBox854)
        Me.TabPage2.Controls.Add(Me.RichTextBox855)
        Me.TabPage2.Controls.Add(Me.RichTextBox856)
        Me.TabPage2.Controls.Add(Me.Label79)
        Me.TabPage2.Controls.Add(Me.E28)
        Me.TabPage2.Controls.Add(Me.E27)
        Me.TabPage2.Controls.Add(Me.E26)
        Me.TabPage2.Controls.Add(Me.E25)
        Me.TabPage2.Controls.Add(Me.E24)
        Me.TabPage2.Controls.Add(Me.E23)
        Me.TabPage2.Controls.Add(Me.E22)
        Me.TabPage2.Controls.Add(Me.E21)
        Me.TabPage2.Controls.Add(Me.E20)
        Me.TabPage2.Controls.Add(Me.E19)
        Me.TabPage2.Controls.Add(Me.E18)
        Me.TabPage2.Controls.Add(Me.E17)
        Me.TabPage2.Controls.Add(Me.E16)
        Me.TabPage2.Controls.Add(Me.E15)
        Me.TabPage2.Controls.Add(Me.E14)
        Me.TabPage2.Controls.Add(Me.E13)
        Me.TabPage2.Controls.Add(Me.E12)
        Me.TabPage2.Controls.Add(Me.E11)
        Me.TabPage2.Controls.Add(Me.E10)
        Me.TabPage2.Controls.Add(Me.E9)
        Me.TabPage2.Controls.Add(Me.E8)
        Me.TabPage2.Controls.Add(Me.E7)
        Me.TabPage2.Controls.Add(Me.E6)
        Me.TabPage2.Controls.Add(Me.E5)
        Me.TabPage2.Controls.Add(Me.E4)
        Me.TabPage2.Controls.Add(Me.E3)
        Me.TabPage2.Controls.Add(Me.E2)
        Me.TabPage2.Controls.Add(Me.E1)
        Me.TabPage2.Controls.Add(Me.RichTextBox773)
        Me.TabPage2.Controls.Add(Me.RichTextBox774)
        Me.TabPage2.Controls.Add(Me.RichTextBox775)
        Me.TabPage2.Controls.Add(Me.RichTextBox776)
        Me.TabPage2.Controls.Add(Me.RichTextBox777)
        Me.TabPage2.Controls.Add(Me.RichTextBox778)
        Me.TabPage2.Controls.Add(Me.RichTextBox779)
        Me.TabPage2.Controls.Add(Me.RichTextBox780)
        Me.TabPage2.Controls.Add(Me.RichTextBox781)
        Me.TabPage2.Controls.Add(Me.RichTextBox782)
        Me.TabPage2.Controls.Add(Me.RichTextBox783)
        Me.TabPage2.Controls.Add(Me.RichTextBox784)
        Me.TabPage2.Controls.Add(Me.RichTextBox785)
        Me.TabPage2.Controls.Add(Me.RichTextBox786)
        Me.TabPage2.Controls.Add(Me.RichTextBox787)
        Me.TabPage2.Controls.Add(Me.RichTextBox788)
        Me.TabPage2.Controls.Add(Me.RichTextBox789)
        Me.TabPage2.Controls.Add(Me.RichTextBox790)
        Me.TabPage2.Controls.Add(Me.RichTextBox791)
        Me.TabPage2.Controls.Add(Me.RichTextBox792)
        Me.TabPage2.Controls.Add(Me.RichTextBox793)
        Me.TabPage2.Controls.Add(Me.RichTextBox794)
        Me.TabPage2.Controls.Add(Me.RichTextBox795)
        Me.TabPage2.Controls.Add(Me.RichTextBox796)
        Me.TabPage2.Controls.Add(Me.RichTextBox797)
        Me.TabPage2.Controls.Add(Me.RichTextBox798)
        Me.TabPage2.Controls.Add(Me.RichTextBox799)
        Me.TabPage2.Controls.Add(Me.RichTextBox800)
        Me.TabPage2.Controls.Add(Me.Label78)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.Label57)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button49
        '
        resources.ApplyResources(Me.Button49, "Button49")
        Me.Button49.Name = "Button49"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button31
        '
        resources.ApplyResources(Me.Button31, "Button31")
        Me.Button31.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button31.Name = "Button31"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button18
        '
        resources.ApplyResources(Me.Button18, "Button18")
        Me.Button18.Name = "Button18"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label722
        '
        resources.ApplyResources(Me.Label722, "Label722")
        Me.Label722.ForeColor = System.Drawing.Color.Indigo
        Me.Label722.Name = "Label722"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label104)
        Me.GroupBox2.Controls.Add(Me.Label103)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Label95)
        Me.GroupBox2.Controls.Add(Me.Label96)
        Me.GroupBox2.Controls.Add(Me.Label99)
        Me.GroupBox2.Controls.Add(Me.Label100)
        Me.GroupBox2.Controls.Add(Me.Label101)
        Me.GroupBox2.Controls.Add(Me.Label102)
        Me.GroupBox2.Controls.Add(Me.Label105)
        Me.GroupBox2.Controls.Add(Me.Label106)
        Me.GroupBox2.Controls.Add(Me.Label107)
        Me.GroupBox2.Controls.Add(Me.Label108)
        Me.GroupBox2.Controls.Add(Me.Label109)
        Me.GroupBox2.Controls.Add(Me.Label110)
        Me.GroupBox2.Controls.Add(Me.Label111)
        Me.GroupBox2.Controls.Add(Me.Label112)
        Me.GroupBox2.Controls.Add(Me.Label113)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label104.Name = "Label104"
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label103.Name = "Label103"
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label95.Name = "Label95"
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label96.Name = "Label96"
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label99.Name = "Label99"
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label100.Name = "Label100"
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label101.Name = "Label101"
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label102.Name = "Label102"
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label105.Name = "Label105"
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label106.Name = "Label106"
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label107.Name = "Label107"
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label108.Name = "Label108"
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label109.Name = "Label109"
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label110.Name = "Label110"
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label111.Name = "Label111"
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label112.Name = "Label112"
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Name = "Label113"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label93)
        Me.GroupBox1.Controls.Add(Me.Label94)
        Me.GroupBox1.Controls.Add(Me.Label97)
        Me.GroupBox1.Controls.Add(Me.Label98)
        Me.GroupBox1.Controls.Add(Me.Label87)
        Me.GroupBox1.Controls.Add(Me.Label88)
        Me.GroupBox1.Controls.Add(Me.Label89)
        Me.GroupBox1.Controls.Add(Me.Label90)
        Me.GroupBox1.Controls.Add(Me.Label91)
        Me.GroupBox1.Controls.Add(Me.Label92)
        Me.GroupBox1.Controls.Add(Me.Label85)
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Controls.Add(Me.Label83)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.Label81)
        Me.GroupBox1.Controls.Add(Me.Label80)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label93.Name = "Label93"
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label94.Name = "Label94"
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label97.Name = "Label97"
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label98.Name = "Label98"
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label87.Name = "Label87"
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label88.Name = "Label88"
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label89.Name = "Label89"
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label90.Name = "Label90"
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label91.Name = "Label91"
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label92.Name = "Label92"
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label85.Name = "Label85"
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label86.Name = "Label86"
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label84.Name = "Label84"
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label83.Name = "Label83"
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label82.Name = "Label82"
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label81.Name = "Label81"
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Name = "Label80"
        '
        'P28
        '
        resources.ApplyResources(Me.P28, "P28")
        Me.P28.BackColor = System.Drawing.Color.LemonChiffon
        Me.P28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P28.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P28.Name = "P28"
        '
        'P27
        '
        resources.ApplyResources(Me.P27, "P27")
        Me.P27.BackColor = System.Drawing.Color.LemonChiffon
        Me.P27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P27.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P27.Name = "P27"
        '
        'P26
        '
        resources.ApplyResources(Me.P26, "P26")
        Me.P26.BackColor = System.Drawing.Color.LemonChiffon
        Me.P26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P26.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P26.Name = "P26"
        '
        'P25
        '
        resources.ApplyResources(Me.P25, "P25")
        Me.P25.BackColor = System.Drawing.Color.LemonChiffon
        Me.P25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P25.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P25.Name = "P25"
        '
        'P24
        '
        resources.ApplyResources(Me.P24, "P24")
        Me.P24.BackColor = System.Drawing.Color.LemonChiffon
        Me.P24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P24.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P24.Name = "P24"
        '
        'P23
        '
        resources.ApplyResources(Me.P23, "P23")
        Me.P23.BackColor = System.Drawing.Color.LemonChiffon
        Me.P23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P23.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P23.Name = "P23"
        '
        'P22
        '
        resources.ApplyResources(Me.P22, "P22")
        Me.P22.BackColor = System.Drawing.Color.LemonChiffon
        Me.P22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P22.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P22.Name = "P22"
        '
        'P21
        '
        resources.ApplyResources(Me.P21, "P21")
        Me.P21.BackColor = System.Drawing.Color.LemonChiffon
        Me.P21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P21.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P21.Name = "P21"
        '
        'P20
        '
        resources.ApplyResources(Me.P20, "P20")
        Me.P20.BackColor = System.Drawing.Color.LemonChiffon
        Me.P20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P20.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P20.Name = "P20"
        '
        'P19
        '
        resources.ApplyResources(Me.P19, "P19")
        Me.P19.BackColor = System.Drawing.Color.LemonChiffon
        Me.P19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P19.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P19.Name = "P19"
        '
        'P18
        '
        resources.ApplyResources(Me.P18, "P18")
        Me.P18.BackColor = System.Drawing.Color.LemonChiffon
        Me.P18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P18.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P18.Name = "P18"
        '
        'P17
        '
        resources.ApplyResources(Me.P17, "P17")
        Me.P17.BackColor = System.Drawing.Color.LemonChiffon
        Me.P17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P17.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P17.Name = "P17"
        '
        'P16
        '
        resources.ApplyResources(Me.P16, "P16")
        Me.P16.BackColor = System.Drawing.Color.LemonChiffon
        Me.P16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P16.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P16.Name = "P16"
        '
        'P15
        '
        resources.ApplyResources(Me.P15, "P15")
        Me.P15.BackColor = System.Drawing.Color.LemonChiffon
        Me.P15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P15.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P15.Name = "P15"
        '
        'P14
        '
        resources.ApplyResources(Me.P14, "P14")
        Me.P14.BackColor = System.Drawing.Color.LemonChiffon
        Me.P14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P14.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P14.Name = "P14"
        '
        'P13
        '
        resources.ApplyResources(Me.P13, "P13")
        Me.P13.BackColor = System.Drawing.Color.LemonChiffon
        Me.P13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P13.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P13.Name = "P13"
        '
        'P12
        '
        resources.ApplyResources(Me.P12, "P12")
        Me.P12.BackColor = System.Drawing.Color.LemonChiffon
        Me.P12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P12.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P12.Name = "P12"
        '
        'P11
        '
        resources.ApplyResources(Me.P11, "P11")
        Me.P11.BackColor = System.Drawing.Color.LemonChiffon
        Me.P11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P11.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P11.Name = "P11"
        '
        'P10
        '
        resources.ApplyResources(Me.P10, "P10")
        Me.P10.BackColor = System.Drawing.Color.LemonChiffon
        Me.P10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P10.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P10.Name = "P10"
        '
        'P9
        '
        resources.ApplyResources(Me.P9, "P9")
        Me.P9.BackColor = System.Drawing.Color.LemonChiffon
        Me.P9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P9.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P9.Name = "P9"
        '
        'P8
        '
        resources.ApplyResources(Me.P8, "P8")
        Me.P8.BackColor = System.Drawing.Color.LemonChiffon
        Me.P8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P8.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P8.Name = "P8"
        '
        'P7
        '
        resources.ApplyResources(Me.P7, "P7")
        Me.P7.BackColor = System.Drawing.Color.LemonChiffon
        Me.P7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P7.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P7.Name = "P7"
        '
        'P6
        '
        resources.ApplyResources(Me.P6, "P6")
        Me.P6.BackColor = System.Drawing.Color.LemonChiffon
        Me.P6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P6.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P6.Name = "P6"
        '
        'P5
        '
        resources.ApplyResources(Me.P5, "P5")
        Me.P5.BackColor = System.Drawing.Color.LemonChiffon
        Me.P5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P5.Name = "P5"
        '
        'P4
        '
        resources.ApplyResources(Me.P4, "P4")
        Me.P4.BackColor = System.Drawing.Color.LemonChiffon
        Me.P4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P4.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P4.Name = "P4"
        '
        'P3
        '
        resources.ApplyResources(Me.P3, "P3")
        Me.P3.BackColor = System.Drawing.Color.LemonChiffon
        Me.P3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P3.Name = "P3"
        '
        'P2
        '
        resources.ApplyResources(Me.P2, "P2")
        Me.P2.BackColor = System.Drawing.Color.LemonChiffon
        Me.P2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P2.Name = "P2"
        '
        'P1
        '
        resources.ApplyResources(Me.P1, "P1")
        Me.P1.BackColor = System.Drawing.Color.LemonChiffon
        Me.P1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.P1.Name = "P1"
        '
        'RichTextBox829
        '
        resources.ApplyResources(Me.RichTextBox829, "RichTextBox829")
        Me.RichTextBox829.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox829.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox829.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox829.Name = "RichTextBox829"
        '
        'RichTextBox830
        '
        resources.ApplyResources(Me.RichTextBox830, "RichTextBox830")
        Me.RichTextBox830.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox830.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox830.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox830.Name = "RichTextBox830"
        '
        'RichTextBox831
        '
        resources.ApplyResources(Me.RichTextBox831, "RichTextBox831")
        Me.RichTextBox831.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox831.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox831.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox831.Name = "RichTextBox831"
        '
        'RichTextBox832
        '
        resources.ApplyResources(Me.RichTextBox832, "RichTextBox832")
        Me.RichTextBox832.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox832.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox832.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox832.Name = "RichTextBox832"
        '
        'RichTextBox833
        '
        resources.ApplyResources(Me.RichTextBox833, "RichTextBox833")
        Me.RichTextBox833.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox833.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox833.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox833.Name = "RichTextBox833"
        '
        'RichTextBox834
        '
        resources.ApplyResources(Me.RichTextBox834, "RichTextBox834")
        Me.RichTextBox834.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox834.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox834.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox834.Name = "RichTextBox834"
        '
        'RichTextBox835
        '
        resources.ApplyResources(Me.RichTextBox835, "RichTextBox835")
        Me.RichTextBox835.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox835.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox835.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox835.Name = "RichTextBox835"
        '
        'RichTextBox836
        '
        resources.ApplyResources(Me.RichTextBox836, "RichTextBox836")
        Me.RichTextBox836.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox836.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox836.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox836.Name = "RichTextBox836"
        '
        'RichTextBox837
        '
        resources.ApplyResources(Me.RichTextBox837, "RichTextBox837")
        Me.RichTextBox837.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox837.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox837.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox837.Name = "RichTextBox837"
        '
        'RichTextBox838
        '
        resources.ApplyResources(Me.RichTextBox838, "RichTextBox838")
        Me.RichTextBox838.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox838.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox838.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox838.Name = "RichTextBox838"
        '
        'RichTextBox839
        '
        resources.ApplyResources(Me.RichTextBox839, "RichTextBox839")
        Me.RichTextBox839.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox839.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox839.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox839.Name = "RichTextBox839"
        '
        'RichTextBox840
        '
        resources.ApplyResources(Me.RichTextBox840, "RichTextBox840")
        Me.RichTextBox840.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox840.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox840.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox840.Name = "RichTextBox840"
        '
        'RichTextBox841
        '
        resources.ApplyResources(Me.RichTextBox841, "RichTextBox841")
        Me.RichTextBox841.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox841.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox841.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox841.Name = "RichTextBox841"
        '
        'RichTextBox842
        '
        resources.ApplyResources(Me.RichTextBox842, "RichTextBox842")
        Me.RichTextBox842.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox842.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox842.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox842.Name = "RichTextBox842"
        '
        'RichTextBox843
        '
        resources.ApplyResources(Me.RichTextBox843, "RichTextBox843")
        Me.RichTextBox843.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox843.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox843.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox843.Name = "RichTextBox843"
        '
        'RichTextBox844
        '
        resources.ApplyResources(Me.RichTextBox844, "RichTextBox844")
        Me.RichTextBox844.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox844.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox844.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox844.Name = "RichTextBox844"
        '
        'RichTextBox845
        '
        resources.ApplyResources(Me.RichTextBox845, "RichTextBox845")
        Me.RichTextBox845.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox845.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox845.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox845.Name = "RichTextBox845"
        '
        'RichTextBox846
        '
        resources.ApplyResources(Me.RichTextBox846, "RichTextBox846")
        Me.RichTextBox846.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox846.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox846.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox846.Name = "RichTextBox846"
        '
        'RichTextBox847
        '
        resources.ApplyResources(Me.RichTextBox847, "RichTextBox847")
        Me.RichTextBox847.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox847.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox847.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox847.Name = "RichTextBox847"
        '
        'RichTextBox848
        '
        resources.ApplyResources(Me.RichTextBox848, "RichTextBox848")
        Me.RichTextBox848.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox848.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox848.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox848.Name = "RichTextBox848"
        '
        'RichTextBox849
        '
        resources.ApplyResources(Me.RichTextBox849, "RichTextBox849")
        Me.RichTextBox849.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox849.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox849.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox849.Name = "RichTextBox849"
        '
        'RichTextBox850
        '
        resources.ApplyResources(Me.RichTextBox850, "RichTextBox850")
        Me.RichTextBox850.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox850.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox850.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox850.Name = "RichTextBox850"
        '
        'RichTextBox851
        '
        resources.ApplyResources(Me.RichTextBox851, "RichTextBox851")
        Me.RichTextBox851.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox851.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox851.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox851.Name = "RichTextBox851"
        '
        'RichTextBox852
        '
        resources.ApplyResources(Me.RichTextBox852, "RichTextBox852")
        Me.RichTextBox852.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox852.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox852.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox852.Name = "RichTextBox852"
        '
        'RichTextBox853
        '
        resources.ApplyResources(Me.RichTextBox853, "RichTextBox853")
        Me.RichTextBox853.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox853.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox853.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox853.Name = "RichTextBox853"
        '
        'RichTextBox854
        '
        resources.ApplyResources(Me.RichTextBox854, "RichTextBox854")
        Me.RichTextBox854.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox854.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox854.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox854.Name = "RichTextBox854"
        '
        'RichTextBox855
        '
        resources.ApplyResources(Me.RichTextBox855, "RichTextBox855")
        Me.RichTextBox855.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox855.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox855.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox855.Name = "RichTextBox855"
        '
        'RichTextBox856
        '
        resources.ApplyResources(Me.RichTextBox856, "RichTextBox856")
        Me.RichTextBox856.BackColor = System.Drawing.Color.LemonChiffon
        Me.RichTextBox856.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox856.ForeColor = System.Drawing.Color.SaddleBrown
        Me.RichTextBox856.Name = "RichTextBox856"
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Name = "Label79"
        '
        'E28
        '
        resources.ApplyResources(Me.E28, "E28")
        Me.E28.BackColor = System.Drawing.Color.White
        Me.E28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E28.ForeColor = System.Drawing.Color.Black
        Me.E28.Name = "E28"
        '
        'E27
        '
        resources.ApplyResources(Me.E27, "E27")
        Me.E27.BackColor = System.Drawing.Color.White
        Me.E27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E27.ForeColor = System.Drawing.Color.Black
        Me.E27.Name = "E27"
        '
        'E26
        '
        resources.ApplyResources(Me.E26, "E26")
        Me.E26.BackColor = System.Drawing.Color.White
        Me.E26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E26.ForeColor = System.Drawing.Color.Black
        Me.E26.Name = "E26"
        '
        'E25
        '
        resources.ApplyResources(Me.E25, "E25")
        Me.E25.BackColor = System.Drawing.Color.White
        Me.E25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E25.ForeColor = System.Drawing.Color.Black
        Me.E25.Name = "E25"
        '
        'E24
        '
        resources.ApplyResources(Me.E24, "E24")
        Me.E24.BackColor = System.Drawing.Color.White
        Me.E24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E24.ForeColor = System.Drawing.Color.Black
        Me.E24.Name = "E24"
        '
        'E23
        '
        resources.ApplyResources(Me.E23, "E23")
        Me.E23.BackColor = System.Drawing.Color.White
        Me.E23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E23.ForeColor = System.Drawing.Color.Black
        Me.E23.Name = "E23"
        '
        'E22
        '
        resources.ApplyResources(Me.E22, "E22")
        Me.E22.BackColor = System.Drawing.Color.White
        Me.E22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E22.ForeColor = System.Drawing.Color.Black
        Me.E22.Name = "E22"
        '
        'E21
        '
        resources.ApplyResources(Me.E21, "E21")
        Me.E21.BackColor = System.Drawing.Color.White
        Me.E21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E21.ForeColor = System.Drawing.Color.Black
        Me.E21.Name = "E21"
        '
        'E20
        '
        resources.ApplyResources(Me.E20, "E20")
        Me.E20.BackColor = System.Drawing.Color.White
        Me.E20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E20.ForeColor = System.Drawing.Color.Black
        Me.E20.Name = "E20"
        '
        'E19
        '
        resources.ApplyResources(Me.E19, "E19")
        Me.E19.BackColor = System.Drawing.Color.White
        Me.E19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E19.ForeColor = System.Drawing.Color.Black
        Me.E19.Name = "E19"
        '
        'E18
        '
        resources.ApplyResources(Me.E18, "E18")
        Me.E18.BackColor = System.Drawing.Color.White
        Me.E18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E18.ForeColor = System.Drawing.Color.Black
        Me.E18.Name = "E18"
        '
        'E17
        '
        resources.ApplyResources(Me.E17, "E17")
        Me.E17.BackColor = System.Drawing.Color.White
        Me.E17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E17.ForeColor = System.Drawing.Color.Black
        Me.E17.Name = "E17"
        '
        'E16
        '
        resources.ApplyResources(Me.E16, "E16")
        Me.E16.BackColor = System.Drawing.Color.White
        Me.E16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E16.ForeColor = System.Drawing.Color.Black
        Me.E16.Name = "E16"
        '
        'E15
        '
        resources.ApplyResources(Me.E15, "E15")
        Me.E15.BackColor = System.Drawing.Color.White
        Me.E15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E15.ForeColor = System.Drawing.Color.Black
        Me.E15.Name = "E15"
        '
        'E14
        '
        resources.ApplyResources(Me.E14, "E14")
        Me.E14.BackColor = System.Drawing.Color.White
        Me.E14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E14.ForeColor = System.Drawing.Color.Black
        Me.E14.Name = "E14"
        '
        'E13
        '
        resources.ApplyResources(Me.E13, "E13")
        Me.E13.BackColor = System.Drawing.Color.White
        Me.E13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E13.ForeColor = System.Drawing.Color.Black
        Me.E13.Name = "E13"
        '
        'E12
        '
        resources.ApplyResources(Me.E12, "E12")
        Me.E12.BackColor = System.Drawing.Color.White
        Me.E12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E12.ForeColor = System.Drawing.Color.Black
        Me.E12.Name = "E12"
        '
        'E11
        '
        resources.ApplyResources(Me.E11, "E11")
        Me.E11.BackColor = System.Drawing.Color.White
        Me.E11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E11.ForeColor = System.Drawing.Color.Black
        Me.E11.Name = "E11"
        '
        'E10
        '
        resources.ApplyResources(Me.E10, "E10")
        Me.E10.BackColor = System.Drawing.Color.White
        Me.E10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E10.ForeColor = System.Drawing.Color.Black
        Me.E10.Name = "E10"
        '
        'E9
        '
        resources.ApplyResources(Me.E9, "E9")
        Me.E9.BackColor = System.Drawing.Color.White
        Me.E9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E9.ForeColor = System.Drawing.Color.Black
        Me.E9.Name = "E9"
        '
        'E8
        '
        resources.ApplyResources(Me.E8, "E8")
        Me.E8.BackColor = System.Drawing.Color.White
    End Sub
End Class
