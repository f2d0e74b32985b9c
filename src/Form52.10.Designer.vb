Partial Class Form52
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form52))
        Me.FSHD22.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD22.Name = "FSHD22"
        resources.ApplyResources(Me.FSHD21, "FSHD21")
        Me.FSHD21.BackColor = System.Drawing.Color.White
        Me.FSHD21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD21.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD21.Name = "FSHD21"
        resources.ApplyResources(Me.FSHD20, "FSHD20")
        Me.FSHD20.BackColor = System.Drawing.Color.White
        Me.FSHD20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD20.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD20.Name = "FSHD20"
        resources.ApplyResources(Me.FSHD19, "FSHD19")
        Me.FSHD19.BackColor = System.Drawing.Color.White
        Me.FSHD19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD19.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD19.Name = "FSHD19"
        resources.ApplyResources(Me.FSHD18, "FSHD18")
        Me.FSHD18.BackColor = System.Drawing.Color.White
        Me.FSHD18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD18.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD18.Name = "FSHD18"
        resources.ApplyResources(Me.FSHD17, "FSHD17")
        Me.FSHD17.BackColor = System.Drawing.Color.White
        Me.FSHD17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD17.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD17.Name = "FSHD17"
        resources.ApplyResources(Me.FSHD16, "FSHD16")
        Me.FSHD16.BackColor = System.Drawing.Color.White
        Me.FSHD16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD16.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD16.Name = "FSHD16"
        resources.ApplyResources(Me.FSHD15, "FSHD15")
        Me.FSHD15.BackColor = System.Drawing.Color.White
        Me.FSHD15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD15.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD15.Name = "FSHD15"
        resources.ApplyResources(Me.FSHD14, "FSHD14")
        Me.FSHD14.BackColor = System.Drawing.Color.White
        Me.FSHD14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD14.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD14.Name = "FSHD14"
        resources.ApplyResources(Me.FSHD13, "FSHD13")
        Me.FSHD13.BackColor = System.Drawing.Color.White
        Me.FSHD13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD13.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD13.Name = "FSHD13"
        resources.ApplyResources(Me.FSHD12, "FSHD12")
        Me.FSHD12.BackColor = System.Drawing.Color.White
        Me.FSHD12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD12.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD12.Name = "FSHD12"
        resources.ApplyResources(Me.FSHD11, "FSHD11")
        Me.FSHD11.BackColor = System.Drawing.Color.White
        Me.FSHD11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD11.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD11.Name = "FSHD11"
        resources.ApplyResources(Me.FSHD10, "FSHD10")
        Me.FSHD10.BackColor = System.Drawing.Color.White
        Me.FSHD10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD10.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD10.Name = "FSHD10"
        resources.ApplyResources(Me.FSHD9, "FSHD9")
        Me.FSHD9.BackColor = System.Drawing.Color.White
        Me.FSHD9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD9.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD9.Name = "FSHD9"
        resources.ApplyResources(Me.FSHD8, "FSHD8")
        Me.FSHD8.BackColor = System.Drawing.Color.White
        Me.FSHD8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD8.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD8.Name = "FSHD8"
        resources.ApplyResources(Me.FSHD7, "FSHD7")
        Me.FSHD7.BackColor = System.Drawing.Color.White
        Me.FSHD7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD7.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD7.Name = "FSHD7"
        resources.ApplyResources(Me.FSHD6, "FSHD6")
        Me.FSHD6.BackColor = System.Drawing.Color.White
        Me.FSHD6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD6.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD6.Name = "FSHD6"
        resources.ApplyResources(Me.FSHD5, "FSHD5")
        Me.FSHD5.BackColor = System.Drawing.Color.White
        Me.FSHD5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD5.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD5.Name = "FSHD5"
        resources.ApplyResources(Me.FSHD4, "FSHD4")
        Me.FSHD4.BackColor = System.Drawing.Color.White
        Me.FSHD4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD4.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD4.Name = "FSHD4"
        resources.ApplyResources(Me.FSHD3, "FSHD3")
        Me.FSHD3.BackColor = System.Drawing.Color.White
        Me.FSHD3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD3.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD3.Name = "FSHD3"
        resources.ApplyResources(Me.FSHD2, "FSHD2")
        Me.FSHD2.BackColor = System.Drawing.Color.White
        Me.FSHD2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD2.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD2.Name = "FSHD2"
        resources.ApplyResources(Me.FSHD1, "FSHD1")
        Me.FSHD1.BackColor = System.Drawing.Color.White
        Me.FSHD1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FSHD1.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.FSHD1.Name = "FSHD1"
        resources.ApplyResources(Me.HCGD28, "HCGD28")
        Me.HCGD28.BackColor = System.Drawing.Color.White
        Me.HCGD28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD28.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD28.Name = "HCGD28"
        resources.ApplyResources(Me.HCGD27, "HCGD27")
        Me.HCGD27.BackColor = System.Drawing.Color.White
        Me.HCGD27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD27.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD27.Name = "HCGD27"
        resources.ApplyResources(Me.HCGD26, "HCGD26")
        Me.HCGD26.BackColor = System.Drawing.Color.White
        Me.HCGD26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD26.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD26.Name = "HCGD26"
        resources.ApplyResources(Me.HCGD25, "HCGD25")
        Me.HCGD25.BackColor = System.Drawing.Color.White
        Me.HCGD25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD25.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD25.Name = "HCGD25"
        resources.ApplyResources(Me.HCGD24, "HCGD24")
        Me.HCGD24.BackColor = System.Drawing.Color.White
        Me.HCGD24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD24.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD24.Name = "HCGD24"
        resources.ApplyResources(Me.HCGD23, "HCGD23")
        Me.HCGD23.BackColor = System.Drawing.Color.White
        Me.HCGD23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD23.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD23.Name = "HCGD23"
        resources.ApplyResources(Me.HCGD22, "HCGD22")
        Me.HCGD22.BackColor = System.Drawing.Color.White
        Me.HCGD22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD22.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD22.Name = "HCGD22"
        resources.ApplyResources(Me.HCGD21, "HCGD21")
        Me.HCGD21.BackColor = System.Drawing.Color.White
        Me.HCGD21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD21.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD21.Name = "HCGD21"
        resources.ApplyResources(Me.HCGD20, "HCGD20")
        Me.HCGD20.BackColor = System.Drawing.Color.White
        Me.HCGD20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD20.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD20.Name = "HCGD20"
        resources.ApplyResources(Me.HCGD19, "HCGD19")
        Me.HCGD19.BackColor = System.Drawing.Color.White
        Me.HCGD19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD19.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD19.Name = "HCGD19"
        resources.ApplyResources(Me.HCGD18, "HCGD18")
        Me.HCGD18.BackColor = System.Drawing.Color.White
        Me.HCGD18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD18.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD18.Name = "HCGD18"
        resources.ApplyResources(Me.HCGD17, "HCGD17")
        Me.HCGD17.BackColor = System.Drawing.Color.White
        Me.HCGD17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD17.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD17.Name = "HCGD17"
        resources.ApplyResources(Me.HCGD16, "HCGD16")
        Me.HCGD16.BackColor = System.Drawing.Color.White
        Me.HCGD16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD16.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD16.Name = "HCGD16"
        resources.ApplyResources(Me.HCGD15, "HCGD15")
        Me.HCGD15.BackColor = System.Drawing.Color.White
        Me.HCGD15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD15.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD15.Name = "HCGD15"
        resources.ApplyResources(Me.HCGD14, "HCGD14")
        Me.HCGD14.BackColor = System.Drawing.Color.White
        Me.HCGD14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD14.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD14.Name = "HCGD14"
        resources.ApplyResources(Me.HCGD13, "HCGD13")
        Me.HCGD13.BackColor = System.Drawing.Color.White
        Me.HCGD13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD13.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD13.Name = "HCGD13"
        resources.ApplyResources(Me.HCGD12, "HCGD12")
        Me.HCGD12.BackColor = System.Drawing.Color.White
        Me.HCGD12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD12.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD12.Name = "HCGD12"
        resources.ApplyResources(Me.HCGD11, "HCGD11")
        Me.HCGD11.BackColor = System.Drawing.Color.White
        Me.HCGD11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD11.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD11.Name = "HCGD11"
        resources.ApplyResources(Me.HCGD10, "HCGD10")
        Me.HCGD10.BackColor = System.Drawing.Color.White
        Me.HCGD10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD10.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD10.Name = "HCGD10"
        resources.ApplyResources(Me.HCGD9, "HCGD9")
        Me.HCGD9.BackColor = System.Drawing.Color.White
        Me.HCGD9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD9.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD9.Name = "HCGD9"
        resources.ApplyResources(Me.HCGD8, "HCGD8")
        Me.HCGD8.BackColor = System.Drawing.Color.White
        Me.HCGD8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD8.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD8.Name = "HCGD8"
        resources.ApplyResources(Me.HCGD7, "HCGD7")
        Me.HCGD7.BackColor = System.Drawing.Color.White
        Me.HCGD7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD7.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD7.Name = "HCGD7"
        resources.ApplyResources(Me.HCGD6, "HCGD6")
        Me.HCGD6.BackColor = System.Drawing.Color.White
        Me.HCGD6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD6.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD6.Name = "HCGD6"
        resources.ApplyResources(Me.HCGD5, "HCGD5")
        Me.HCGD5.BackColor = System.Drawing.Color.White
        Me.HCGD5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD5.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD5.Name = "HCGD5"
        resources.ApplyResources(Me.HCGD4, "HCGD4")
        Me.HCGD4.BackColor = System.Drawing.Color.White
        Me.HCGD4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD4.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD4.Name = "HCGD4"
        resources.ApplyResources(Me.HCGD3, "HCGD3")
        Me.HCGD3.BackColor = System.Drawing.Color.White
        Me.HCGD3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD3.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD3.Name = "HCGD3"
        resources.ApplyResources(Me.HCGD2, "HCGD2")
        Me.HCGD2.BackColor = System.Drawing.Color.White
        Me.HCGD2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD2.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD2.Name = "HCGD2"
        resources.ApplyResources(Me.HCGD1, "HCGD1")
        Me.HCGD1.BackColor = System.Drawing.Color.White
        Me.HCGD1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HCGD1.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.HCGD1.Name = "HCGD1"
        resources.ApplyResources(Me.PictureBox164, "PictureBox164")
        Me.PictureBox164.Name = "PictureBox164"
        Me.PictureBox164.TabStop = False
        resources.ApplyResources(Me.PictureBox163, "PictureBox163")
        Me.PictureBox163.Name = "PictureBox163"
        Me.PictureBox163.TabStop = False
        resources.ApplyResources(Me.PictureBox162, "PictureBox162")
        Me.PictureBox162.Name = "PictureBox162"
        Me.PictureBox162.TabStop = False
        resources.ApplyResources(Me.HCG28, "HCG28")
        Me.HCG28.Name = "HCG28"
        Me.HCG28.TabStop = False
        Me.HCG28.Tag = "gray"
        resources.ApplyResources(Me.HCG27, "HCG27")
        Me.HCG27.Name = "HCG27"
        Me.HCG27.TabStop = False
        Me.HCG27.Tag = "gray"
        resources.ApplyResources(Me.HCG26, "HCG26")
        Me.HCG26.Name = "HCG26"
        Me.HCG26.TabStop = False
        Me.HCG26.Tag = "gray"
        resources.ApplyResources(Me.HCG25, "HCG25")
        Me.HCG25.Name = "HCG25"
        Me.HCG25.TabStop = False
        Me.HCG25.Tag = "gray"
        resources.ApplyResources(Me.HCG24, "HCG24")
        Me.HCG24.Name = "HCG24"
        Me.HCG24.TabStop = False
        Me.HCG24.Tag = "gray"
        resources.ApplyResources(Me.HCG23, "HCG23")
        Me.HCG23.Name = "HCG23"
        Me.HCG23.TabStop = False
        Me.HCG23.Tag = "gray"
        resources.ApplyResources(Me.HCG22, "HCG22")
        Me.HCG22.Name = "HCG22"
        Me.HCG22.TabStop = False
        Me.HCG22.Tag = "gray"
        resources.ApplyResources(Me.HCG21, "HCG21")
        Me.HCG21.Name = "HCG21"
        Me.HCG21.TabStop = False
        Me.HCG21.Tag = "gray"
        resources.ApplyResources(Me.HCG20, "HCG20")
        Me.HCG20.Name = "HCG20"
        Me.HCG20.TabStop = False
        Me.HCG20.Tag = "gray"
        resources.ApplyResources(Me.HCG19, "HCG19")
        Me.HCG19.Name = "HCG19"
        Me.HCG19.TabStop = False
        Me.HCG19.Tag = "gray"
        resources.ApplyResources(Me.HCG18, "HCG18")
        Me.HCG18.Name = "HCG18"
        Me.HCG18.TabStop = False
        Me.HCG18.Tag = "gray"
        resources.ApplyResources(Me.HCG17, "HCG17")
        Me.HCG17.Name = "HCG17"
        Me.HCG17.TabStop = False
        Me.HCG17.Tag = "gray"
        resources.ApplyResources(Me.HCG16, "HCG16")
        Me.HCG16.Name = "HCG16"
        Me.HCG16.TabStop = False
        Me.HCG16.Tag = "gray"
        resources.ApplyResources(Me.HCG15, "HCG15")
        Me.HCG15.Name = "HCG15"
        Me.HCG15.TabStop = False
        Me.HCG15.Tag = "gray"
        resources.ApplyResources(Me.HCG14, "HCG14")
        Me.HCG14.Name = "HCG14"
        Me.HCG14.TabStop = False
        Me.HCG14.Tag = "gray"
        resources.ApplyResources(Me.HCG13, "HCG13")
        Me.HCG13.Name = "HCG13"
        Me.HCG13.TabStop = False
        Me.HCG13.Tag = "gray"
        resources.ApplyResources(Me.HCG12, "HCG12")
        Me.HCG12.Name = "HCG12"
        Me.HCG12.TabStop = False
        Me.HCG12.Tag = "gray"
        resources.ApplyResources(Me.HCG11, "HCG11")
        Me.HCG11.Name = "HCG11"
        Me.HCG11.TabStop = False
        Me.HCG11.Tag = "gray"
        resources.ApplyResources(Me.HCG10, "HCG10")
        Me.HCG10.Name = "HCG10"
        Me.HCG10.TabStop = False
        Me.HCG10.Tag = "gray"
        resources.ApplyResources(Me.HCG9, "HCG9")
        Me.HCG9.Name = "HCG9"
        Me.HCG9.TabStop = False
        Me.HCG9.Tag = "gray"
        resources.ApplyResources(Me.HCG8, "HCG8")
        Me.HCG8.Name = "HCG8"
        Me.HCG8.TabStop = False
        Me.HCG8.Tag = "gray"
        resources.ApplyResources(Me.HCG7, "HCG7")
        Me.HCG7.Name = "HCG7"
        Me.HCG7.TabStop = False
        Me.HCG7.Tag = "gray"
        resources.ApplyResources(Me.HCG6, "HCG6")
        Me.HCG6.Name = "HCG6"
        Me.HCG6.TabStop = False
        Me.HCG6.Tag = "gray"
        resources.ApplyResources(Me.HCG5, "HCG5")
        Me.HCG5.Name = "HCG5"
        Me.HCG5.TabStop = False
        Me.HCG5.Tag = "gray"
        resources.ApplyResources(Me.HCG4, "HCG4")
        Me.HCG4.Name = "HCG4"
        Me.HCG4.TabStop = False
        Me.HCG4.Tag = "gray"
        resources.ApplyResources(Me.HCG3, "HCG3")
        Me.HCG3.Name = "HCG3"
        Me.HCG3.TabStop = False
        Me.HCG3.Tag = "gray"
        resources.ApplyResources(Me.HCG2, "HCG2")
        Me.HCG2.Name = "HCG2"
        Me.HCG2.TabStop = False
        Me.HCG2.Tag = "gray"
        resources.ApplyResources(Me.HCG1, "HCG1")
        Me.HCG1.Name = "HCG1"
        Me.HCG1.TabStop = False
        Me.HCG1.Tag = "gray"
        resources.ApplyResources(Me.FSH28, "FSH28")
        Me.FSH28.Name = "FSH28"
        Me.FSH28.TabStop = False
        Me.FSH28.Tag = "gray"
        resources.ApplyResources(Me.FSH27, "FSH27")
        Me.FSH27.Name = "FSH27"
        Me.FSH27.TabStop = False
        Me.FSH27.Tag = "gray"
        resources.ApplyResources(Me.FSH26, "FSH26")
        Me.FSH26.Name = "FSH26"
        Me.FSH26.TabStop = False
        Me.FSH26.Tag = "gray"
        resources.ApplyResources(Me.FSH25, "FSH25")
        Me.FSH25.Name = "FSH25"
        Me.FSH25.TabStop = False
        Me.FSH25.Tag = "gray"
        resources.ApplyResources(Me.FSH24, "FSH24")
        Me.FSH24.Name = "FSH24"
        Me.FSH24.TabStop = False
        Me.FSH24.Tag = "gray"
        resources.ApplyResources(Me.FSH23, "FSH23")
        Me.FSH23.Name = "FSH23"
        Me.FSH23.TabStop = False
        Me.FSH23.Tag = "gray"
        resources.ApplyResources(Me.FSH22, "FSH22")
        Me.FSH22.Name = "FSH22"
        Me.FSH22.TabStop = False
        Me.FSH22.Tag = "gray"
        resources.ApplyResources(Me.FSH21, "FSH21")
        Me.FSH21.Name = "FSH21"
        Me.FSH21.TabStop = False
        Me.FSH21.Tag = "gray"
        resources.ApplyResources(Me.FSH20, "FSH20")
        Me.FSH20.Name = "FSH20"
        Me.FSH20.TabStop = False
        Me.FSH20.Tag = "gray"
        resources.ApplyResources(Me.FSH19, "FSH19")
        Me.FSH19.Name = "FSH19"
        Me.FSH19.TabStop = False
        Me.FSH19.Tag = "gray"
        resources.ApplyResources(Me.FSH18, "FSH18")
        Me.FSH18.Name = "FSH18"
        Me.FSH18.TabStop = False
        Me.FSH18.Tag = "gray"
        resources.ApplyResources(Me.FSH17, "FSH17")
        Me.FSH17.Name = "FSH17"
        Me.FSH17.TabStop = False
        Me.FSH17.Tag = "gray"
        resources.ApplyResources(Me.FSH16, "FSH16")
        Me.FSH16.Name = "FSH16"
        Me.FSH16.TabStop = False
        Me.FSH16.Tag = "gray"
        resources.ApplyResources(Me.FSH15, "FSH15")
        Me.FSH15.Name = "FSH15"
        Me.FSH15.TabStop = False
        Me.FSH15.Tag = "gray"
        resources.ApplyResources(Me.FSH14, "FSH14")
        Me.FSH14.Name = "FSH14"
        Me.FSH14.TabStop = False
        Me.FSH14.Tag = "gray"
        resources.ApplyResources(Me.FSH13, "FSH13")
        Me.FSH13.Name = "FSH13"
        Me.FSH13.TabStop = False
        Me.FSH13.Tag = "gray"
        resources.ApplyResources(Me.FSH12, "FSH12")
        Me.FSH12.Name = "FSH12"
        Me.FSH12.TabStop = False
        Me.FSH12.Tag = "gray"
        resources.ApplyResources(Me.FSH11, "FSH11")
        Me.FSH11.Name = "FSH11"
        Me.FSH11.TabStop = False
        Me.FSH11.Tag = "gray"
        resources.ApplyResources(Me.FSH10, "FSH10")
        Me.FSH10.Name = "FSH10"
        Me.FSH10.TabStop = False
        Me.FSH10.Tag = "gray"
        resources.ApplyResources(Me.FSH9, "FSH9")
        Me.FSH9.Name = "FSH9"
        Me.FSH9.TabStop = False
        Me.FSH9.Tag = "gray"
        resources.ApplyResources(Me.FSH8, "FSH8")
        Me.FSH8.Name = "FSH8"
        Me.FSH8.TabStop = False
        Me.FSH8.Tag = "gray"
        resources.ApplyResources(Me.FSH7, "FSH7")
        Me.FSH7.Name = "FSH7"
        Me.FSH7.TabStop = False
        Me.FSH7.Tag = "gray"
        resources.ApplyResources(Me.FSH6, "FSH6")
        Me.FSH6.Name = "FSH6"
        Me.FSH6.TabStop = False
        Me.FSH6.Tag = "gray"
        resources.ApplyResources(Me.FSH5, "FSH5")
        Me.FSH5.Name = "FSH5"
        Me.FSH5.TabStop = False
        Me.FSH5.Tag = "gray"
        resources.ApplyResources(Me.FSH4, "FSH4")
        Me.FSH4.Name = "FSH4"
        Me.FSH4.TabStop = False
        Me.FSH4.Tag = "gray"
        resources.ApplyResources(Me.FSH3, "FSH3")
        Me.FSH3.Name = "FSH3"
        Me.FSH3.TabStop = False
        Me.FSH3.Tag = "gray"
        resources.ApplyResources(Me.FSH2, "FSH2")
        Me.FSH2.Name = "FSH2"
        Me.FSH2.TabStop = False
        Me.FSH2.Tag = "gray"
        resources.ApplyResources(Me.FSH1, "FSH1")
        Me.FSH1.Name = "FSH1"
        Me.FSH1.TabStop = False
        Me.FSH1.Tag = "gray"
        resources.ApplyResources(Me.HMG28, "HMG28")
        Me.HMG28.Name = "HMG28"
        Me.HMG28.TabStop = False
        Me.HMG28.Tag = "gray"
        resources.ApplyResources(Me.HMG27, "HMG27")
        Me.HMG27.Name = "HMG27"
        Me.HMG27.TabStop = False
        Me.HMG27.Tag = "gray"
        resources.ApplyResources(Me.HMG26, "HMG26")
        Me.HMG26.Name = "HMG26"
        Me.HMG26.TabStop = False
        Me.HMG26.Tag = "gray"
        resources.ApplyResources(Me.HMG25, "HMG25")
        Me.HMG25.Name = "HMG25"
        Me.HMG25.TabStop = False
        Me.HMG25.Tag = "gray"
        resources.ApplyResources(Me.HMG24, "HMG24")
        Me.HMG24.Name = "HMG24"
        Me.HMG24.TabStop = False
        Me.HMG24.Tag = "gray"
        resources.ApplyResources(Me.HMG23, "HMG23")
        Me.HMG23.Name = "HMG23"
        Me.HMG23.TabStop = False
        Me.HMG23.Tag = "gray"
        resources.ApplyResources(Me.HMG22, "HMG22")
        Me.HMG22.Name = "HMG22"
        Me.HMG22.TabStop = False
        Me.HMG22.Tag = "gray"
        resources.ApplyResources(Me.HMG21, "HMG21")
        Me.HMG21.Name = "HMG21"
        Me.HMG21.TabStop = False
        Me.HMG21.Tag = "gray"
        resources.ApplyResources(Me.HMG20, "HMG20")
        Me.HMG20.Name = "HMG20"
        Me.HMG20.TabStop = False
        Me.HMG20.Tag = "gray"
        resources.ApplyResources(Me.HMG19, "HMG19")
        Me.HMG19.Name = "HMG19"
        Me.HMG19.TabStop = False
        Me.HMG19.Tag = "gray"
        resources.ApplyResources(Me.HMG18, "HMG18")
        Me.HMG18.Name = "HMG18"
        Me.HMG18.TabStop = False
        Me.HMG18.Tag = "gray"
        resources.ApplyResources(Me.HMG17, "HMG17")
        Me.HMG17.Name = "HMG17"
        Me.HMG17.TabStop = False
        Me.HMG17.Tag = "gray"
        resources.ApplyResources(Me.HMG16, "HMG16")
        Me.HMG16.Name = "HMG16"
        Me.HMG16.TabStop = False
        Me.HMG16.Tag = "gray"
        resources.ApplyResources(Me.HMG15, "HMG15")
        Me.HMG15.Name = "HMG15"
        Me.HMG15.TabStop = False
        Me.HMG15.Tag = "gray"
        resources.ApplyResources(Me.HMG14, "HMG14")
        Me.HMG14.Name = "HMG14"
        Me.HMG14.TabStop = False
        Me.HMG14.Tag = "gray"
        resources.ApplyResources(Me.HMG13, "HMG13")
        Me.HMG13.Name = "HMG13"
        Me.HMG13.TabStop = False
        Me.HMG13.Tag = "gray"
        resources.ApplyResources(Me.HMG12, "HMG12")
        Me.HMG12.Name = "HMG12"
        Me.HMG12.TabStop = False
        Me.HMG12.Tag = "gray"
        resources.ApplyResources(Me.HMG11, "HMG11")
        Me.HMG11.Name = "HMG11"
        Me.HMG11.TabStop = False
        Me.HMG11.Tag = "gray"
        resources.ApplyResources(Me.HMG10, "HMG10")
        Me.HMG10.Name = "HMG10"
        Me.HMG10.TabStop = False
        Me.HMG10.Tag = "gray"
        resources.ApplyResources(Me.HMG9, "HMG9")
        Me.HMG9.Name = "HMG9"
        Me.HMG9.TabStop = False
        Me.HMG9.Tag = "gray"
        resources.ApplyResources(Me.HMG8, "HMG8")
        Me.HMG8.Name = "HMG8"
        Me.HMG8.TabStop = False
        Me.HMG8.Tag = "gray"
        resources.ApplyResources(Me.HMG7, "HMG7")
        Me.HMG7.Name = "HMG7"
        Me.HMG7.TabStop = False
        Me.HMG7.Tag = "gray"
        resources.ApplyResources(Me.HMG6, "HMG6")
        Me.HMG6.Name = "HMG6"
        Me.HMG6.TabStop = False
        Me.HMG6.Tag = "gray"
        resources.ApplyResources(Me.HMG5, "HMG5")
        Me.HMG5.Name = "HMG5"
        Me.HMG5.TabStop = False
        Me.HMG5.Tag = "gray"
        resources.ApplyResources(Me.HMG4, "HMG4")
        Me.HMG4.Name = "HMG4"
        Me.HMG4.TabStop = False
        Me.HMG4.Tag = "gray"
        resources.ApplyResources(Me.HMG3, "HMG3")
        Me.HMG3.Name = "HMG3"
        Me.HMG3.TabStop = False
        Me.HMG3.Tag = "gray"
        resources.ApplyResources(Me.HMG2, "HMG2")
        Me.HMG2.Name = "HMG2"
        Me.HMG2.TabStop = False
        Me.HMG2.Tag = "gray"
        resources.ApplyResources(Me.HMG1, "HMG1")
        Me.HMG1.Name = "HMG1"
        Me.HMG1.TabStop = False
        Me.HMG1.Tag = "gray"
        resources.ApplyResources(Me.GAN28, "GAN28")
        Me.GAN28.Name = "GAN28"
        Me.GAN28.TabStop = False
        Me.GAN28.Tag = "gray"
        resources.ApplyResources(Me.GAN27, "GAN27")
        Me.GAN27.Name = "GAN27"
        Me.GAN27.TabStop = False
        Me.GAN27.Tag = "gray"
        resources.ApplyResources(Me.GAN26, "GAN26")
        Me.GAN26.Name = "GAN26"
        Me.GAN26.TabStop = False
        Me.GAN26.Tag = "gray"
        resources.ApplyResources(Me.GAN25, "GAN25")
        Me.GAN25.Name = "GAN25"
        Me.GAN25.TabStop = False
        Me.GAN25.Tag = "gray"
        resources.ApplyResources(Me.GAN24, "GAN24")
        Me.GAN24.Name = "GAN24"
        Me.GAN24.TabStop = False
        Me.GAN24.Tag = "gray"
        resources.ApplyResources(Me.GAN23, "GAN23")
        Me.GAN23.Name = "GAN23"
        Me.GAN23.TabStop = False
        Me.GAN23.Tag = "gray"
        resources.ApplyResources(Me.GAN22, "GAN22")
        Me.GAN22.Name = "GAN22"
        Me.GAN22.TabStop = False
        Me.GAN22.Tag = "gray"
        resources.ApplyResources(Me.GAN21, "GAN21")
        Me.GAN21.Name = "GAN21"
        Me.GAN21.TabStop = False
        Me.GAN21.Tag = "gray"
        resources.ApplyResources(Me.GAN20, "GAN20")
        Me.GAN20.Name = "GAN20"
        Me.GAN20.TabStop = False
        Me.GAN20.Tag = "gray"
        resources.ApplyResources(Me.GAN19, "GAN19")
        Me.GAN19.Name = "GAN19"
        Me.GAN19.TabStop = False
        Me.GAN19.Tag = "gray"
        resources.ApplyResources(Me.GAN18, "GAN18")
        Me.GAN18.Name = "GAN18"
        Me.GAN18.TabStop = False
        Me.GAN18.Tag = "gray"
        resources.ApplyResources(Me.GAN17, "GAN17")
        Me.GAN17.Name = "GAN17"
        Me.GAN17.TabStop = False
        Me.GAN17.Tag = "gray"
        resources.ApplyResources(Me.GAN16, "GAN16")
        Me.GAN16.Name = "GAN16"
        Me.GAN16.TabStop = False
        Me.GAN16.Tag = "gray"
        resources.ApplyResources(Me.GAN15, "GAN15")
        Me.GAN15.Name = "GAN15"
        Me.GAN15.TabStop = False
        Me.GAN15.Tag = "gray"
        resources.ApplyResources(Me.GAN14, "GAN14")
        Me.GAN14.Name = "GAN14"
        Me.GAN14.TabStop = False
        Me.GAN14.Tag = "gray"
        resources.ApplyResources(Me.GAN13, "GAN13")
        Me.GAN13.Name = "GAN13"
        Me.GAN13.TabStop = False
        Me.GAN13.Tag = "gray"
        resources.ApplyResources(Me.GAN12, "GAN12")
        Me.GAN12.Name = "GAN12"
        Me.GAN12.TabStop = False
        Me.GAN12.Tag = "gray"
        resources.ApplyResources(Me.GAN11, "GAN11")
        Me.GAN11.Name = "GAN11"
        Me.GAN11.TabStop = False
        Me.GAN11.Tag = "gray"
        resources.ApplyResources(Me.GAN10, "GAN10")
        Me.GAN10.Name = "GAN10"
        Me.GAN10.TabStop = False
        Me.GAN10.Tag = "gray"
        resources.ApplyResources(Me.GAN9, "GAN9")
        Me.GAN9.Name = "GAN9"
        Me.GAN9.TabStop = False
        Me.GAN9.Tag = "gray"
        resources.ApplyResources(Me.GAN8, "GAN8")
        Me.GAN8.Name = "GAN8"
        Me.GAN8.TabStop = False
        Me.GAN8.Tag = "gray"
        resources.ApplyResources(Me.GAN7, "GAN7")
        Me.GAN7.Name = "GAN7"
        Me.GAN7.TabStop = False
        Me.GAN7.Tag = "gray"
        resources.ApplyResources(Me.GAN6, "GAN6")
        Me.GAN6.Name = "GAN6"
        Me.GAN6.TabStop = False
        Me.GAN6.Tag = "gray"
        resources.ApplyResources(Me.GAN5, "GAN5")
        Me.GAN5.Name = "GAN5"
        Me.GAN5.TabStop = False
        Me.GAN5.Tag = "gray"
        resources.ApplyResources(Me.GAN4, "GAN4")
        Me.GAN4.Name = "GAN4"
        Me.GAN4.TabStop = False
        Me.GAN4.Tag = "gray"
        resources.ApplyResources(Me.GAN3, "GAN3")
        Me.GAN3.Name = "GAN3"
        Me.GAN3.TabStop = False
        Me.GAN3.Tag = "gray"
        resources.ApplyResources(Me.GAN2, "GAN2")
        Me.GAN2.Name = "GAN2"
        Me.GAN2.TabStop = False
        Me.GAN2.Tag = "gray"
        resources.ApplyResources(Me.GAN1, "GAN1")
        Me.GAN1.Name = "GAN1"
        Me.GAN1.TabStop = False
        Me.GAN1.Tag = "gray"
        resources.ApplyResources(Me.GA28, "GA28")
        Me.GA28.Name = "GA28"
        Me.GA28.TabStop = False
        Me.GA28.Tag = "gray"
        resources.ApplyResources(Me.GA27, "GA27")
        Me.GA27.Name = "GA27"
        Me.GA27.TabStop = False
        Me.GA27.Tag = "gray"
        resources.ApplyResources(Me.GA26, "GA26")
        Me.GA26.Name = "GA26"
        Me.GA26.TabStop = False
        Me.GA26.Tag = "gray"
        resources.ApplyResources(Me.GA25, "GA25")
        Me.GA25.Name = "GA25"
        Me.GA25.TabStop = False
        Me.GA25.Tag = "gray"
        resources.ApplyResources(Me.GA24, "GA24")
        Me.GA24.Name = "GA24"
        Me.GA24.TabStop = False
        Me.GA24.Tag = "gray"
        resources.ApplyResources(Me.GA23, "GA23")
        Me.GA23.Name = "GA23"
        Me.GA23.TabStop = False
        Me.GA23.Tag = "gray"
        resources.ApplyResources(Me.GA22, "GA22")
        Me.GA22.Name = "GA22"
        Me.GA22.TabStop = False
        Me.GA22.Tag = "gray"
        resources.ApplyResources(Me.GA21, "GA21")
        Me.GA21.Name = "GA21"
        Me.GA21.TabStop = False
        Me.GA21.Tag = "gray"
        resources.ApplyResources(Me.GA20, "GA20")
        Me.GA20.Name = "GA20"
        Me.GA20.TabStop = False
        Me.GA20.Tag = "gray"
        resources.ApplyResources(Me.GA19, "GA19")
        Me.GA19.Name = "GA19"
        Me.GA19.TabStop = False
        Me.GA19.Tag = "gray"
        resources.ApplyResources(Me.GA18, "GA18")
        Me.GA18.Name = "GA18"
        Me.GA18.TabStop = False
        Me.GA18.Tag = "gray"
        resources.ApplyResources(Me.GA17, "GA17")
        Me.GA17.Name = "GA17"
        Me.GA17.TabStop = False
        Me.GA17.Tag = "gray"
        resources.ApplyResources(Me.GA16, "GA16")
        Me.GA16.Name = "GA16"
        Me.GA16.TabStop = False
        Me.GA16.Tag = "gray"
        resources.ApplyResources(Me.GA15, "GA15")
        Me.GA15.Name = "GA15"
        Me.GA15.TabStop = False
        Me.GA15.Tag = "gray"
        resources.ApplyResources(Me.GA14, "GA14")
        Me.GA14.Name = "GA14"
        Me.GA14.TabStop = False
        Me.GA14.Tag = "gray"
        resources.ApplyResources(Me.GA13, "GA13")
        Me.GA13.Name = "GA13"
        Me.GA13.TabStop = False
        Me.GA13.Tag = "gray"
        resources.ApplyResources(Me.GA12, "GA12")
        Me.GA12.Name = "GA12"
        Me.GA12.TabStop = False
        Me.GA12.Tag = "gray"
        resources.ApplyResources(Me.GA11, "GA11")
        Me.GA11.Name = "GA11"
        Me.GA11.TabStop = False
        Me.GA11.Tag = "gray"
        resources.ApplyResources(Me.GA10, "GA10")
        Me.GA10.Name = "GA10"
        Me.GA10.TabStop = False
        Me.GA10.Tag = "gray"
        resources.ApplyResources(Me.GA9, "GA9")
        Me.GA9.Name = "GA9"
        Me.GA9.TabStop = False
        Me.GA9.Tag = "gray"
        resources.ApplyResources(Me.GA8, "GA8")
        Me.GA8.Name = "GA8"
        Me.GA8.TabStop = False
        Me.GA8.Tag = "gray"
        resources.ApplyResources(Me.GA7, "GA7")
        Me.GA7.Name = "GA7"
        Me.GA7.TabStop = False
        Me.GA7.Tag = "gray"
        resources.ApplyResources(Me.GA6, "GA6")
        Me.GA6.Name = "GA6"
        Me.GA6.TabStop = False
        Me.GA6.Tag = "gray"
        resources.ApplyResources(Me.GA5, "GA5")
        Me.GA5.Name = "GA5"
        Me.GA5.TabStop = False
        Me.GA5.Tag = "gray"
        resources.ApplyResources(Me.GA4, "GA4")
        Me.GA4.Name = "GA4"
        Me.GA4.TabStop = False
        Me.GA4.Tag = "gray"
        resources.ApplyResources(Me.GA3, "GA3")
        Me.GA3.Name = "GA3"
        Me.GA3.TabStop = False
        Me.GA3.Tag = "gray"
        resources.ApplyResources(Me.GA2, "GA2")
        Me.GA2.Name = "GA2"
        Me.GA2.TabStop = False
        Me.GA2.Tag = "gray"
        resources.ApplyResources(Me.GA1, "GA1")
        Me.GA1.Name = "GA1"
        Me.GA1.TabStop = False
        Me.GA1.Tag = "gray"
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Name = "Label151"
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Name = "Label153"
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Name = "Label154"
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Name = "Label155"
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Name = "Label156"
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.Name = "Label157"
        resources.ApplyResources(Me.Label158, "Label158")
        Me.Label158.ForeColor = System.Drawing.Color.Black
        Me.Label158.Name = "Label158"
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.Name = "Label159"
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.ForeColor = System.Drawing.Color.Black
        Me.Label160.Name = "Label160"
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.Name = "Label161"
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.Name = "Label162"
        resources.ApplyResources(Me.Label163, "Label163")
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Name = "Label163"
        resources.ApplyResources(Me.Label164, "Label164")
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.Name = "Label164"
        resources.ApplyResources(Me.Label165, "Label165")
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Name = "Label165"
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Name = "Label166"
        resources.ApplyResources(Me.Label167, "Label167")
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Name = "Label167"
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.ForeColor = System.Drawing.Color.Black
        Me.Label168.Name = "Label168"
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Name = "Label169"
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.Name = "Label170"
        resources.ApplyResources(Me.Label171, "Label171")
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.Name = "Label171"
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.ForeColor = System.Drawing.Color.Black
        Me.Label172.Name = "Label172"
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.ForeColor = System.Drawing.Color.Black
        Me.Label173.Name = "Label173"
        resources.ApplyResources(Me.Label174, "Label174")
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Name = "Label174"
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.ForeColor = System.Drawing.Color.Black
        Me.Label175.Name = "Label175"
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.Name = "Label176"
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.ForeColor = System.Drawing.Color.Black
        Me.Label177.Name = "Label177"
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Name = "Label178"
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Name = "Label179"
        Me.TabPage10.Controls.Add(Me.TabControl5)
        Me.TabPage10.Controls.Add(Me.gray)
        Me.TabPage10.Controls.Add(Me.green)
        Me.TabPage10.Controls.Add(Me.red)
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TabControl5, "TabControl5")
        Me.TabControl5.Controls.Add(Me.TabPage22)
        Me.TabControl5.Controls.Add(Me.TabPage23)
        Me.TabControl5.Controls.Add(Me.TabPage24)
        Me.TabControl5.Controls.Add(Me.TabPage25)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabPage22.Controls.Add(Me.GroupBox8)
        Me.TabPage22.Controls.Add(Me.Button20)
        resources.ApplyResources(Me.TabPage22, "TabPage22")
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.UseVisualStyleBackColor = True
        Me.GroupBox8.Controls.Add(Me.Label810)
        Me.GroupBox8.Controls.Add(Me.Label811)
        Me.GroupBox8.Controls.Add(Me.Label812)
        Me.GroupBox8.Controls.Add(Me.Label813)
        Me.GroupBox8.Controls.Add(Me.Label808)
        Me.GroupBox8.Controls.Add(Me.Label809)
        Me.GroupBox8.Controls.Add(Me.Label806)
        Me.GroupBox8.Controls.Add(Me.Label807)
        Me.GroupBox8.Controls.Add(Me.Label803)
        Me.GroupBox8.Controls.Add(Me.Label224)
        Me.GroupBox8.Controls.Add(Me.Label804)
        Me.GroupBox8.Controls.Add(Me.Label805)
        Me.GroupBox8.Controls.Add(Me.Label750)
        Me.GroupBox8.Controls.Add(Me.Label802)
        Me.GroupBox8.Controls.Add(Me.Label236)
        Me.GroupBox8.Controls.Add(Me.Label226)
        Me.GroupBox8.Controls.Add(Me.Button27)
        Me.GroupBox8.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox8.Controls.Add(Me.Label223)
        Me.GroupBox8.Controls.Add(Me.Label221)
        Me.GroupBox8.Controls.Add(Me.Label222)
        Me.GroupBox8.Controls.Add(Me.Label220)
        Me.GroupBox8.Controls.Add(Me.Label219)
        Me.GroupBox8.Controls.Add(Me.Label218)
        Me.GroupBox8.Controls.Add(Me.Label217)
        Me.GroupBox8.Controls.Add(Me.PictureBox161)
        Me.GroupBox8.Controls.Add(Me.PictureBox160)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        Me.Label810.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.Label810, "Label810")
        Me.Label810.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label810.Name = "Label810"
        resources.ApplyResources(Me.Label811, "Label811")
        Me.Label811.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label811.Name = "Label811"
        Me.Label812.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.Label812, "Label812")
        Me.Label812.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label812.Name = "Label812"
        resources.ApplyResources(Me.Label813, "Label813")
        Me.Label813.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label813.Name = "Label813"
        Me.Label808.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.Label808, "Label808")
        Me.Label808.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label808.Name = "Label808"
        resources.ApplyResources(Me.Label809, "Label809")
        Me.Label809.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label809.Name = "Label809"
        Me.Label806.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.Label806, "Label806")
        Me.Label806.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label806.Name = "Label806"
        resources.ApplyResources(Me.Label807, "Label807")
        Me.Label807.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label807.Name = "Label807"
        Me.Label803.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.Label803, "Label803")
        Me.Label803.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label803.Name = "Label803"
        resources.ApplyResources(Me.Label224, "Label224")
        Me.Label224.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label224.Name = "Label224"
        resources.ApplyResources(Me.Label804, "Label804")
        Me.Label804.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label804.Name = "Label804"
        resources.ApplyResources(Me.Label805, "Label805")
        Me.Label805.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label805.Name = "Label805"
        resources.ApplyResources(Me.Label750, "Label750")
        Me.Label750.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label750.Name = "Label750"
        resources.ApplyResources(Me.Label802, "Label802")
        Me.Label802.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label802.Name = "Label802"
        resources.ApplyResources(Me.Label236, "Label236")
        Me.Label236.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label236.Name = "Label236"
        resources.ApplyResources(Me.Label226, "Label226")
        Me.Label226.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label226.Name = "Label226"
        resources.ApplyResources(Me.Button27, "Button27")
        Me.Button27.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button27.Name = "Button27"
        Me.Button27.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.DateTimePicker2, "DateTimePicker2")
        Me.DateTimePicker2.Name = "DateTimePicker2"
        resources.ApplyResources(Me.Label223, "Label223")
        Me.Label223.ForeColor = System.Drawing.Color.Navy
        Me.Label223.Name = "Label223"
        resources.ApplyResources(Me.Label221, "Label221")
        Me.Label221.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label221.Name = "Label221"
        resources.ApplyResources(Me.Label222, "Label222")
        Me.Label222.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label222.Name = "Label222"
        resources.ApplyResources(Me.Label220, "Label220")
        Me.Label220.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label220.Name = "Label220"
        resources.ApplyResources(Me.Label219, "Label219")
        Me.Label219.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label219.Name = "Label219"
        resources.ApplyResources(Me.Label218, "Label218")
        Me.Label218.ForeColor = System.Drawing.Color.Black
        Me.Label218.Name = "Label218"
        resources.ApplyResources(Me.Label217, "Label217")
        Me.Label217.ForeColor = System.Drawing.Color.Black
        Me.Label217.Name = "Label217"
        resources.ApplyResources(Me.PictureBox161, "PictureBox161")
        Me.PictureBox161.Name = "PictureBox161"
        Me.PictureBox161.TabStop = False
        resources.ApplyResources(Me.PictureBox160, "PictureBox160")
        Me.PictureBox160.Name = "PictureBox160"
        Me.PictureBox160.TabStop = False
        resources.ApplyResources(Me.Button20, "Button20")
        Me.Button20.Name = "Button20"
        Me.Button20.UseVisualStyleBackColor = True
        Me.TabPage23.Controls.Add(Me.Button45)
        Me.TabPage23.Controls.Add(Me.CheckBox6)
        Me.TabPage23.Controls.Add(Me.GroupBox26)
        Me.TabPage23.Controls.Add(Me.NumericUpDown140)
        Me.TabPage23.Controls.Add(Me.Label758)
        Me.TabPage23.Controls.Add(Me.NumericUpDown137)
        Me.TabPage23.Controls.Add(Me.Label765)
        Me.TabPage23.Controls.Add(Me.NumericUpDown138)
        Me.TabPage23.Controls.Add(Me.Label766)
        Me.TabPage23.Controls.Add(Me.NumericUpDown139)
        Me.TabPage23.Controls.Add(Me.Label767)
        Me.TabPage23.Controls.Add(Me.Label764)
        Me.TabPage23.Controls.Add(Me.NumericUpDown136)
        Me.TabPage23.Controls.Add(Me.Label763)
        Me.TabPage23.Controls.Add(Me.NumericUpDown135)
        Me.TabPage23.Controls.Add(Me.Label762)
        Me.TabPage23.Controls.Add(Me.NumericUpDown134)
        Me.TabPage23.Controls.Add(Me.Label761)
        Me.TabPage23.Controls.Add(Me.NumericUpDown133)
        Me.TabPage23.Controls.Add(Me.Label760)
        Me.TabPage23.Controls.Add(Me.Label759)
        Me.TabPage23.Controls.Add(Me.NumericUpDown131)
        Me.TabPage23.Controls.Add(Me.Label756)
        Me.TabPage23.Controls.Add(Me.NumericUpDown132)
        Me.TabPage23.Controls.Add(Me.Label757)
        Me.TabPage23.Controls.Add(Me.NumericUpDown129)
        Me.TabPage23.Controls.Add(Me.Label754)
        Me.TabPage23.Controls.Add(Me.NumericUpDown130)
        Me.TabPage23.Controls.Add(Me.Label755)
        Me.TabPage23.Controls.Add(Me.Label752)
        Me.TabPage23.Controls.Add(Me.Label753)
        Me.TabPage23.Controls.Add(Me.GroupBox10)
        Me.TabPage23.Controls.Add(Me.GroupBox27)
        resources.ApplyResources(Me.TabPage23, "TabPage23")
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button45, "Button45")
        Me.Button45.Name = "Button45"
        Me.Button45.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        Me.GroupBox26.Controls.Add(Me.NumericUpDown114)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown115)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown116)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown117)
        Me.GroupBox26.Controls.Add(Me.Label743)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown118)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown119)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown120)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown121)
        Me.GroupBox26.Controls.Add(Me.Label744)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown122)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown182)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown183)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown184)
        Me.GroupBox26.Controls.Add(Me.Label745)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown185)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown186)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown187)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown188)
        Me.GroupBox26.Controls.Add(Me.Label746)
        Me.GroupBox26.Controls.Add(Me.Label747)
        Me.GroupBox26.Controls.Add(Me.Label748)
        Me.GroupBox26.Controls.Add(Me.Label749)
        Me.GroupBox26.Controls.Add(Me.Label782)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown189)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown190)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown191)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown192)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown193)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown194)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown195)
        Me.GroupBox26.Controls.Add(Me.Label783)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown196)
        Me.GroupBox26.Controls.Add(Me.Label784)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown197)
        Me.GroupBox26.Controls.Add(Me.Label785)
        Me.GroupBox26.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Me.GroupBox26, "GroupBox26")
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.TabStop = False
        resources.ApplyResources(Me.NumericUpDown114, "NumericUpDown114")
        Me.NumericUpDown114.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown114.Name = "NumericUpDown114"
        resources.ApplyResources(Me.NumericUpDown115, "NumericUpDown115")
        Me.NumericUpDown115.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown115.Name = "NumericUpDown115"
        resources.ApplyResources(Me.NumericUpDown116, "NumericUpDown116")
        Me.NumericUpDown116.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown116.Name = "NumericUpDown116"
        resources.ApplyResources(Me.NumericUpDown117, "NumericUpDown117")
        Me.NumericUpDown117.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown117.Name = "NumericUpDown117"
        resources.ApplyResources(Me.Label743, "Label743")
        Me.Label743.Name = "Label743"
        resources.ApplyResources(Me.NumericUpDown118, "NumericUpDown118")
        Me.NumericUpDown118.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown118.Name = "NumericUpDown118"
        resources.ApplyResources(Me.NumericUpDown119, "NumericUpDown119")
        Me.NumericUpDown119.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown119.Name = "NumericUpDown119"
        resources.ApplyResources(Me.NumericUpDown120, "NumericUpDown120")
        Me.NumericUpDown120.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown120.Name = "NumericUpDown120"
        resources.ApplyResources(Me.NumericUpDown121, "NumericUpDown121")
        Me.NumericUpDown121.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown121.Name = "NumericUpDown121"
        resources.ApplyResources(Me.Label744, "Label744")
        Me.Label744.Name = "Label744"
        resources.ApplyResources(Me.NumericUpDown122, "NumericUpDown122")
        Me.NumericUpDown122.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown122.Name = "NumericUpDown122"
        resources.ApplyResources(Me.NumericUpDown182, "NumericUpDown182")
        Me.NumericUpDown182.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown182.Name = "NumericUpDown182"
        resources.ApplyResources(Me.NumericUpDown183, "NumericUpDown183")
        Me.NumericUpDown183.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown183.Name = "NumericUpDown183"
        resources.ApplyResources(Me.NumericUpDown184, "NumericUpDown184")
        Me.NumericUpDown184.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown184.Name = "NumericUpDown184"
        resources.ApplyResources(Me.Label745, "Label745")
        Me.Label745.Name = "Label745"
        resources.ApplyResources(Me.NumericUpDown185, "NumericUpDown185")
        Me.NumericUpDown185.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown185.Name = "NumericUpDown185"
        resources.ApplyResources(Me.NumericUpDown186, "NumericUpDown186")
        Me.NumericUpDown186.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown186.Name = "NumericUpDown186"
        resources.ApplyResources(Me.NumericUpDown187, "NumericUpDown187")
        Me.NumericUpDown187.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown187.Name = "NumericUpDown187"
        resources.ApplyResources(Me.NumericUpDown188, "NumericUpDown188")
        Me.NumericUpDown188.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown188.Name = "NumericUpDown188"
        resources.ApplyResources(Me.Label746, "Label746")
        Me.Label746.Name = "Label746"
        resources.ApplyResources(Me.Label747, "Label747")
        Me.Label747.Name = "Label747"
        resources.ApplyResources(Me.Label748, "Label748")
        Me.Label748.Name = "Label748"
        resources.ApplyResources(Me.Label749, "Label749")
        Me.Label749.Name = "Label749"
        resources.ApplyResources(Me.Label782, "Label782")
        Me.Label782.Name = "Label782"
        resources.ApplyResources(Me.NumericUpDown189, "NumericUpDown189")
        Me.NumericUpDown189.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown189.Name = "NumericUpDown189"
        resources.ApplyResources(Me.NumericUpDown190, "NumericUpDown190")
        Me.NumericUpDown190.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown190.Name = "NumericUpDown190"
        resources.ApplyResources(Me.NumericUpDown191, "NumericUpDown191")
        Me.NumericUpDown191.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown191.Name = "NumericUpDown191"
        resources.ApplyResources(Me.NumericUpDown192, "NumericUpDown192")
        Me.NumericUpDown192.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown192.Name = "NumericUpDown192"
        resources.ApplyResources(Me.NumericUpDown193, "NumericUpDown193")
        Me.NumericUpDown193.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown193.Name = "NumericUpDown193"
        resources.ApplyResources(Me.NumericUpDown194, "NumericUpDown194")
        Me.NumericUpDown194.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown194.Name = "NumericUpDown194"
        resources.ApplyResources(Me.NumericUpDown195, "NumericUpDown195")
        Me.NumericUpDown195.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown195.Name = "NumericUpDown195"
        resources.ApplyResources(Me.Label783, "Label783")
        Me.Label783.Name = "Label783"
        resources.ApplyResources(Me.NumericUpDown196, "NumericUpDown196")
        Me.NumericUpDown196.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown196.Name = "NumericUpDown196"
        resources.ApplyResources(Me.Label784, "Label784")
        Me.Label784.Name = "Label784"
        resources.ApplyResources(Me.NumericUpDown197, "NumericUpDown197")
        Me.NumericUpDown197.ForeColor = System.Drawing.Color.Orange
        Me.NumericUpDown197.Name = "NumericUpDown197"
        resources.ApplyResources(Me.Label785, "Label785")
        Me.Label785.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label785.Name = "Label785"
        resources.ApplyResources(Me.NumericUpDown140, "NumericUpDown140")
        Me.NumericUpDown140.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown140.Name = "NumericUpDown140"
        resources.ApplyResources(Me.Label758, "Label758")
        Me.Label758.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label758.Name = "Label758"
        resources.ApplyResources(Me.NumericUpDown137, "NumericUpDown137")
        Me.NumericUpDown137.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown137.Name = "NumericUpDown137"
        resources.ApplyResources(Me.Label765, "Label765")
        Me.Label765.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label765.Name = "Label765"
        resources.ApplyResources(Me.NumericUpDown138, "NumericUpDown138")
        Me.NumericUpDown138.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown138.Name = "NumericUpDown138"
        resources.ApplyResources(Me.Label766, "Label766")
        Me.Label766.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label766.Name = "Label766"
        resources.ApplyResources(Me.NumericUpDown139, "NumericUpDown139")
        Me.NumericUpDown139.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown139.Name = "NumericUpDown139"
        resources.ApplyResources(Me.Label767, "Label767")
        Me.Label767.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label767.Name = "Label767"
        resources.ApplyResources(Me.Label764, "Label764")
        Me.Label764.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label764.Name = "Label764"
        resources.ApplyResources(Me.NumericUpDown136, "NumericUpDown136")
        Me.NumericUpDown136.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown136.Name = "NumericUpDown136"
        resources.ApplyResources(Me.Label763, "Label763")
        Me.Label763.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label763.Name = "Label763"
        resources.ApplyResources(Me.NumericUpDown135, "NumericUpDown135")
        Me.NumericUpDown135.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown135.Name = "NumericUpDown135"
        resources.ApplyResources(Me.Label762, "Label762")
        Me.Label762.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label762.Name = "Label762"
        resources.ApplyResources(Me.NumericUpDown134, "NumericUpDown134")
        Me.NumericUpDown134.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown134.Name = "NumericUpDown134"
        resources.ApplyResources(Me.Label761, "Label761")
        Me.Label761.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label761.Name = "Label761"
        resources.ApplyResources(Me.NumericUpDown133, "NumericUpDown133")
        Me.NumericUpDown133.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown133.Name = "NumericUpDown133"
        resources.ApplyResources(Me.Label760, "Label760")
    End Sub
End Class
