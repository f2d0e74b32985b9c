Partial Class Form52
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form52))
        Me.Label760.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label760.Name = "Label760"
        resources.ApplyResources(Me.Label759, "Label759")
        Me.Label759.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label759.Name = "Label759"
        resources.ApplyResources(Me.NumericUpDown131, "NumericUpDown131")
        Me.NumericUpDown131.ForeColor = System.Drawing.Color.Orange
        Me.NumericUpDown131.Name = "NumericUpDown131"
        resources.ApplyResources(Me.Label756, "Label756")
        Me.Label756.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label756.Name = "Label756"
        resources.ApplyResources(Me.NumericUpDown132, "NumericUpDown132")
        Me.NumericUpDown132.ForeColor = System.Drawing.Color.Orange
        Me.NumericUpDown132.Name = "NumericUpDown132"
        resources.ApplyResources(Me.Label757, "Label757")
        Me.Label757.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label757.Name = "Label757"
        resources.ApplyResources(Me.NumericUpDown129, "NumericUpDown129")
        Me.NumericUpDown129.ForeColor = System.Drawing.Color.Orange
        Me.NumericUpDown129.Name = "NumericUpDown129"
        resources.ApplyResources(Me.Label754, "Label754")
        Me.Label754.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label754.Name = "Label754"
        resources.ApplyResources(Me.NumericUpDown130, "NumericUpDown130")
        Me.NumericUpDown130.ForeColor = System.Drawing.Color.Orange
        Me.NumericUpDown130.Name = "NumericUpDown130"
        resources.ApplyResources(Me.Label755, "Label755")
        Me.Label755.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label755.Name = "Label755"
        resources.ApplyResources(Me.Label752, "Label752")
        Me.Label752.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label752.Name = "Label752"
        resources.ApplyResources(Me.Label753, "Label753")
        Me.Label753.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label753.Name = "Label753"
        Me.GroupBox10.Controls.Add(Me.NumericUpDown178)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown179)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown180)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown181)
        Me.GroupBox10.Controls.Add(Me.Label781)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown174)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown175)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown176)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown177)
        Me.GroupBox10.Controls.Add(Me.Label780)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown170)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown171)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown172)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown173)
        Me.GroupBox10.Controls.Add(Me.Label779)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown166)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown167)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown168)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown169)
        Me.GroupBox10.Controls.Add(Me.Label778)
        Me.GroupBox10.Controls.Add(Me.Label742)
        Me.GroupBox10.Controls.Add(Me.Label239)
        Me.GroupBox10.Controls.Add(Me.Label240)
        Me.GroupBox10.Controls.Add(Me.Label241)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown49)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown50)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown53)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown54)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown57)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown58)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown61)
        Me.GroupBox10.Controls.Add(Me.Label242)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown62)
        Me.GroupBox10.Controls.Add(Me.Label243)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown65)
        Me.GroupBox10.Controls.Add(Me.Label246)
        Me.GroupBox10.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'NumericUpDown178
        '
        resources.ApplyResources(Me.NumericUpDown178, "NumericUpDown178")
        Me.NumericUpDown178.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown178.Name = "NumericUpDown178"
        '
        'NumericUpDown179
        '
        resources.ApplyResources(Me.NumericUpDown179, "NumericUpDown179")
        Me.NumericUpDown179.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown179.Name = "NumericUpDown179"
        '
        'NumericUpDown180
        '
        resources.ApplyResources(Me.NumericUpDown180, "NumericUpDown180")
        Me.NumericUpDown180.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown180.Name = "NumericUpDown180"
        '
        'NumericUpDown181
        '
        resources.ApplyResources(Me.NumericUpDown181, "NumericUpDown181")
        Me.NumericUpDown181.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown181.Name = "NumericUpDown181"
        '
        'Label781
        '
        resources.ApplyResources(Me.Label781, "Label781")
        Me.Label781.Name = "Label781"
        '
        'NumericUpDown174
        '
        resources.ApplyResources(Me.NumericUpDown174, "NumericUpDown174")
        Me.NumericUpDown174.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown174.Name = "NumericUpDown174"
        '
        'NumericUpDown175
        '
        resources.ApplyResources(Me.NumericUpDown175, "NumericUpDown175")
        Me.NumericUpDown175.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown175.Name = "NumericUpDown175"
        '
        'NumericUpDown176
        '
        resources.ApplyResources(Me.NumericUpDown176, "NumericUpDown176")
        Me.NumericUpDown176.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown176.Name = "NumericUpDown176"
        '
        'NumericUpDown177
        '
        resources.ApplyResources(Me.NumericUpDown177, "NumericUpDown177")
        Me.NumericUpDown177.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown177.Name = "NumericUpDown177"
        '
        'Label780
        '
        resources.ApplyResources(Me.Label780, "Label780")
        Me.Label780.Name = "Label780"
        '
        'NumericUpDown170
        '
        resources.ApplyResources(Me.NumericUpDown170, "NumericUpDown170")
        Me.NumericUpDown170.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown170.Name = "NumericUpDown170"
        '
        'NumericUpDown171
        '
        resources.ApplyResources(Me.NumericUpDown171, "NumericUpDown171")
        Me.NumericUpDown171.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown171.Name = "NumericUpDown171"
        '
        'NumericUpDown172
        '
        resources.ApplyResources(Me.NumericUpDown172, "NumericUpDown172")
        Me.NumericUpDown172.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown172.Name = "NumericUpDown172"
        '
        'NumericUpDown173
        '
        resources.ApplyResources(Me.NumericUpDown173, "NumericUpDown173")
        Me.NumericUpDown173.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown173.Name = "NumericUpDown173"
        '
        'Label779
        '
        resources.ApplyResources(Me.Label779, "Label779")
        Me.Label779.Name = "Label779"
        '
        'NumericUpDown166
        '
        resources.ApplyResources(Me.NumericUpDown166, "NumericUpDown166")
        Me.NumericUpDown166.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown166.Name = "NumericUpDown166"
        '
        'NumericUpDown167
        '
        resources.ApplyResources(Me.NumericUpDown167, "NumericUpDown167")
        Me.NumericUpDown167.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown167.Name = "NumericUpDown167"
        '
        'NumericUpDown168
        '
        resources.ApplyResources(Me.NumericUpDown168, "NumericUpDown168")
        Me.NumericUpDown168.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown168.Name = "NumericUpDown168"
        '
        'NumericUpDown169
        '
        resources.ApplyResources(Me.NumericUpDown169, "NumericUpDown169")
        Me.NumericUpDown169.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown169.Name = "NumericUpDown169"
        '
        'Label778
        '
        resources.ApplyResources(Me.Label778, "Label778")
        Me.Label778.Name = "Label778"
        '
        'Label742
        '
        resources.ApplyResources(Me.Label742, "Label742")
        Me.Label742.Name = "Label742"
        '
        'Label239
        '
        resources.ApplyResources(Me.Label239, "Label239")
        Me.Label239.Name = "Label239"
        '
        'Label240
        '
        resources.ApplyResources(Me.Label240, "Label240")
        Me.Label240.Name = "Label240"
        '
        'Label241
        '
        resources.ApplyResources(Me.Label241, "Label241")
        Me.Label241.Name = "Label241"
        '
        'NumericUpDown49
        '
        resources.ApplyResources(Me.NumericUpDown49, "NumericUpDown49")
        Me.NumericUpDown49.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown49.Name = "NumericUpDown49"
        '
        'NumericUpDown50
        '
        resources.ApplyResources(Me.NumericUpDown50, "NumericUpDown50")
        Me.NumericUpDown50.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown50.Name = "NumericUpDown50"
        '
        'NumericUpDown53
        '
        resources.ApplyResources(Me.NumericUpDown53, "NumericUpDown53")
        Me.NumericUpDown53.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown53.Name = "NumericUpDown53"
        '
        'NumericUpDown54
        '
        resources.ApplyResources(Me.NumericUpDown54, "NumericUpDown54")
        Me.NumericUpDown54.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown54.Name = "NumericUpDown54"
        '
        'NumericUpDown57
        '
        resources.ApplyResources(Me.NumericUpDown57, "NumericUpDown57")
        Me.NumericUpDown57.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown57.Name = "NumericUpDown57"
        '
        'NumericUpDown58
        '
        resources.ApplyResources(Me.NumericUpDown58, "NumericUpDown58")
        Me.NumericUpDown58.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown58.Name = "NumericUpDown58"
        '
        'NumericUpDown61
        '
        resources.ApplyResources(Me.NumericUpDown61, "NumericUpDown61")
        Me.NumericUpDown61.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown61.Name = "NumericUpDown61"
        '
        'Label242
        '
        resources.ApplyResources(Me.Label242, "Label242")
        Me.Label242.Name = "Label242"
        '
        'NumericUpDown62
        '
        resources.ApplyResources(Me.NumericUpDown62, "NumericUpDown62")
        Me.NumericUpDown62.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown62.Name = "NumericUpDown62"
        '
        'Label243
        '
        resources.ApplyResources(Me.Label243, "Label243")
        Me.Label243.Name = "Label243"
        '
        'NumericUpDown65
        '
        resources.ApplyResources(Me.NumericUpDown65, "NumericUpDown65")
        Me.NumericUpDown65.ForeColor = System.Drawing.Color.Orange
        Me.NumericUpDown65.Name = "NumericUpDown65"
        '
        'Label246
        '
        resources.ApplyResources(Me.Label246, "Label246")
        Me.Label246.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label246.Name = "Label246"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.NumericUpDown161)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown162)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown163)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown164)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown165)
        Me.GroupBox27.Controls.Add(Me.Label777)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown156)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown157)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown158)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown159)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown160)
        Me.GroupBox27.Controls.Add(Me.Label776)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown151)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown152)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown153)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown154)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown155)
        Me.GroupBox27.Controls.Add(Me.Label775)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown146)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown147)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown148)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown149)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown150)
        Me.GroupBox27.Controls.Add(Me.Label774)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown141)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown142)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown143)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown144)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown145)
        Me.GroupBox27.Controls.Add(Me.Label773)
        Me.GroupBox27.Controls.Add(Me.Label741)
        Me.GroupBox27.Controls.Add(Me.Label233)
        Me.GroupBox27.Controls.Add(Me.Label234)
        Me.GroupBox27.Controls.Add(Me.Label232)
        Me.GroupBox27.Controls.Add(Me.Label231)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown29)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown30)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown31)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown32)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown33)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown34)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown35)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown36)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown25)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown26)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown27)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown28)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown24)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox27.Controls.Add(Me.Label230)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox27.Controls.Add(Me.Label229)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox27.Controls.Add(Me.Label227)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox27.Controls.Add(Me.Label228)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox27.Controls.Add(Me.Label235)
        Me.GroupBox27.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Me.GroupBox27, "GroupBox27")
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.TabStop = False
        '
        'NumericUpDown161
        '
        resources.ApplyResources(Me.NumericUpDown161, "NumericUpDown161")
        Me.NumericUpDown161.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown161.Name = "NumericUpDown161"
        '
        'NumericUpDown162
        '
        resources.ApplyResources(Me.NumericUpDown162, "NumericUpDown162")
        Me.NumericUpDown162.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown162.Name = "NumericUpDown162"
        '
        'NumericUpDown163
        '
        resources.ApplyResources(Me.NumericUpDown163, "NumericUpDown163")
        Me.NumericUpDown163.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown163.Name = "NumericUpDown163"
        '
        'NumericUpDown164
        '
        resources.ApplyResources(Me.NumericUpDown164, "NumericUpDown164")
        Me.NumericUpDown164.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown164.Name = "NumericUpDown164"
        '
        'NumericUpDown165
        '
        resources.ApplyResources(Me.NumericUpDown165, "NumericUpDown165")
        Me.NumericUpDown165.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown165.Name = "NumericUpDown165"
        '
        'Label777
        '
        resources.ApplyResources(Me.Label777, "Label777")
        Me.Label777.Name = "Label777"
        '
        'NumericUpDown156
        '
        resources.ApplyResources(Me.NumericUpDown156, "NumericUpDown156")
        Me.NumericUpDown156.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown156.Name = "NumericUpDown156"
        '
        'NumericUpDown157
        '
        resources.ApplyResources(Me.NumericUpDown157, "NumericUpDown157")
        Me.NumericUpDown157.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown157.Name = "NumericUpDown157"
        '
        'NumericUpDown158
        '
        resources.ApplyResources(Me.NumericUpDown158, "NumericUpDown158")
        Me.NumericUpDown158.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown158.Name = "NumericUpDown158"
        '
        'NumericUpDown159
        '
        resources.ApplyResources(Me.NumericUpDown159, "NumericUpDown159")
        Me.NumericUpDown159.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown159.Name = "NumericUpDown159"
        '
        'NumericUpDown160
        '
        resources.ApplyResources(Me.NumericUpDown160, "NumericUpDown160")
        Me.NumericUpDown160.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown160.Name = "NumericUpDown160"
        '
        'Label776
        '
        resources.ApplyResources(Me.Label776, "Label776")
        Me.Label776.Name = "Label776"
        '
        'NumericUpDown151
        '
        resources.ApplyResources(Me.NumericUpDown151, "NumericUpDown151")
        Me.NumericUpDown151.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown151.Name = "NumericUpDown151"
        '
        'NumericUpDown152
        '
        resources.ApplyResources(Me.NumericUpDown152, "NumericUpDown152")
        Me.NumericUpDown152.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown152.Name = "NumericUpDown152"
        '
        'NumericUpDown153
        '
        resources.ApplyResources(Me.NumericUpDown153, "NumericUpDown153")
        Me.NumericUpDown153.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown153.Name = "NumericUpDown153"
        '
        'NumericUpDown154
        '
        resources.ApplyResources(Me.NumericUpDown154, "NumericUpDown154")
        Me.NumericUpDown154.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown154.Name = "NumericUpDown154"
        '
        'NumericUpDown155
        '
        resources.ApplyResources(Me.NumericUpDown155, "NumericUpDown155")
        Me.NumericUpDown155.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown155.Name = "NumericUpDown155"
        '
        'Label775
        '
        resources.ApplyResources(Me.Label775, "Label775")
        Me.Label775.Name = "Label775"
        '
        'NumericUpDown146
        '
        resources.ApplyResources(Me.NumericUpDown146, "NumericUpDown146")
        Me.NumericUpDown146.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown146.Name = "NumericUpDown146"
        '
        'NumericUpDown147
        '
        resources.ApplyResources(Me.NumericUpDown147, "NumericUpDown147")
        Me.NumericUpDown147.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown147.Name = "NumericUpDown147"
        '
        'NumericUpDown148
        '
        resources.ApplyResources(Me.NumericUpDown148, "NumericUpDown148")
        Me.NumericUpDown148.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown148.Name = "NumericUpDown148"
        '
        'NumericUpDown149
        '
        resources.ApplyResources(Me.NumericUpDown149, "NumericUpDown149")
        Me.NumericUpDown149.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown149.Name = "NumericUpDown149"
        '
        'NumericUpDown150
        '
        resources.ApplyResources(Me.NumericUpDown150, "NumericUpDown150")
        Me.NumericUpDown150.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown150.Name = "NumericUpDown150"
        '
        'Label774
        '
        resources.ApplyResources(Me.Label774, "Label774")
        Me.Label774.Name = "Label774"
        '
        'NumericUpDown141
        '
        resources.ApplyResources(Me.NumericUpDown141, "NumericUpDown141")
        Me.NumericUpDown141.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown141.Name = "NumericUpDown141"
        '
        'NumericUpDown142
        '
        resources.ApplyResources(Me.NumericUpDown142, "NumericUpDown142")
        Me.NumericUpDown142.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown142.Name = "NumericUpDown142"
        '
        'NumericUpDown143
        '
        resources.ApplyResources(Me.NumericUpDown143, "NumericUpDown143")
        Me.NumericUpDown143.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown143.Name = "NumericUpDown143"
        '
        'NumericUpDown144
        '
        resources.ApplyResources(Me.NumericUpDown144, "NumericUpDown144")
        Me.NumericUpDown144.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown144.Name = "NumericUpDown144"
        '
        'NumericUpDown145
        '
        resources.ApplyResources(Me.NumericUpDown145, "NumericUpDown145")
        Me.NumericUpDown145.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown145.Name = "NumericUpDown145"
        '
        'Label773
        '
        resources.ApplyResources(Me.Label773, "Label773")
        Me.Label773.Name = "Label773"
        '
        'Label741
        '
        resources.ApplyResources(Me.Label741, "Label741")
        Me.Label741.Name = "Label741"
        '
        'Label233
        '
        resources.ApplyResources(Me.Label233, "Label233")
        Me.Label233.Name = "Label233"
        '
        'Label234
        '
        resources.ApplyResources(Me.Label234, "Label234")
        Me.Label234.Name = "Label234"
        '
        'Label232
        '
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.Name = "Label232"
        '
        'Label231
        '
        resources.ApplyResources(Me.Label231, "Label231")
        Me.Label231.Name = "Label231"
        '
        'NumericUpDown29
        '
        resources.ApplyResources(Me.NumericUpDown29, "NumericUpDown29")
        Me.NumericUpDown29.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown29.Name = "NumericUpDown29"
        '
        'NumericUpDown30
        '
        resources.ApplyResources(Me.NumericUpDown30, "NumericUpDown30")
        Me.NumericUpDown30.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown30.Name = "NumericUpDown30"
        '
        'NumericUpDown31
        '
        resources.ApplyResources(Me.NumericUpDown31, "NumericUpDown31")
        Me.NumericUpDown31.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown31.Name = "NumericUpDown31"
        '
        'NumericUpDown32
        '
        resources.ApplyResources(Me.NumericUpDown32, "NumericUpDown32")
        Me.NumericUpDown32.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown32.Name = "NumericUpDown32"
        '
        'NumericUpDown33
        '
        resources.ApplyResources(Me.NumericUpDown33, "NumericUpDown33")
        Me.NumericUpDown33.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown33.Name = "NumericUpDown33"
        '
        'NumericUpDown34
        '
        resources.ApplyResources(Me.NumericUpDown34, "NumericUpDown34")
        Me.NumericUpDown34.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown34.Name = "NumericUpDown34"
        '
        'NumericUpDown35
        '
        resources.ApplyResources(Me.NumericUpDown35, "NumericUpDown35")
        Me.NumericUpDown35.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown35.Name = "NumericUpDown35"
        '
        'NumericUpDown36
        '
        resources.ApplyResources(Me.NumericUpDown36, "NumericUpDown36")
        Me.NumericUpDown36.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown36.Name = "NumericUpDown36"
        '
        'NumericUpDown25
        '
        resources.ApplyResources(Me.NumericUpDown25, "NumericUpDown25")
        Me.NumericUpDown25.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown25.Name = "NumericUpDown25"
        '
        'NumericUpDown26
        '
        resources.ApplyResources(Me.NumericUpDown26, "NumericUpDown26")
        Me.NumericUpDown26.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown26.Name = "NumericUpDown26"
        '
        'NumericUpDown27
        '
        resources.ApplyResources(Me.NumericUpDown27, "NumericUpDown27")
        Me.NumericUpDown27.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown27.Name = "NumericUpDown27"
        '
        'NumericUpDown28
        '
        resources.ApplyResources(Me.NumericUpDown28, "NumericUpDown28")
        Me.NumericUpDown28.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown28.Name = "NumericUpDown28"
        '
        'NumericUpDown13
        '
        resources.ApplyResources(Me.NumericUpDown13, "NumericUpDown13")
        Me.NumericUpDown13.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown13.Name = "NumericUpDown13"
        '
        'NumericUpDown14
        '
        resources.ApplyResources(Me.NumericUpDown14, "NumericUpDown14")
        Me.NumericUpDown14.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown14.Name = "NumericUpDown14"
        '
        'NumericUpDown15
        '
        resources.ApplyResources(Me.NumericUpDown15, "NumericUpDown15")
        Me.NumericUpDown15.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown15.Name = "NumericUpDown15"
        '
        'NumericUpDown24
        '
        resources.ApplyResources(Me.NumericUpDown24, "NumericUpDown24")
        Me.NumericUpDown24.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown24.Name = "NumericUpDown24"
        '
        'NumericUpDown12
        '
        resources.ApplyResources(Me.NumericUpDown12, "NumericUpDown12")
        Me.NumericUpDown12.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown12.Name = "NumericUpDown12"
        '
        'Label230
        '
        resources.ApplyResources(Me.Label230, "Label230")
        Me.Label230.Name = "Label230"
        '
        'NumericUpDown11
        '
        resources.ApplyResources(Me.NumericUpDown11, "NumericUpDown11")
        Me.NumericUpDown11.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown11.Name = "NumericUpDown11"
        '
        'Label229
        '
        resources.ApplyResources(Me.Label229, "Label229")
        Me.Label229.Name = "Label229"
        '
        'NumericUpDown10
        '
        resources.ApplyResources(Me.NumericUpDown10, "NumericUpDown10")
        Me.NumericUpDown10.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown10.Name = "NumericUpDown10"
        '
        'Label227
        '
        resources.ApplyResources(Me.Label227, "Label227")
        Me.Label227.Name = "Label227"
        '
        'NumericUpDown9
        '
        resources.ApplyResources(Me.NumericUpDown9, "NumericUpDown9")
        Me.NumericUpDown9.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown9.Name = "NumericUpDown9"
        '
        'Label228
        '
        resources.ApplyResources(Me.Label228, "Label228")
        Me.Label228.Name = "Label228"
        '
        'NumericUpDown8
        '
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.ForeColor = System.Drawing.Color.Orange
        Me.NumericUpDown8.Name = "NumericUpDown8"
        '
        'Label235
        '
        resources.ApplyResources(Me.Label235, "Label235")
        Me.Label235.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label235.Name = "Label235"
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.GroupBox28)
        Me.TabPage24.Controls.Add(Me.GroupBox29)
        resources.ApplyResources(Me.TabPage24, "TabPage24")
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Button47)
        Me.GroupBox28.Controls.Add(Me.Label818)
        Me.GroupBox28.Controls.Add(Me.Label814)
        Me.GroupBox28.Controls.Add(Me.Label815)
        Me.GroupBox28.Controls.Add(Me.Label816)
        Me.GroupBox28.Controls.Add(Me.Label817)
        Me.GroupBox28.Controls.Add(Me.CheckBox39)
        Me.GroupBox28.Controls.Add(Me.CheckBox40)
        Me.GroupBox28.Controls.Add(Me.CheckBox41)
        Me.GroupBox28.Controls.Add(Me.CheckBox42)
        Me.GroupBox28.Controls.Add(Me.CheckBox43)
        Me.GroupBox28.Controls.Add(Me.CheckBox44)
        Me.GroupBox28.Controls.Add(Me.CheckBox33)
        Me.GroupBox28.Controls.Add(Me.CheckBox34)
        Me.GroupBox28.Controls.Add(Me.CheckBox35)
        Me.GroupBox28.Controls.Add(Me.CheckBox36)
        Me.GroupBox28.Controls.Add(Me.CheckBox37)
        Me.GroupBox28.Controls.Add(Me.CheckBox38)
        Me.GroupBox28.Controls.Add(Me.CheckBox27)
        Me.GroupBox28.Controls.Add(Me.CheckBox28)
        Me.GroupBox28.Controls.Add(Me.CheckBox29)
        Me.GroupBox28.Controls.Add(Me.CheckBox30)
        Me.GroupBox28.Controls.Add(Me.CheckBox31)
        Me.GroupBox28.Controls.Add(Me.CheckBox32)
        Me.GroupBox28.Controls.Add(Me.CheckBox24)
        Me.GroupBox28.Controls.Add(Me.CheckBox25)
        Me.GroupBox28.Controls.Add(Me.CheckBox26)
        Me.GroupBox28.Controls.Add(Me.CheckBox23)
        Me.GroupBox28.Controls.Add(Me.CheckBox22)
        Me.GroupBox28.Controls.Add(Me.CheckBox21)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown198)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown199)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown200)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown201)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown202)
        Me.GroupBox28.Controls.Add(Me.Label768)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown203)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown204)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown205)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown206)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown207)
        Me.GroupBox28.Controls.Add(Me.Label795)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown208)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown209)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown210)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown211)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown212)
        Me.GroupBox28.Controls.Add(Me.Label796)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown213)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown214)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown215)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown216)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown217)
        Me.GroupBox28.Controls.Add(Me.Label797)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown218)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown219)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown220)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown221)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown222)
        Me.GroupBox28.Controls.Add(Me.Label798)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown223)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown224)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown225)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown226)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown227)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown228)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown229)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown230)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown231)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown232)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown233)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown234)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown235)
        Me.GroupBox28.Controls.Add(Me.Label799)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown236)
        Me.GroupBox28.Controls.Add(Me.Label800)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown237)
        Me.GroupBox28.Controls.Add(Me.Label801)
        resources.ApplyResources(Me.GroupBox28, "GroupBox28")
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.TabStop = False
        '
        'Button47
        '
        resources.ApplyResources(Me.Button47, "Button47")
        Me.Button47.Name = "Button47"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Label818
        '
        resources.ApplyResources(Me.Label818, "Label818")
        Me.Label818.Name = "Label818"
        '
        'Label814
        '
        resources.ApplyResources(Me.Label814, "Label814")
        Me.Label814.Name = "Label814"
        '
        'Label815
        '
        resources.ApplyResources(Me.Label815, "Label815")
        Me.Label815.Name = "Label815"
        '
        'Label816
        '
        resources.ApplyResources(Me.Label816, "Label816")
        Me.Label816.Name = "Label816"
        '
        'Label817
        '
        resources.ApplyResources(Me.Label817, "Label817")
        Me.Label817.Name = "Label817"
        '
        'CheckBox39
        '
        resources.ApplyResources(Me.CheckBox39, "CheckBox39")
        Me.CheckBox39.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        resources.ApplyResources(Me.CheckBox40, "CheckBox40")
        Me.CheckBox40.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        resources.ApplyResources(Me.CheckBox41, "CheckBox41")
        Me.CheckBox41.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        resources.ApplyResources(Me.CheckBox42, "CheckBox42")
        Me.CheckBox42.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        resources.ApplyResources(Me.CheckBox43, "CheckBox43")
        Me.CheckBox43.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        resources.ApplyResources(Me.CheckBox44, "CheckBox44")
        Me.CheckBox44.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        resources.ApplyResources(Me.CheckBox33, "CheckBox33")
        Me.CheckBox33.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        resources.ApplyResources(Me.CheckBox34, "CheckBox34")
        Me.CheckBox34.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        resources.ApplyResources(Me.CheckBox35, "CheckBox35")
        Me.CheckBox35.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        resources.ApplyResources(Me.CheckBox36, "CheckBox36")
        Me.CheckBox36.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        resources.ApplyResources(Me.CheckBox37, "CheckBox37")
        Me.CheckBox37.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        resources.ApplyResources(Me.CheckBox38, "CheckBox38")
        Me.CheckBox38.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        resources.ApplyResources(Me.CheckBox27, "CheckBox27")
        Me.CheckBox27.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        resources.ApplyResources(Me.CheckBox28, "CheckBox28")
        Me.CheckBox28.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        resources.ApplyResources(Me.CheckBox29, "CheckBox29")
        Me.CheckBox29.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        resources.ApplyResources(Me.CheckBox32, "CheckBox32")
        Me.CheckBox32.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        resources.ApplyResources(Me.CheckBox24, "CheckBox24")
        Me.CheckBox24.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        resources.ApplyResources(Me.CheckBox25, "CheckBox25")
        Me.CheckBox25.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        resources.ApplyResources(Me.CheckBox26, "CheckBox26")
        Me.CheckBox26.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        resources.ApplyResources(Me.CheckBox23, "CheckBox23")
        Me.CheckBox23.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        resources.ApplyResources(Me.CheckBox21, "CheckBox21")
        Me.CheckBox21.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'NumericUpDown198
        '
        resources.ApplyResources(Me.NumericUpDown198, "NumericUpDown198")
        Me.NumericUpDown198.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown198.Name = "NumericUpDown198"
        '
        'NumericUpDown199
        '
        resources.ApplyResources(Me.NumericUpDown199, "NumericUpDown199")
        Me.NumericUpDown199.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown199.Name = "NumericUpDown199"
        '
        'NumericUpDown200
        '
        resources.ApplyResources(Me.NumericUpDown200, "NumericUpDown200")
        Me.NumericUpDown200.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown200.Name = "NumericUpDown200"
        '
        'NumericUpDown201
        '
        resources.ApplyResources(Me.NumericUpDown201, "NumericUpDown201")
        Me.NumericUpDown201.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown201.Name = "NumericUpDown201"
        '
        'NumericUpDown202
        '
        resources.ApplyResources(Me.NumericUpDown202, "NumericUpDown202")
        Me.NumericUpDown202.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown202.Name = "NumericUpDown202"
        '
        'Label768
        '
        resources.ApplyResources(Me.Label768, "Label768")
        Me.Label768.Name = "Label768"
        '
        'NumericUpDown203
        '
        resources.ApplyResources(Me.NumericUpDown203, "NumericUpDown203")
        Me.NumericUpDown203.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown203.Name = "NumericUpDown203"
        '
        'NumericUpDown204
        '
        resources.ApplyResources(Me.NumericUpDown204, "NumericUpDown204")
        Me.NumericUpDown204.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown204.Name = "NumericUpDown204"
        '
        'NumericUpDown205
        '
        resources.ApplyResources(Me.NumericUpDown205, "NumericUpDown205")
        Me.NumericUpDown205.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown205.Name = "NumericUpDown205"
        '
        'NumericUpDown206
        '
        resources.ApplyResources(Me.NumericUpDown206, "NumericUpDown206")
        Me.NumericUpDown206.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown206.Name = "NumericUpDown206"
        '
        'NumericUpDown207
        '
        resources.ApplyResources(Me.NumericUpDown207, "NumericUpDown207")
        Me.NumericUpDown207.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown207.Name = "NumericUpDown207"
        '
        'Label795
        '
        resources.ApplyResources(Me.Label795, "Label795")
        Me.Label795.Name = "Label795"
        '
        'NumericUpDown208
        '
        resources.ApplyResources(Me.NumericUpDown208, "NumericUpDown208")
        Me.NumericUpDown208.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown208.Name = "NumericUpDown208"
        '
        'NumericUpDown209
        '
        resources.ApplyResources(Me.NumericUpDown209, "NumericUpDown209")
        Me.NumericUpDown209.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown209.Name = "NumericUpDown209"
        '
        'NumericUpDown210
        '
        resources.ApplyResources(Me.NumericUpDown210, "NumericUpDown210")
        Me.NumericUpDown210.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown210.Name = "NumericUpDown210"
        '
        'NumericUpDown211
        '
        resources.ApplyResources(Me.NumericUpDown211, "NumericUpDown211")
        Me.NumericUpDown211.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown211.Name = "NumericUpDown211"
        '
        'NumericUpDown212
        '
        resources.ApplyResources(Me.NumericUpDown212, "NumericUpDown212")
        Me.NumericUpDown212.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown212.Name = "NumericUpDown212"
        '
        'Label796
        '
        resources.ApplyResources(Me.Label796, "Label796")
        Me.Label796.Name = "Label796"
        '
        'NumericUpDown213
        '
        resources.ApplyResources(Me.NumericUpDown213, "NumericUpDown213")
        Me.NumericUpDown213.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown213.Name = "NumericUpDown213"
        '
        'NumericUpDown214
        '
        resources.ApplyResources(Me.NumericUpDown214, "NumericUpDown214")
        Me.NumericUpDown214.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown214.Name = "NumericUpDown214"
        '
        'NumericUpDown215
        '
        resources.ApplyResources(Me.NumericUpDown215, "NumericUpDown215")
        Me.NumericUpDown215.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown215.Name = "NumericUpDown215"
        '
        'NumericUpDown216
        '
        resources.ApplyResources(Me.NumericUpDown216, "NumericUpDown216")
        Me.NumericUpDown216.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown216.Name = "NumericUpDown216"
        '
        'NumericUpDown217
        '
        resources.ApplyResources(Me.NumericUpDown217, "NumericUpDown217")
        Me.NumericUpDown217.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown217.Name = "NumericUpDown217"
        '
        'Label797
        '
        resources.ApplyResources(Me.Label797, "Label797")
        Me.Label797.Name = "Label797"
        '
        'NumericUpDown218
        '
        resources.ApplyResources(Me.NumericUpDown218, "NumericUpDown218")
        Me.NumericUpDown218.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown218.Name = "NumericUpDown218"
        '
        'NumericUpDown219
        '
        resources.ApplyResources(Me.NumericUpDown219, "NumericUpDown219")
        Me.NumericUpDown219.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown219.Name = "NumericUpDown219"
        '
        'NumericUpDown220
        '
        resources.ApplyResources(Me.NumericUpDown220, "NumericUpDown220")
        Me.NumericUpDown220.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown220.Name = "NumericUpDown220"
        '
        'NumericUpDown221
        '
        resources.ApplyResources(Me.NumericUpDown221, "NumericUpDown221")
        Me.NumericUpDown221.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown221.Name = "NumericUpDown221"
        '
        'NumericUpDown222
        '
        resources.ApplyResources(Me.NumericUpDown222, "NumericUpDown222")
        Me.NumericUpDown222.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown222.Name = "NumericUpDown222"
        '
        'Label798
        '
        resources.ApplyResources(Me.Label798, "Label798")
        Me.Label798.Name = "Label798"
        '
        'NumericUpDown223
        '
        resources.ApplyResources(Me.NumericUpDown223, "NumericUpDown223")
        Me.NumericUpDown223.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown223.Name = "NumericUpDown223"
        '
        'NumericUpDown224
        '
        resources.ApplyResources(Me.NumericUpDown224, "NumericUpDown224")
        Me.NumericUpDown224.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown224.Name = "NumericUpDown224"
        '
        'NumericUpDown225
        '
        resources.ApplyResources(Me.NumericUpDown225, "NumericUpDown225")
        Me.NumericUpDown225.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown225.Name = "NumericUpDown225"
        '
        'NumericUpDown226
        '
        resources.ApplyResources(Me.NumericUpDown226, "NumericUpDown226")
        Me.NumericUpDown226.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown226.Name = "NumericUpDown226"
        '
        'NumericUpDown227
        '
        resources.ApplyResources(Me.NumericUpDown227, "NumericUpDown227")
        Me.NumericUpDown227.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown227.Name = "NumericUpDown227"
        '
        'NumericUpDown228
        '
        resources.ApplyResources(Me.NumericUpDown228, "NumericUpDown228")
        Me.NumericUpDown228.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown228.Name = "NumericUpDown228"
        '
        'NumericUpDown229
        '
        resources.ApplyResources(Me.NumericUpDown229, "NumericUpDown229")
        Me.NumericUpDown229.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown229.Name = "NumericUpDown229"
        '
        'NumericUpDown230
        '
        resources.ApplyResources(Me.NumericUpDown230, "NumericUpDown230")
        Me.NumericUpDown230.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown230.Name = "NumericUpDown230"
        '
        'NumericUpDown231
        '
        resources.ApplyResources(Me.NumericUpDown231, "NumericUpDown231")
        Me.NumericUpDown231.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown231.Name = "NumericUpDown231"
        '
        'NumericUpDown232
        '
        resources.ApplyResources(Me.NumericUpDown232, "NumericUpDown232")
        Me.NumericUpDown232.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown232.Name = "NumericUpDown232"
        '
        'NumericUpDown233
        '
        resources.ApplyResources(Me.NumericUpDown233, "NumericUpDown233")
        Me.NumericUpDown233.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown233.Name = "NumericUpDown233"
        '
        'NumericUpDown234
        '
        resources.ApplyResources(Me.NumericUpDown234, "NumericUpDown234")
        Me.NumericUpDown234.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown234.Name = "NumericUpDown234"
        '
        'NumericUpDown235
        '
        resources.ApplyResources(Me.NumericUpDown235, "NumericUpDown235")
        Me.NumericUpDown235.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown235.Name = "NumericUpDown235"
        '
        'Label799
        '
        resources.ApplyResources(Me.Label799, "Label799")
        Me.Label799.Name = "Label799"
        '
        'NumericUpDown236
        '
        resources.ApplyResources(Me.NumericUpDown236, "NumericUpDown236")
        Me.NumericUpDown236.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown236.Name = "NumericUpDown236"
        '
        'Label800
        '
        resources.ApplyResources(Me.Label800, "Label800")
        Me.Label800.Name = "Label800"
        '
        'NumericUpDown237
        '
        resources.ApplyResources(Me.NumericUpDown237, "NumericUpDown237")
        Me.NumericUpDown237.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown237.Name = "NumericUpDown237"
        '
        'Label801
        '
        resources.ApplyResources(Me.Label801, "Label801")
        Me.Label801.Name = "Label801"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.CheckBox20)
        Me.GroupBox29.Controls.Add(Me.CheckBox19)
        Me.GroupBox29.Controls.Add(Me.CheckBox18)
        Me.GroupBox29.Controls.Add(Me.CheckBox17)
        Me.GroupBox29.Controls.Add(Me.CheckBox16)
        Me.GroupBox29.Controls.Add(Me.CheckBox15)
        Me.GroupBox29.Controls.Add(Me.CheckBox14)
        Me.GroupBox29.Controls.Add(Me.CheckBox13)
        Me.GroupBox29.Controls.Add(Me.Label794)
        Me.GroupBox29.Controls.Add(Me.Label793)
        Me.GroupBox29.Controls.Add(Me.Label792)
        Me.GroupBox29.Controls.Add(Me.Label789)
        Me.GroupBox29.Controls.Add(Me.Label790)
        Me.GroupBox29.Controls.Add(Me.Label791)
        Me.GroupBox29.Controls.Add(Me.Label786)
        Me.GroupBox29.Controls.Add(Me.Label787)
        Me.GroupBox29.Controls.Add(Me.Label788)
        Me.GroupBox29.Controls.Add(Me.Label237)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown42)
        Me.GroupBox29.Controls.Add(Me.Label769)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown40)
        Me.GroupBox29.Controls.Add(Me.Label770)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown44)
        Me.GroupBox29.Controls.Add(Me.Label771)
        Me.GroupBox29.Controls.Add(Me.Label772)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown38)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox29.Controls.Add(Me.Label751)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox29.Controls.Add(Me.Label819)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown124)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown128)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown126)
        resources.ApplyResources(Me.GroupBox29, "GroupBox29")
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.TabStop = False
        '
        'CheckBox20
        '
        resources.ApplyResources(Me.CheckBox20, "CheckBox20")
        Me.CheckBox20.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        resources.ApplyResources(Me.CheckBox18, "CheckBox18")
        Me.CheckBox18.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        resources.ApplyResources(Me.CheckBox17, "CheckBox17")
        Me.CheckBox17.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label794
        '
        resources.ApplyResources(Me.Label794, "Label794")
        Me.Label794.Name = "Label794"
        '
        'Label793
        '
        resources.ApplyResources(Me.Label793, "Label793")
        Me.Label793.Name = "Label793"
        '
        'Label792
        '
        resources.ApplyResources(Me.Label792, "Label792")
        Me.Label792.Name = "Label792"
        '
        'Label789
        '
        resources.ApplyResources(Me.Label789, "Label789")
        Me.Label789.Name = "Label789"
        '
        'Label790
        '
        resources.ApplyResources(Me.Label790, "Label790")
        Me.Label790.Name = "Label790"
        '
        'Label791
        '
        resources.ApplyResources(Me.Label791, "Label791")
        Me.Label791.Name = "Label791"
        '
        'Label786
        '
        resources.ApplyResources(Me.Label786, "Label786")
        Me.Label786.Name = "Label786"
        '
        'Label787
        '
        resources.ApplyResources(Me.Label787, "Label787")
        Me.Label787.Name = "Label787"
        '
        'Label788
        '
        resources.ApplyResources(Me.Label788, "Label788")
        Me.Label788.Name = "Label788"
        '
        'Label237
        '
        resources.ApplyResources(Me.Label237, "Label237")
        Me.Label237.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label237.Name = "Label237"
        '
        'NumericUpDown42
        '
        resources.ApplyResources(Me.NumericUpDown42, "NumericUpDown42")
        Me.NumericUpDown42.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown42.Name = "NumericUpDown42"
        '
        'Label769
        '
        resources.ApplyResources(Me.Label769, "Label769")
        Me.Label769.Name = "Label769"
        '
        'NumericUpDown40
        '
        resources.ApplyResources(Me.NumericUpDown40, "NumericUpDown40")
        Me.NumericUpDown40.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown40.Name = "NumericUpDown40"
        '
        'Label770
        '
        resources.ApplyResources(Me.Label770, "Label770")
        Me.Label770.Name = "Label770"
        '
        'NumericUpDown44
        '
        resources.ApplyResources(Me.NumericUpDown44, "NumericUpDown44")
        Me.NumericUpDown44.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown44.Name = "NumericUpDown44"
        '
        'Label771
        '
        resources.ApplyResources(Me.Label771, "Label771")
        Me.Label771.Name = "Label771"
        '
        'Label772
        '
        resources.ApplyResources(Me.Label772, "Label772")
        Me.Label772.Name = "Label772"
        '
        'NumericUpDown23
        '
        resources.ApplyResources(Me.NumericUpDown23, "NumericUpDown23")
        Me.NumericUpDown23.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown23.Name = "NumericUpDown23"
        '
        'NumericUpDown38
        '
        resources.ApplyResources(Me.NumericUpDown38, "NumericUpDown38")
        Me.NumericUpDown38.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown38.Name = "NumericUpDown38"
        '
        'NumericUpDown21
        '
        resources.ApplyResources(Me.NumericUpDown21, "NumericUpDown21")
        Me.NumericUpDown21.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown21.Name = "NumericUpDown21"
        '
        'Label751
        '
        resources.ApplyResources(Me.Label751, "Label751")
        Me.Label751.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label751.Name = "Label751"
        '
        'NumericUpDown19
        '
        resources.ApplyResources(Me.NumericUpDown19, "NumericUpDown19")
        Me.NumericUpDown19.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown19.Name = "NumericUpDown19"
        '
        'Label819
        '
        resources.ApplyResources(Me.Label819, "Label819")
        Me.Label819.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label819.Name = "Label819"
        '
        'NumericUpDown124
        '
        resources.ApplyResources(Me.NumericUpDown124, "NumericUpDown124")
        Me.NumericUpDown124.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown124.Name = "NumericUpDown124"
        '
        'NumericUpDown128
        '
        resources.ApplyResources(Me.NumericUpDown128, "NumericUpDown128")
        Me.NumericUpDown128.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown128.Name = "NumericUpDown128"
        '
        'NumericUpDown126
        '
        resources.ApplyResources(Me.NumericUpDown126, "NumericUpDown126")
        Me.NumericUpDown126.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.NumericUpDown126.Name = "NumericUpDown126"
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.GroupBox30)
        resources.ApplyResources(Me.TabPage25, "TabPage25")
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.CheckBox46)
        Me.GroupBox30.Controls.Add(Me.RichTextBox34)
        Me.GroupBox30.Controls.Add(Me.Label823)
        Me.GroupBox30.Controls.Add(Me.RichTextBox33)
        Me.GroupBox30.Controls.Add(Me.Label822)
        Me.GroupBox30.Controls.Add(Me.RichTextBox32)
        Me.GroupBox30.Controls.Add(Me.Label821)
        Me.GroupBox30.Controls.Add(Me.RichTextBox30)
        Me.GroupBox30.Controls.Add(Me.Label820)
        Me.GroupBox30.Controls.Add(Me.CheckBox45)
        resources.ApplyResources(Me.GroupBox30, "GroupBox30")
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.TabStop = False
        '
        'CheckBox46
        '
        resources.ApplyResources(Me.CheckBox46, "CheckBox46")
        Me.CheckBox46.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'RichTextBox34
        '
        resources.ApplyResources(Me.RichTextBox34, "RichTextBox34")
        Me.RichTextBox34.BackColor = System.Drawing.Color.White
        Me.RichTextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox34.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox34.Name = "RichTextBox34"
        '
        'Label823
        '
        resources.ApplyResources(Me.Label823, "Label823")
        Me.Label823.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label823.Name = "Label823"
        '
        'RichTextBox33
        '
        resources.ApplyResources(Me.RichTextBox33, "RichTextBox33")
        Me.RichTextBox33.BackColor = System.Drawing.Color.White
        Me.RichTextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox33.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox33.Name = "RichTextBox33"
        '
        'Label822
        '
        resources.ApplyResources(Me.Label822, "Label822")
        Me.Label822.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label822.Name = "Label822"
        '
        'RichTextBox32
        '
        resources.ApplyResources(Me.RichTextBox32, "RichTextBox32")
        Me.RichTextBox32.BackColor = System.Drawing.Color.White
        Me.RichTextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox32.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox32.Name = "RichTextBox32"
        '
        'Label821
        '
        resources.ApplyResources(Me.Label821, "Label821")
        Me.Label821.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label821.Name = "Label821"
        '
        'RichTextBox30
        '
        resources.ApplyResources(Me.RichTextBox30, "RichTextBox30")
        Me.RichTextBox30.BackColor = System.Drawing.Color.White
        Me.RichTextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox30.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox30.Name = "RichTextBox30"
        '
        'Label820
        '
        resources.ApplyResources(Me.Label820, "Label820")
        Me.Label820.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label820.Name = "Label820"
        '
        'CheckBox45
        '
        resources.ApplyResources(Me.CheckBox45, "CheckBox45")
        Me.CheckBox45.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'gray
        '
        resources.ApplyResources(Me.gray, "gray")
        Me.gray.Name = "gray"
        Me.gray.TabStop = False
        '
        'green
        '
        resources.ApplyResources(Me.green, "green")
        Me.green.Name = "green"
        Me.green.TabStop = False
        '
        'red
        '
        resources.ApplyResources(Me.red, "red")
        Me.red.Name = "red"
        Me.red.TabStop = False
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.GroupBox25)
        Me.TabPage16.Controls.Add(Me.GroupBox24)
        resources.ApplyResources(Me.TabPage16, "TabPage16")
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.nurse)
        Me.GroupBox25.Controls.Add(Me.Button25)
        Me.GroupBox25.Controls.Add(Me.RichTextBox29)
        Me.GroupBox25.Controls.Add(Me.Label728)
        Me.GroupBox25.Controls.Add(Me.Label238)
        Me.GroupBox25.Controls.Add(Me.DateTimePicker1)
        resources.ApplyResources(Me.GroupBox25, "GroupBox25")
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.TabStop = False
        '
        'nurse
        '
        Me.nurse.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.nurse, "nurse")
        Me.nurse.Name = "nurse"
        '
        'Button25
        '
        resources.ApplyResources(Me.Button25, "Button25")
        Me.Button25.Name = "Button25"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'RichTextBox29
        '
        resources.ApplyResources(Me.RichTextBox29, "RichTextBox29")
        Me.RichTextBox29.BackColor = System.Drawing.Color.White
        Me.RichTextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox29.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox29.Name = "RichTextBox29"
        '
        'Label728
        '
        resources.ApplyResources(Me.Label728, "Label728")
        Me.Label728.ForeColor = System.Drawing.Color.Black
        Me.Label728.Name = "Label728"
        '
        'Label238
        '
        resources.ApplyResources(Me.Label238, "Label238")
        Me.Label238.ForeColor = System.Drawing.Color.Black
        Me.Label238.Name = "Label238"
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Button26)
        Me.GroupBox24.Controls.Add(Me.RichTextBox31)
        Me.GroupBox24.Controls.Add(Me.Label730)
        Me.GroupBox24.Controls.Add(Me.Label714)
        Me.GroupBox24.Controls.Add(Me.Label729)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown103)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown102)
        Me.GroupBox24.Controls.Add(Me.DateTimePicker5)
        resources.ApplyResources(Me.GroupBox24, "GroupBox24")
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.TabStop = False
        '
        'Button26
        '
        resources.ApplyResources(Me.Button26, "Button26")
        Me.Button26.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Button26.Name = "Button26"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'RichTextBox31
        '
        resources.ApplyResources(Me.RichTextBox31, "RichTextBox31")
        Me.RichTextBox31.BackColor = System.Drawing.Color.White
    End Sub

End Class
