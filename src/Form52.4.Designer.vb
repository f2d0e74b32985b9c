Partial Class Form52
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form52))
        Me.E8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E8.ForeColor = System.Drawing.Color.Black
        Me.E8.Name = "E8"
        resources.ApplyResources(Me.E7, "E7")
        Me.E7.BackColor = System.Drawing.Color.White
        Me.E7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E7.ForeColor = System.Drawing.Color.Black
        Me.E7.Name = "E7"
        resources.ApplyResources(Me.E6, "E6")
        Me.E6.BackColor = System.Drawing.Color.White
        Me.E6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E6.ForeColor = System.Drawing.Color.Black
        Me.E6.Name = "E6"
        resources.ApplyResources(Me.E5, "E5")
        Me.E5.BackColor = System.Drawing.Color.White
        Me.E5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E5.ForeColor = System.Drawing.Color.Black
        Me.E5.Name = "E5"
        resources.ApplyResources(Me.E4, "E4")
        Me.E4.BackColor = System.Drawing.Color.White
        Me.E4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E4.ForeColor = System.Drawing.Color.Black
        Me.E4.Name = "E4"
        resources.ApplyResources(Me.E3, "E3")
        Me.E3.BackColor = System.Drawing.Color.White
        Me.E3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E3.ForeColor = System.Drawing.Color.Black
        Me.E3.Name = "E3"
        resources.ApplyResources(Me.E2, "E2")
        Me.E2.BackColor = System.Drawing.Color.White
        Me.E2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E2.ForeColor = System.Drawing.Color.Black
        Me.E2.Name = "E2"
        resources.ApplyResources(Me.E1, "E1")
        Me.E1.BackColor = System.Drawing.Color.White
        Me.E1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.E1.ForeColor = System.Drawing.Color.Black
        Me.E1.Name = "E1"
        resources.ApplyResources(Me.RichTextBox773, "RichTextBox773")
        Me.RichTextBox773.BackColor = System.Drawing.Color.White
        Me.RichTextBox773.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox773.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox773.Name = "RichTextBox773"
        resources.ApplyResources(Me.RichTextBox774, "RichTextBox774")
        Me.RichTextBox774.BackColor = System.Drawing.Color.White
        Me.RichTextBox774.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox774.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox774.Name = "RichTextBox774"
        resources.ApplyResources(Me.RichTextBox775, "RichTextBox775")
        Me.RichTextBox775.BackColor = System.Drawing.Color.White
        Me.RichTextBox775.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox775.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox775.Name = "RichTextBox775"
        resources.ApplyResources(Me.RichTextBox776, "RichTextBox776")
        Me.RichTextBox776.BackColor = System.Drawing.Color.White
        Me.RichTextBox776.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox776.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox776.Name = "RichTextBox776"
        resources.ApplyResources(Me.RichTextBox777, "RichTextBox777")
        Me.RichTextBox777.BackColor = System.Drawing.Color.White
        Me.RichTextBox777.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox777.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox777.Name = "RichTextBox777"
        resources.ApplyResources(Me.RichTextBox778, "RichTextBox778")
        Me.RichTextBox778.BackColor = System.Drawing.Color.White
        Me.RichTextBox778.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox778.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox778.Name = "RichTextBox778"
        resources.ApplyResources(Me.RichTextBox779, "RichTextBox779")
        Me.RichTextBox779.BackColor = System.Drawing.Color.White
        Me.RichTextBox779.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox779.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox779.Name = "RichTextBox779"
        resources.ApplyResources(Me.RichTextBox780, "RichTextBox780")
        Me.RichTextBox780.BackColor = System.Drawing.Color.White
        Me.RichTextBox780.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox780.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox780.Name = "RichTextBox780"
        resources.ApplyResources(Me.RichTextBox781, "RichTextBox781")
        Me.RichTextBox781.BackColor = System.Drawing.Color.White
        Me.RichTextBox781.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox781.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox781.Name = "RichTextBox781"
        resources.ApplyResources(Me.RichTextBox782, "RichTextBox782")
        Me.RichTextBox782.BackColor = System.Drawing.Color.White
        Me.RichTextBox782.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox782.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox782.Name = "RichTextBox782"
        resources.ApplyResources(Me.RichTextBox783, "RichTextBox783")
        Me.RichTextBox783.BackColor = System.Drawing.Color.White
        Me.RichTextBox783.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox783.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox783.Name = "RichTextBox783"
        resources.ApplyResources(Me.RichTextBox784, "RichTextBox784")
        Me.RichTextBox784.BackColor = System.Drawing.Color.White
        Me.RichTextBox784.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox784.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox784.Name = "RichTextBox784"
        resources.ApplyResources(Me.RichTextBox785, "RichTextBox785")
        Me.RichTextBox785.BackColor = System.Drawing.Color.White
        Me.RichTextBox785.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox785.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox785.Name = "RichTextBox785"
        resources.ApplyResources(Me.RichTextBox786, "RichTextBox786")
        Me.RichTextBox786.BackColor = System.Drawing.Color.White
        Me.RichTextBox786.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox786.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox786.Name = "RichTextBox786"
        resources.ApplyResources(Me.RichTextBox787, "RichTextBox787")
        Me.RichTextBox787.BackColor = System.Drawing.Color.White
        Me.RichTextBox787.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox787.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox787.Name = "RichTextBox787"
        resources.ApplyResources(Me.RichTextBox788, "RichTextBox788")
        Me.RichTextBox788.BackColor = System.Drawing.Color.White
        Me.RichTextBox788.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox788.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox788.Name = "RichTextBox788"
        resources.ApplyResources(Me.RichTextBox789, "RichTextBox789")
        Me.RichTextBox789.BackColor = System.Drawing.Color.White
        Me.RichTextBox789.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox789.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox789.Name = "RichTextBox789"
        resources.ApplyResources(Me.RichTextBox790, "RichTextBox790")
        Me.RichTextBox790.BackColor = System.Drawing.Color.White
        Me.RichTextBox790.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox790.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox790.Name = "RichTextBox790"
        resources.ApplyResources(Me.RichTextBox791, "RichTextBox791")
        Me.RichTextBox791.BackColor = System.Drawing.Color.White
        Me.RichTextBox791.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox791.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox791.Name = "RichTextBox791"
        resources.ApplyResources(Me.RichTextBox792, "RichTextBox792")
        Me.RichTextBox792.BackColor = System.Drawing.Color.White
        Me.RichTextBox792.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox792.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox792.Name = "RichTextBox792"
        resources.ApplyResources(Me.RichTextBox793, "RichTextBox793")
        Me.RichTextBox793.BackColor = System.Drawing.Color.White
        Me.RichTextBox793.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox793.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox793.Name = "RichTextBox793"
        resources.ApplyResources(Me.RichTextBox794, "RichTextBox794")
        Me.RichTextBox794.BackColor = System.Drawing.Color.White
        Me.RichTextBox794.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox794.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox794.Name = "RichTextBox794"
        resources.ApplyResources(Me.RichTextBox795, "RichTextBox795")
        Me.RichTextBox795.BackColor = System.Drawing.Color.White
        Me.RichTextBox795.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox795.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox795.Name = "RichTextBox795"
        resources.ApplyResources(Me.RichTextBox796, "RichTextBox796")
        Me.RichTextBox796.BackColor = System.Drawing.Color.White
        Me.RichTextBox796.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox796.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox796.Name = "RichTextBox796"
        resources.ApplyResources(Me.RichTextBox797, "RichTextBox797")
        Me.RichTextBox797.BackColor = System.Drawing.Color.White
        Me.RichTextBox797.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox797.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox797.Name = "RichTextBox797"
        resources.ApplyResources(Me.RichTextBox798, "RichTextBox798")
        Me.RichTextBox798.BackColor = System.Drawing.Color.White
        Me.RichTextBox798.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox798.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox798.Name = "RichTextBox798"
        resources.ApplyResources(Me.RichTextBox799, "RichTextBox799")
        Me.RichTextBox799.BackColor = System.Drawing.Color.White
        Me.RichTextBox799.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox799.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox799.Name = "RichTextBox799"
        resources.ApplyResources(Me.RichTextBox800, "RichTextBox800")
        Me.RichTextBox800.BackColor = System.Drawing.Color.White
        Me.RichTextBox800.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox800.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox800.Name = "RichTextBox800"
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Name = "Label78"
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Name = "Label3"
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Name = "Label4"
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Name = "Label11"
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Name = "Label12"
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Name = "Label15"
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Name = "Label16"
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Name = "Label19"
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Name = "Label20"
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Name = "Label23"
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Name = "Label24"
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Name = "Label27"
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Name = "Label28"
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Name = "Label31"
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Name = "Label32"
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Name = "Label35"
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Name = "Label36"
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Name = "Label39"
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Name = "Label40"
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Name = "Label43"
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Name = "Label44"
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Name = "Label47"
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Name = "Label49"
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Name = "Label50"
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Name = "Label53"
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Name = "Label54"
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Name = "Label57"
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Controls.Add(Me.Button50)
        Me.TabPage1.Controls.Add(Me.Button30)
        Me.TabPage1.Controls.Add(Me.Button14)
        Me.TabPage1.Controls.Add(Me.Label694)
        Me.TabPage1.Controls.Add(Me.Label695)
        Me.TabPage1.Controls.Add(Me.Label696)
        Me.TabPage1.Controls.Add(Me.Label697)
        Me.TabPage1.Controls.Add(Me.Label698)
        Me.TabPage1.Controls.Add(Me.Label699)
        Me.TabPage1.Controls.Add(Me.Label700)
        Me.TabPage1.Controls.Add(Me.Label701)
        Me.TabPage1.Controls.Add(Me.Label702)
        Me.TabPage1.Controls.Add(Me.Label703)
        Me.TabPage1.Controls.Add(Me.Label704)
        Me.TabPage1.Controls.Add(Me.Label705)
        Me.TabPage1.Controls.Add(Me.Label706)
        Me.TabPage1.Controls.Add(Me.Label707)
        Me.TabPage1.Controls.Add(Me.Label708)
        Me.TabPage1.Controls.Add(Me.Label709)
        Me.TabPage1.Controls.Add(Me.Label710)
        Me.TabPage1.Controls.Add(Me.Label711)
        Me.TabPage1.Controls.Add(Me.ET10)
        Me.TabPage1.Controls.Add(Me.ET9)
        Me.TabPage1.Controls.Add(Me.ET8)
        Me.TabPage1.Controls.Add(Me.Label715)
        Me.TabPage1.Controls.Add(Me.Label716)
        Me.TabPage1.Controls.Add(Me.Label717)
        Me.TabPage1.Controls.Add(Me.Label718)
        Me.TabPage1.Controls.Add(Me.Label719)
        Me.TabPage1.Controls.Add(Me.Label720)
        Me.TabPage1.Controls.Add(Me.Label721)
        Me.TabPage1.Controls.Add(Me.Label666)
        Me.TabPage1.Controls.Add(Me.Label667)
        Me.TabPage1.Controls.Add(Me.Label668)
        Me.TabPage1.Controls.Add(Me.Label669)
        Me.TabPage1.Controls.Add(Me.Label670)
        Me.TabPage1.Controls.Add(Me.Label671)
        Me.TabPage1.Controls.Add(Me.Label672)
        Me.TabPage1.Controls.Add(Me.Label673)
        Me.TabPage1.Controls.Add(Me.Label674)
        Me.TabPage1.Controls.Add(Me.Label675)
        Me.TabPage1.Controls.Add(Me.Label676)
        Me.TabPage1.Controls.Add(Me.Label677)
        Me.TabPage1.Controls.Add(Me.Label678)
        Me.TabPage1.Controls.Add(Me.Label679)
        Me.TabPage1.Controls.Add(Me.Label680)
        Me.TabPage1.Controls.Add(Me.Label681)
        Me.TabPage1.Controls.Add(Me.Label682)
        Me.TabPage1.Controls.Add(Me.Label683)
        Me.TabPage1.Controls.Add(Me.Label684)
        Me.TabPage1.Controls.Add(Me.Label685)
        Me.TabPage1.Controls.Add(Me.Label686)
        Me.TabPage1.Controls.Add(Me.Label687)
        Me.TabPage1.Controls.Add(Me.Label688)
        Me.TabPage1.Controls.Add(Me.Label689)
        Me.TabPage1.Controls.Add(Me.Label690)
        Me.TabPage1.Controls.Add(Me.Label691)
        Me.TabPage1.Controls.Add(Me.Label692)
        Me.TabPage1.Controls.Add(Me.Label693)
        Me.TabPage1.Controls.Add(Me.Label582)
        Me.TabPage1.Controls.Add(Me.Label583)
        Me.TabPage1.Controls.Add(Me.Label584)
        Me.TabPage1.Controls.Add(Me.Label585)
        Me.TabPage1.Controls.Add(Me.Label586)
        Me.TabPage1.Controls.Add(Me.Label587)
        Me.TabPage1.Controls.Add(Me.Label588)
        Me.TabPage1.Controls.Add(Me.Label589)
        Me.TabPage1.Controls.Add(Me.Label590)
        Me.TabPage1.Controls.Add(Me.Label591)
        Me.TabPage1.Controls.Add(Me.Label592)
        Me.TabPage1.Controls.Add(Me.Label593)
        Me.TabPage1.Controls.Add(Me.Label594)
        Me.TabPage1.Controls.Add(Me.Label595)
        Me.TabPage1.Controls.Add(Me.Label596)
        Me.TabPage1.Controls.Add(Me.Label597)
        Me.TabPage1.Controls.Add(Me.Label598)
        Me.TabPage1.Controls.Add(Me.Label599)
        Me.TabPage1.Controls.Add(Me.Label600)
        Me.TabPage1.Controls.Add(Me.Label601)
        Me.TabPage1.Controls.Add(Me.Label602)
        Me.TabPage1.Controls.Add(Me.Label603)
        Me.TabPage1.Controls.Add(Me.Label604)
        Me.TabPage1.Controls.Add(Me.Label605)
        Me.TabPage1.Controls.Add(Me.Label606)
        Me.TabPage1.Controls.Add(Me.Label607)
        Me.TabPage1.Controls.Add(Me.Label608)
        Me.TabPage1.Controls.Add(Me.Label609)
        Me.TabPage1.Controls.Add(Me.Label610)
        Me.TabPage1.Controls.Add(Me.Label611)
        Me.TabPage1.Controls.Add(Me.Label612)
        Me.TabPage1.Controls.Add(Me.Label613)
        Me.TabPage1.Controls.Add(Me.Label614)
        Me.TabPage1.Controls.Add(Me.Label615)
        Me.TabPage1.Controls.Add(Me.Label616)
        Me.TabPage1.Controls.Add(Me.Label617)
        Me.TabPage1.Controls.Add(Me.Label618)
        Me.TabPage1.Controls.Add(Me.Label619)
        Me.TabPage1.Controls.Add(Me.Label620)
        Me.TabPage1.Controls.Add(Me.Label621)
        Me.TabPage1.Controls.Add(Me.Label622)
        Me.TabPage1.Controls.Add(Me.Label623)
        Me.TabPage1.Controls.Add(Me.Label624)
        Me.TabPage1.Controls.Add(Me.Label625)
        Me.TabPage1.Controls.Add(Me.Label626)
        Me.TabPage1.Controls.Add(Me.Label627)
        Me.TabPage1.Controls.Add(Me.Label628)
        Me.TabPage1.Controls.Add(Me.Label629)
        Me.TabPage1.Controls.Add(Me.Label630)
        Me.TabPage1.Controls.Add(Me.Label631)
        Me.TabPage1.Controls.Add(Me.Label632)
        Me.TabPage1.Controls.Add(Me.Label633)
        Me.TabPage1.Controls.Add(Me.Label634)
        Me.TabPage1.Controls.Add(Me.Label635)
        Me.TabPage1.Controls.Add(Me.Label636)
        Me.TabPage1.Controls.Add(Me.Label637)
        Me.TabPage1.Controls.Add(Me.Label638)
        Me.TabPage1.Controls.Add(Me.Label639)
        Me.TabPage1.Controls.Add(Me.Label640)
        Me.TabPage1.Controls.Add(Me.Label641)
        Me.TabPage1.Controls.Add(Me.Label642)
        Me.TabPage1.Controls.Add(Me.Label643)
        Me.TabPage1.Controls.Add(Me.Label644)
        Me.TabPage1.Controls.Add(Me.Label645)
        Me.TabPage1.Controls.Add(Me.Label646)
        Me.TabPage1.Controls.Add(Me.Label647)
        Me.TabPage1.Controls.Add(Me.Label648)
        Me.TabPage1.Controls.Add(Me.Label649)
        Me.TabPage1.Controls.Add(Me.Label650)
        Me.TabPage1.Controls.Add(Me.Label651)
        Me.TabPage1.Controls.Add(Me.Label652)
        Me.TabPage1.Controls.Add(Me.Label653)
        Me.TabPage1.Controls.Add(Me.Label654)
        Me.TabPage1.Controls.Add(Me.Label655)
        Me.TabPage1.Controls.Add(Me.Label656)
        Me.TabPage1.Controls.Add(Me.Label657)
        Me.TabPage1.Controls.Add(Me.Label658)
        Me.TabPage1.Controls.Add(Me.Label659)
        Me.TabPage1.Controls.Add(Me.Label660)
        Me.TabPage1.Controls.Add(Me.Label661)
        Me.TabPage1.Controls.Add(Me.Label662)
        Me.TabPage1.Controls.Add(Me.Label663)
        Me.TabPage1.Controls.Add(Me.Label664)
        Me.TabPage1.Controls.Add(Me.Label665)
        Me.TabPage1.Controls.Add(Me.Label442)
        Me.TabPage1.Controls.Add(Me.Label443)
        Me.TabPage1.Controls.Add(Me.Label444)
        Me.TabPage1.Controls.Add(Me.Label445)
        Me.TabPage1.Controls.Add(Me.Label446)
        Me.TabPage1.Controls.Add(Me.Label447)
        Me.TabPage1.Controls.Add(Me.Label448)
        Me.TabPage1.Controls.Add(Me.Label449)
        Me.TabPage1.Controls.Add(Me.Label450)
        Me.TabPage1.Controls.Add(Me.Label451)
        Me.TabPage1.Controls.Add(Me.Label452)
        Me.TabPage1.Controls.Add(Me.Label453)
        Me.TabPage1.Controls.Add(Me.Label454)
        Me.TabPage1.Controls.Add(Me.Label455)
        Me.TabPage1.Controls.Add(Me.Label456)
        Me.TabPage1.Controls.Add(Me.Label457)
        Me.TabPage1.Controls.Add(Me.Label458)
        Me.TabPage1.Controls.Add(Me.Label459)
        Me.TabPage1.Controls.Add(Me.Label460)
        Me.TabPage1.Controls.Add(Me.Label461)
        Me.TabPage1.Controls.Add(Me.Label462)
        Me.TabPage1.Controls.Add(Me.Label463)
        Me.TabPage1.Controls.Add(Me.Label464)
        Me.TabPage1.Controls.Add(Me.Label465)
        Me.TabPage1.Controls.Add(Me.Label466)
        Me.TabPage1.Controls.Add(Me.Label467)
        Me.TabPage1.Controls.Add(Me.Label468)
        Me.TabPage1.Controls.Add(Me.Label469)
        Me.TabPage1.Controls.Add(Me.Label470)
        Me.TabPage1.Controls.Add(Me.Label471)
        Me.TabPage1.Controls.Add(Me.Label472)
        Me.TabPage1.Controls.Add(Me.Label473)
        Me.TabPage1.Controls.Add(Me.Label474)
        Me.TabPage1.Controls.Add(Me.Label475)
        Me.TabPage1.Controls.Add(Me.Label476)
        Me.TabPage1.Controls.Add(Me.Label477)
        Me.TabPage1.Controls.Add(Me.Label478)
        Me.TabPage1.Controls.Add(Me.Label479)
        Me.TabPage1.Controls.Add(Me.Label480)
        Me.TabPage1.Controls.Add(Me.Label481)
        Me.TabPage1.Controls.Add(Me.Label482)
        Me.TabPage1.Controls.Add(Me.Label483)
        Me.TabPage1.Controls.Add(Me.Label484)
        Me.TabPage1.Controls.Add(Me.Label485)
        Me.TabPage1.Controls.Add(Me.Label486)
        Me.TabPage1.Controls.Add(Me.Label487)
        Me.TabPage1.Controls.Add(Me.Label488)
        Me.TabPage1.Controls.Add(Me.Label489)
        Me.TabPage1.Controls.Add(Me.Label490)
        Me.TabPage1.Controls.Add(Me.Label491)
        Me.TabPage1.Controls.Add(Me.Label492)
        Me.TabPage1.Controls.Add(Me.Label493)
        Me.TabPage1.Controls.Add(Me.Label494)
        Me.TabPage1.Controls.Add(Me.Label495)
        Me.TabPage1.Controls.Add(Me.Label496)
        Me.TabPage1.Controls.Add(Me.Label497)
        Me.TabPage1.Controls.Add(Me.Label498)
        Me.TabPage1.Controls.Add(Me.Label499)
        Me.TabPage1.Controls.Add(Me.Label500)
        Me.TabPage1.Controls.Add(Me.Label501)
        Me.TabPage1.Controls.Add(Me.Label502)
        Me.TabPage1.Controls.Add(Me.Label503)
        Me.TabPage1.Controls.Add(Me.Label504)
        Me.TabPage1.Controls.Add(Me.Label505)
        Me.TabPage1.Controls.Add(Me.Label506)
        Me.TabPage1.Controls.Add(Me.Label507)
        Me.TabPage1.Controls.Add(Me.Label508)
        Me.TabPage1.Controls.Add(Me.Label509)
        Me.TabPage1.Controls.Add(Me.Label510)
        Me.TabPage1.Controls.Add(Me.Label511)
        Me.TabPage1.Controls.Add(Me.Label512)
        Me.TabPage1.Controls.Add(Me.Label513)
        Me.TabPage1.Controls.Add(Me.Label514)
        Me.TabPage1.Controls.Add(Me.Label515)
        Me.TabPage1.Controls.Add(Me.Label516)
        Me.TabPage1.Controls.Add(Me.Label517)
        Me.TabPage1.Controls.Add(Me.Label518)
        Me.TabPage1.Controls.Add(Me.Label519)
        Me.TabPage1.Controls.Add(Me.Label520)
        Me.TabPage1.Controls.Add(Me.Label521)
        Me.TabPage1.Controls.Add(Me.Label522)
        Me.TabPage1.Controls.Add(Me.Label523)
        Me.TabPage1.Controls.Add(Me.Label524)
        Me.TabPage1.Controls.Add(Me.Label525)
        Me.TabPage1.Controls.Add(Me.Label526)
        Me.TabPage1.Controls.Add(Me.Label527)
        Me.TabPage1.Controls.Add(Me.Label528)
        Me.TabPage1.Controls.Add(Me.Label529)
        Me.TabPage1.Controls.Add(Me.Label530)
        Me.TabPage1.Controls.Add(Me.Label531)
        Me.TabPage1.Controls.Add(Me.Label532)
        Me.TabPage1.Controls.Add(Me.Label533)
        Me.TabPage1.Controls.Add(Me.Label534)
        Me.TabPage1.Controls.Add(Me.Label535)
        Me.TabPage1.Controls.Add(Me.Label536)
        Me.TabPage1.Controls.Add(Me.Label537)
        Me.TabPage1.Controls.Add(Me.Label538)
        Me.TabPage1.Controls.Add(Me.Label539)
        Me.TabPage1.Controls.Add(Me.Label540)
        Me.TabPage1.Controls.Add(Me.Label541)
        Me.TabPage1.Controls.Add(Me.Label542)
        Me.TabPage1.Controls.Add(Me.Label543)
        Me.TabPage1.Controls.Add(Me.Label544)
        Me.TabPage1.Controls.Add(Me.Label545)
        Me.TabPage1.Controls.Add(Me.Label546)
        Me.TabPage1.Controls.Add(Me.Label547)
        Me.TabPage1.Controls.Add(Me.Label548)
        Me.TabPage1.Controls.Add(Me.Label549)
        Me.TabPage1.Controls.Add(Me.Label550)
        Me.TabPage1.Controls.Add(Me.Label551)
        Me.TabPage1.Controls.Add(Me.Label552)
        Me.TabPage1.Controls.Add(Me.Label553)
        Me.TabPage1.Controls.Add(Me.Label554)
        Me.TabPage1.Controls.Add(Me.Label555)
        Me.TabPage1.Controls.Add(Me.Label556)
        Me.TabPage1.Controls.Add(Me.Label557)
        Me.TabPage1.Controls.Add(Me.Label558)
        Me.TabPage1.Controls.Add(Me.Label559)
        Me.TabPage1.Controls.Add(Me.Label560)
        Me.TabPage1.Controls.Add(Me.Label561)
        Me.TabPage1.Controls.Add(Me.Label562)
        Me.TabPage1.Controls.Add(Me.Label563)
        Me.TabPage1.Controls.Add(Me.Label564)
        Me.TabPage1.Controls.Add(Me.Label565)
        Me.TabPage1.Controls.Add(Me.Label566)
        Me.TabPage1.Controls.Add(Me.Label567)
        Me.TabPage1.Controls.Add(Me.Label568)
        Me.TabPage1.Controls.Add(Me.Label569)
        Me.TabPage1.Controls.Add(Me.Label570)
        Me.TabPage1.Controls.Add(Me.Label571)
        Me.TabPage1.Controls.Add(Me.Label572)
        Me.TabPage1.Controls.Add(Me.Label573)
        Me.TabPage1.Controls.Add(Me.Label574)
        Me.TabPage1.Controls.Add(Me.Label575)
        Me.TabPage1.Controls.Add(Me.Label576)
        Me.TabPage1.Controls.Add(Me.Label577)
        Me.TabPage1.Controls.Add(Me.Label578)
        Me.TabPage1.Controls.Add(Me.Label579)
        Me.TabPage1.Controls.Add(Me.Label580)
        Me.TabPage1.Controls.Add(Me.Label581)
        Me.TabPage1.Controls.Add(Me.Label358)
        Me.TabPage1.Controls.Add(Me.Label359)
        Me.TabPage1.Controls.Add(Me.Label360)
        Me.TabPage1.Controls.Add(Me.Label361)
        Me.TabPage1.Controls.Add(Me.Label362)
        Me.TabPage1.Controls.Add(Me.Label363)
        Me.TabPage1.Controls.Add(Me.Label364)
        Me.TabPage1.Controls.Add(Me.Label365)
        Me.TabPage1.Controls.Add(Me.Label366)
        Me.TabPage1.Controls.Add(Me.Label367)
        Me.TabPage1.Controls.Add(Me.Label368)
        Me.TabPage1.Controls.Add(Me.Label369)
        Me.TabPage1.Controls.Add(Me.Label370)
        Me.TabPage1.Controls.Add(Me.Label371)
        Me.TabPage1.Controls.Add(Me.Label372)
        Me.TabPage1.Controls.Add(Me.Label373)
        Me.TabPage1.Controls.Add(Me.Label374)
        Me.TabPage1.Controls.Add(Me.Label375)
        Me.TabPage1.Controls.Add(Me.Label376)
        Me.TabPage1.Controls.Add(Me.Label377)
        Me.TabPage1.Controls.Add(Me.Label378)
        Me.TabPage1.Controls.Add(Me.Label379)
        Me.TabPage1.Controls.Add(Me.Label380)
        Me.TabPage1.Controls.Add(Me.Label381)
        Me.TabPage1.Controls.Add(Me.Label382)
        Me.TabPage1.Controls.Add(Me.Label383)
        Me.TabPage1.Controls.Add(Me.Label384)
        Me.TabPage1.Controls.Add(Me.Label385)
        Me.TabPage1.Controls.Add(Me.Label386)
        Me.TabPage1.Controls.Add(Me.Label387)
        Me.TabPage1.Controls.Add(Me.Label388)
        Me.TabPage1.Controls.Add(Me.Label389)
        Me.TabPage1.Controls.Add(Me.Label390)
        Me.TabPage1.Controls.Add(Me.Label391)
        Me.TabPage1.Controls.Add(Me.Label392)
        Me.TabPage1.Controls.Add(Me.Label393)
        Me.TabPage1.Controls.Add(Me.Label394)
        Me.TabPage1.Controls.Add(Me.Label395)
        Me.TabPage1.Controls.Add(Me.Label396)
        Me.TabPage1.Controls.Add(Me.Label397)
        Me.TabPage1.Controls.Add(Me.Label398)
        Me.TabPage1.Controls.Add(Me.Label399)
        Me.TabPage1.Controls.Add(Me.Label400)
        Me.TabPage1.Controls.Add(Me.Label401)
        Me.TabPage1.Controls.Add(Me.Label402)
        Me.TabPage1.Controls.Add(Me.Label403)
        Me.TabPage1.Controls.Add(Me.Label404)
        Me.TabPage1.Controls.Add(Me.Label405)
        Me.TabPage1.Controls.Add(Me.Label406)
        Me.TabPage1.Controls.Add(Me.Label407)
        Me.TabPage1.Controls.Add(Me.Label408)
        Me.TabPage1.Controls.Add(Me.Label409)
        Me.TabPage1.Controls.Add(Me.Label410)
        Me.TabPage1.Controls.Add(Me.Label411)
        Me.TabPage1.Controls.Add(Me.Label412)
        Me.TabPage1.Controls.Add(Me.Label413)
        Me.TabPage1.Controls.Add(Me.Label414)
        Me.TabPage1.Controls.Add(Me.Label415)
        Me.TabPage1.Controls.Add(Me.Label416)
        Me.TabPage1.Controls.Add(Me.Label417)
        Me.TabPage1.Controls.Add(Me.Label418)
        Me.TabPage1.Controls.Add(Me.Label419)
        Me.TabPage1.Controls.Add(Me.Label420)
        Me.TabPage1.Controls.Add(Me.Label421)
        Me.TabPage1.Controls.Add(Me.Label422)
        Me.TabPage1.Controls.Add(Me.Label423)
        Me.TabPage1.Controls.Add(Me.Label424)
        Me.TabPage1.Controls.Add(Me.Label425)
        Me.TabPage1.Controls.Add(Me.Label426)
        Me.TabPage1.Controls.Add(Me.Label427)
        Me.TabPage1.Controls.Add(Me.Label428)
        Me.TabPage1.Controls.Add(Me.Label429)
        Me.TabPage1.Controls.Add(Me.Label430)
        Me.TabPage1.Controls.Add(Me.Label431)
        Me.TabPage1.Controls.Add(Me.Label432)
        Me.TabPage1.Controls.Add(Me.Label433)
        Me.TabPage1.Controls.Add(Me.Label434)
        Me.TabPage1.Controls.Add(Me.Label435)
        Me.TabPage1.Controls.Add(Me.Label436)
        Me.TabPage1.Controls.Add(Me.Label437)
        Me.TabPage1.Controls.Add(Me.Label438)
        Me.TabPage1.Controls.Add(Me.Label439)
        Me.TabPage1.Controls.Add(Me.Label440)
        Me.TabPage1.Controls.Add(Me.Label441)
        Me.TabPage1.Controls.Add(Me.Label310)
        Me.TabPage1.Controls.Add(Me.Label311)
        Me.TabPage1.Controls.Add(Me.Label312)
        Me.TabPage1.Controls.Add(Me.Label313)
        Me.TabPage1.Controls.Add(Me.Label314)
        Me.TabPage1.Controls.Add(Me.Label315)
        Me.TabPage1.Controls.Add(Me.Label316)
        Me.TabPage1.Controls.Add(Me.Label317)
        Me.TabPage1.Controls.Add(Me.Label318)
        Me.TabPage1.Controls.Add(Me.Label319)
        Me.TabPage1.Controls.Add(Me.Label320)
        Me.TabPage1.Controls.Add(Me.Label321)
        Me.TabPage1.Controls.Add(Me.Label322)
        Me.TabPage1.Controls.Add(Me.Label323)
        Me.TabPage1.Controls.Add(Me.Label324)
        Me.TabPage1.Controls.Add(Me.Label325)
        Me.TabPage1.Controls.Add(Me.Label326)
        Me.TabPage1.Controls.Add(Me.Label327)
        Me.TabPage1.Controls.Add(Me.Label328)
        Me.TabPage1.Controls.Add(Me.Label329)
        Me.TabPage1.Controls.Add(Me.Label330)
        Me.TabPage1.Controls.Add(Me.Label331)
        Me.TabPage1.Controls.Add(Me.Label332)
        Me.TabPage1.Controls.Add(Me.Label333)
        Me.TabPage1.Controls.Add(Me.Label334)
        Me.TabPage1.Controls.Add(Me.Label335)
        Me.TabPage1.Controls.Add(Me.Label336)
        Me.TabPage1.Controls.Add(Me.Label337)
        Me.TabPage1.Controls.Add(Me.Label338)
        Me.TabPage1.Controls.Add(Me.Label339)
        Me.TabPage1.Controls.Add(Me.Label340)
        Me.TabPage1.Controls.Add(Me.Label341)
        Me.TabPage1.Controls.Add(Me.Label342)
        Me.TabPage1.Controls.Add(Me.Label343)
        Me.TabPage1.Controls.Add(Me.Label344)
        Me.TabPage1.Controls.Add(Me.Label345)
        Me.TabPage1.Controls.Add(Me.Label346)
        Me.TabPage1.Controls.Add(Me.Label347)
        Me.TabPage1.Controls.Add(Me.Label348)
        Me.TabPage1.Controls.Add(Me.Label349)
        Me.TabPage1.Controls.Add(Me.Label350)
        Me.TabPage1.Controls.Add(Me.Label351)
        Me.TabPage1.Controls.Add(Me.Label352)
        Me.TabPage1.Controls.Add(Me.Label353)
        Me.TabPage1.Controls.Add(Me.Label354)
        Me.TabPage1.Controls.Add(Me.Label355)
        Me.TabPage1.Controls.Add(Me.Label356)
        Me.TabPage1.Controls.Add(Me.Label357)
        Me.TabPage1.Controls.Add(Me.Label277)
        Me.TabPage1.Controls.Add(Me.Label278)
        Me.TabPage1.Controls.Add(Me.Label279)
        Me.TabPage1.Controls.Add(Me.Label280)
        Me.TabPage1.Controls.Add(Me.Label281)
        Me.TabPage1.Controls.Add(Me.Label282)
        Me.TabPage1.Controls.Add(Me.Label283)
        Me.TabPage1.Controls.Add(Me.Label284)
        Me.TabPage1.Controls.Add(Me.Label285)
        Me.TabPage1.Controls.Add(Me.Label286)
        Me.TabPage1.Controls.Add(Me.Label287)
        Me.TabPage1.Controls.Add(Me.Label288)
        Me.TabPage1.Controls.Add(Me.Label289)
        Me.TabPage1.Controls.Add(Me.Label290)
        Me.TabPage1.Controls.Add(Me.Label291)
        Me.TabPage1.Controls.Add(Me.Label292)
        Me.TabPage1.Controls.Add(Me.Label293)
        Me.TabPage1.Controls.Add(Me.Label294)
        Me.TabPage1.Controls.Add(Me.Label295)
        Me.TabPage1.Controls.Add(Me.Label296)
        Me.TabPage1.Controls.Add(Me.Label297)
        Me.TabPage1.Controls.Add(Me.Label298)
        Me.TabPage1.Controls.Add(Me.Label299)
        Me.TabPage1.Controls.Add(Me.Label300)
        Me.TabPage1.Controls.Add(Me.Label302)
        Me.TabPage1.Controls.Add(Me.Label303)
        Me.TabPage1.Controls.Add(Me.Label304)
        Me.TabPage1.Controls.Add(Me.Label305)
        Me.TabPage1.Controls.Add(Me.Label306)
        Me.TabPage1.Controls.Add(Me.Label307)
        Me.TabPage1.Controls.Add(Me.Label308)
        Me.TabPage1.Controls.Add(Me.Label309)
        Me.TabPage1.Controls.Add(Me.Label261)
        Me.TabPage1.Controls.Add(Me.Label262)
        Me.TabPage1.Controls.Add(Me.Label263)
        Me.TabPage1.Controls.Add(Me.Label264)
        Me.TabPage1.Controls.Add(Me.Label265)
        Me.TabPage1.Controls.Add(Me.Label266)
        Me.TabPage1.Controls.Add(Me.Label267)
        Me.TabPage1.Controls.Add(Me.Label268)
        Me.TabPage1.Controls.Add(Me.Label269)
        Me.TabPage1.Controls.Add(Me.Label270)
        Me.TabPage1.Controls.Add(Me.Label271)
        Me.TabPage1.Controls.Add(Me.Label272)
        Me.TabPage1.Controls.Add(Me.Label273)
        Me.TabPage1.Controls.Add(Me.Label274)
        Me.TabPage1.Controls.Add(Me.Label275)
        Me.TabPage1.Controls.Add(Me.Label276)
        Me.TabPage1.Controls.Add(Me.Label252)
        Me.TabPage1.Controls.Add(Me.Label253)
        Me.TabPage1.Controls.Add(Me.Label255)
        Me.TabPage1.Controls.Add(Me.Label256)
        Me.TabPage1.Controls.Add(Me.Label257)
        Me.TabPage1.Controls.Add(Me.Label258)
        Me.TabPage1.Controls.Add(Me.Label259)
        Me.TabPage1.Controls.Add(Me.Label260)
        Me.TabPage1.Controls.Add(Me.Label248)
        Me.TabPage1.Controls.Add(Me.Label249)
        Me.TabPage1.Controls.Add(Me.Label250)
        Me.TabPage1.Controls.Add(Me.Label251)
        Me.TabPage1.Controls.Add(Me.Label193)
        Me.TabPage1.Controls.Add(Me.Label247)
        Me.TabPage1.Controls.Add(Me.Label301)
        Me.TabPage1.Controls.Add(Me.Label191)
        Me.TabPage1.Controls.Add(Me.Label76)
        Me.TabPage1.Controls.Add(Me.Label75)
        Me.TabPage1.Controls.Add(Me.Label72)
        Me.TabPage1.Controls.Add(Me.Label73)
        Me.TabPage1.Controls.Add(Me.Label74)
        Me.TabPage1.Controls.Add(Me.Label68)
        Me.TabPage1.Controls.Add(Me.Label69)
        Me.TabPage1.Controls.Add(Me.Label70)
        Me.TabPage1.Controls.Add(Me.Label71)
        Me.TabPage1.Controls.Add(Me.Label64)
        Me.TabPage1.Controls.Add(Me.Label65)
        Me.TabPage1.Controls.Add(Me.Label66)
        Me.TabPage1.Controls.Add(Me.Label67)
        Me.TabPage1.Controls.Add(Me.Label62)
        Me.TabPage1.Controls.Add(Me.Label63)
        Me.TabPage1.Controls.Add(Me.Label61)
        Me.TabPage1.Controls.Add(Me.Label60)
        Me.TabPage1.Controls.Add(Me.Label59)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label58)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label56)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label55)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label52)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label51)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label45)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label41)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.RichTextBox477)
        Me.TabPage1.Controls.Add(Me.RichTextBox505)
        Me.TabPage1.Controls.Add(Me.RichTextBox141)
        Me.TabPage1.Controls.Add(Me.RichTextBox142)
        Me.TabPage1.Controls.Add(Me.RichTextBox143)
        Me.TabPage1.Controls.Add(Me.RichTextBox144)
        Me.TabPage1.Controls.Add(Me.RichTextBox145)
        Me.TabPage1.Controls.Add(Me.RichTextBox146)
        Me.TabPage1.Controls.Add(Me.RichTextBox147)
        Me.TabPage1.Controls.Add(Me.RichTextBox148)
        Me.TabPage1.Controls.Add(Me.RichTextBox149)
        Me.TabPage1.Controls.Add(Me.RichTextBox169)
        Me.TabPage1.Controls.Add(Me.RichTextBox170)
        Me.TabPage1.Controls.Add(Me.RichTextBox171)
        Me.TabPage1.Controls.Add(Me.RichTextBox172)
        Me.TabPage1.Controls.Add(Me.RichTextBox173)
        Me.TabPage1.Controls.Add(Me.RichTextBox174)
        Me.TabPage1.Controls.Add(Me.RichTextBox175)
        Me.TabPage1.Controls.Add(Me.RichTextBox176)
        Me.TabPage1.Controls.Add(Me.RichTextBox177)
        Me.TabPage1.Controls.Add(Me.RichTextBox197)
        Me.TabPage1.Controls.Add(Me.RichTextBox198)
        Me.TabPage1.Controls.Add(Me.RichTextBox199)
        Me.TabPage1.Controls.Add(Me.RichTextBox200)
        Me.TabPage1.Controls.Add(Me.RichTextBox201)
        Me.TabPage1.Controls.Add(Me.RichTextBox202)
        Me.TabPage1.Controls.Add(Me.RichTextBox203)
        Me.TabPage1.Controls.Add(Me.RichTextBox204)
        Me.TabPage1.Controls.Add(Me.RichTextBox205)
        Me.TabPage1.Controls.Add(Me.RichTextBox206)
        Me.TabPage1.Controls.Add(Me.RichTextBox207)
        Me.TabPage1.Controls.Add(Me.RichTextBox208)
        Me.TabPage1.Controls.Add(Me.RichTextBox209)
        Me.TabPage1.Controls.Add(Me.RichTextBox210)
        Me.TabPage1.Controls.Add(Me.RichTextBox211)
        Me.TabPage1.Controls.Add(Me.RichTextBox212)
        Me.TabPage1.Controls.Add(Me.RichTextBox213)
        Me.TabPage1.Controls.Add(Me.RichTextBox214)
        Me.TabPage1.Controls.Add(Me.RichTextBox215)
        Me.TabPage1.Controls.Add(Me.RichTextBox216)
        Me.TabPage1.Controls.Add(Me.RichTextBox217)
        Me.TabPage1.Controls.Add(Me.RichTextBox218)
        Me.TabPage1.Controls.Add(Me.RichTextBox219)
        Me.TabPage1.Controls.Add(Me.RichTextBox220)
        Me.TabPage1.Controls.Add(Me.RichTextBox221)
        Me.TabPage1.Controls.Add(Me.RichTextBox222)
        Me.TabPage1.Controls.Add(Me.RichTextBox225)
        Me.TabPage1.Controls.Add(Me.RichTextBox226)
        Me.TabPage1.Controls.Add(Me.RichTextBox227)
        Me.TabPage1.Controls.Add(Me.RichTextBox228)
        Me.TabPage1.Controls.Add(Me.RichTextBox229)
        Me.TabPage1.Controls.Add(Me.RichTextBox230)
        Me.TabPage1.Controls.Add(Me.RichTextBox231)
        Me.TabPage1.Controls.Add(Me.RichTextBox232)
        Me.TabPage1.Controls.Add(Me.RichTextBox233)
        Me.TabPage1.Controls.Add(Me.RichTextBox234)
        Me.TabPage1.Controls.Add(Me.RichTextBox235)
        Me.TabPage1.Controls.Add(Me.RichTextBox236)
        Me.TabPage1.Controls.Add(Me.RichTextBox237)
        Me.TabPage1.Controls.Add(Me.RichTextBox238)
        Me.TabPage1.Controls.Add(Me.RichTextBox239)
        Me.TabPage1.Controls.Add(Me.RichTextBox240)
        Me.TabPage1.Controls.Add(Me.RichTextBox241)
        Me.TabPage1.Controls.Add(Me.RichTextBox242)
        Me.TabPage1.Controls.Add(Me.RichTextBox243)
        Me.TabPage1.Controls.Add(Me.RichTextBox244)
        Me.TabPage1.Controls.Add(Me.RichTextBox245)
        Me.TabPage1.Controls.Add(Me.RichTextBox246)
        Me.TabPage1.Controls.Add(Me.RichTextBox247)
        Me.TabPage1.Controls.Add(Me.RichTextBox248)
        Me.TabPage1.Controls.Add(Me.RichTextBox249)
        Me.TabPage1.Controls.Add(Me.RichTextBox250)
        Me.TabPage1.Controls.Add(Me.RichTextBox253)
        Me.TabPage1.Controls.Add(Me.RichTextBox254)
        Me.TabPage1.Controls.Add(Me.RichTextBox255)
        Me.TabPage1.Controls.Add(Me.RichTextBox256)
        Me.TabPage1.Controls.Add(Me.RichTextBox257)
        Me.TabPage1.Controls.Add(Me.RichTextBox258)
        Me.TabPage1.Controls.Add(Me.RichTextBox259)
        Me.TabPage1.Controls.Add(Me.RichTextBox260)
        Me.TabPage1.Controls.Add(Me.RichTextBox261)
        Me.TabPage1.Controls.Add(Me.RichTextBox262)
        Me.TabPage1.Controls.Add(Me.RichTextBox263)
        Me.TabPage1.Controls.Add(Me.RichTextBox264)
        Me.TabPage1.Controls.Add(Me.RichTextBox265)
        Me.TabPage1.Controls.Add(Me.RichTextBox266)
        Me.TabPage1.Controls.Add(Me.RichTextBox267)
        Me.TabPage1.Controls.Add(Me.RichTextBox268)
        Me.TabPage1.Controls.Add(Me.RichTextBox269)
        Me.TabPage1.Controls.Add(Me.RichTextBox270)
        Me.TabPage1.Controls.Add(Me.RichTextBox271)
        Me.TabPage1.Controls.Add(Me.RichTextBox272)
        Me.TabPage1.Controls.Add(Me.RichTextBox273)
        Me.TabPage1.Controls.Add(Me.RichTextBox274)
        Me.TabPage1.Controls.Add(Me.RichTextBox275)
        Me.TabPage1.Controls.Add(Me.RichTextBox276)
        Me.TabPage1.Controls.Add(Me.RichTextBox277)
        Me.TabPage1.Controls.Add(Me.RichTextBox278)
        Me.TabPage1.Controls.Add(Me.RichTextBox279)
        Me.TabPage1.Controls.Add(Me.RichTextBox280)
        Me.TabPage1.Controls.Add(Me.f28a)
        Me.TabPage1.Controls.Add(Me.f27a)
        Me.TabPage1.Controls.Add(Me.f26a)
        Me.TabPage1.Controls.Add(Me.f25a)
        Me.TabPage1.Controls.Add(Me.f24a)
        Me.TabPage1.Controls.Add(Me.f28b)
        Me.TabPage1.Controls.Add(Me.f27b)
        Me.TabPage1.Controls.Add(Me.f26b)
        Me.TabPage1.Controls.Add(Me.f25b)
        Me.TabPage1.Controls.Add(Me.f24b)
        Me.TabPage1.Controls.Add(Me.f28c)
        Me.TabPage1.Controls.Add(Me.f27c)
        Me.TabPage1.Controls.Add(Me.f26c)
        Me.TabPage1.Controls.Add(Me.f25c)
        Me.TabPage1.Controls.Add(Me.f24c)
        Me.TabPage1.Controls.Add(Me.f28d)
        Me.TabPage1.Controls.Add(Me.f27d)
        Me.TabPage1.Controls.Add(Me.f26d)
        Me.TabPage1.Controls.Add(Me.f25d)
        Me.TabPage1.Controls.Add(Me.f24d)
        Me.TabPage1.Controls.Add(Me.f28e)
        Me.TabPage1.Controls.Add(Me.f27e)
        Me.TabPage1.Controls.Add(Me.f26e)
        Me.TabPage1.Controls.Add(Me.f25e)
        Me.TabPage1.Controls.Add(Me.f24e)
        Me.TabPage1.Controls.Add(Me.Label77)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button50, "Button50")
        Me.Button50.Name = "Button50"
        Me.Button50.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button30, "Button30")
    End Sub

End Class
