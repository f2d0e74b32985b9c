''' <summary>
''' The cycle chart (Form52): protocols, the medication calendar, value entry through Form5 and its
''' rules, the lab panels (Form6, Form8) and the custom protocols (Form4).
''' </summary>
Public Class ChartTests

    ''' <summary>
    ''' The chart under test. xUnit builds a new ChartTests for each test, so this constructor runs
    ''' before every test: it sets the default Form52 to Nothing and then reads it back into c.
    ''' </summary>
    Private ReadOnly c As Form52

    Public Sub New()
        App.Forms.Form52 = Nothing
        c = App.Forms.Form52
    End Sub

    ''' <summary>
    ''' The first line of the posts box after every regimen in the stimulation test. Shown keeps
    ''' only the first line of a text, so this whole line must match, trailing space included.
    ''' </summary>
    Private Const Luteal As String = "200 mg vaginally 3 times daily, starting after oocyte "

    ''' <summary>Double-clicks a chart cell and enters the value with Form5's OK; returns the message captions.</summary>
    Private Shared Function Enter(cell As Control, value As Decimal) As String
        ' Double-clicking a chart cell opens Form5 for that cell; the entry test shows Label518
        ' opening it with the caption "22-2". The value goes into Form5's GAND2 spinner, and OK is
        ' pressed inside Answered so that message boxes raised by the chart's rules are collected
        ' instead of waiting for a user.
        Raise(cell, "DoubleClick")
        App.Forms.Form5.GAND2.Value = value
        Return Answered(Sub() App.Forms.Form5.Button12.PerformClick())
    End Function

    ''' <summary>First text line of each named chart control (a day marker gives its Tag), joined by "|".</summary>
    Private Function Shown(ParamArray names() As String) As String
        ' Controls.Find searches nested containers. If a name is not found it returns an empty
        ' array, and (0) then throws, so a misspelt name fails the test at once. For a day marker
        ' the Tag ("gray", "red" or "green") is compared rather than its image. For any other
        ' control only the text before the first CR or LF counts, and empty text gives an empty
        ' field between the bars.
        Return String.Join("|", names.Select(Function(n) c.Controls.Find(n, True)(0)).
                           Select(Function(x) If(TypeOf x Is PictureBox, CStr(x.Tag), x.Text.Split({vbCr, vbLf}, StringSplitOptions.None)(0))))
    End Function

    ''' <summary>
    ''' Each apply call checks one pretreatment radio button, runs Button7 and reads the caption,
    ''' the pre box, the day 21 and day 24 markers and doses, and E1, plus P21's colour. P21 is set
    ''' to White first, so in this run only the progesterone option (RadioButton10) turns it
    ''' LightPink.
    ''' </summary>
    <Fact>
    Public Sub PretreatmentOptionsMarkTheirDays()
        Dim apply = Function(choice As RadioButton)
                        choice.Checked = True
                        Answered(Sub() Raise(c.Button7, "Click"))
                        Return Shown("Label128", "pre", "GA21", "GAD21", "GAD13", "GAN24", "GAND24", "E1") & "|" & c.P21.BackColor.Name
                    End Function
        c.P21.BackColor = Color.White
        Assert.Equal("Fresh protocol|Start by GnRH agonist on day 21|red|1mg|?|gray||?|White", apply(c.RadioButton12))
        Assert.Equal("Fresh protocol|COCs for 25 days. Start GnRH on day 21|red|1mg|?|gray||?|White", apply(c.RadioButton11))
        Assert.Equal("Fresh protocol|Start by checking serum progesterone day 21|gray|||gray||?|LightPink", apply(c.RadioButton10))
        Assert.Equal("Fresh protocol|COCs for 21 days - perform ultrasound at day 14 of COCs and 1 week |gray|||gray|||White", apply(c.RadioButton9))
        ' Applying RadioButton10 between the other options shows that the next choice does not
        ' inherit from it. After RadioButton13, P21 is White again and GA21 is gray, and
        ' RadioButton11 gives exactly the result it gave the first time.
        apply(c.RadioButton10)
        Assert.Equal("Fresh protocol|Start by GnRH antagonist for 3 days. |gray|||red|250||White", apply(c.RadioButton13))
        apply(c.RadioButton10)
        Assert.Equal("Fresh protocol|COCs for 25 days. Start GnRH on day 21|red|1mg|?|gray||?|White", apply(c.RadioButton11))
    End Sub

    ''' <summary>
    ''' Button9 applies the checked regimen. For example, Regimen IV (RadioButton17) writes 225 on
    ''' FSHD2 and "?" on FSHD6 and HMGD7. Only Regimens V and VI put a note in Label131.
    ''' RadioButton20 is still captioned Regimen VI but clears the doses and leaves FSH2 and HMG12
    ''' gray.
    ''' </summary>
    <Fact>
    Public Sub StimulationRegimensMarkTheirDosesAndShowTheLutealSupport()
        Dim apply = Function(choice As RadioButton)
                        choice.Checked = True
                        Answered(Sub() Raise(c.Button9, "Click"))
                        Return Shown("Label128", "FSHD2", "FSHD6", "HMGD7", "FSH2", "HMG12", "posts", "Label131")
                    End Function
        Assert.Equal("Regimen I|150|?|?|red|red|" & Luteal & "|", apply(c.RadioButton14))
        Assert.Equal("Regimen II|75|?|?|red|red|" & Luteal & "|", apply(c.RadioButton19))
        Assert.Equal("Regimen III|150|?|?|red|red|" & Luteal & "|", apply(c.RadioButton18))
        Assert.Equal("Regimen IV|225|?|?|red|red|" & Luteal & "|", apply(c.RadioButton17))
        Assert.Equal("Regimen V|300|300|150|red|red|" & Luteal & "|Note: Alternative to GnRH antagonist, you may use GnRH agonist coflare (Leuprolide 40 mcg/0.2 mL SQ twice daily starting 3 days after stopping COCs until hCG is given", apply(c.RadioButton16))
        Assert.Equal("Regimen VI|300|300|150|red|red|" & Luteal & "|if you use antagonist protocol, consider luteal estradiol", apply(c.RadioButton15))
        Assert.Equal("Regimen VI||||gray|gray|" & Luteal & "|", apply(c.RadioButton20))
    End Sub

    <Fact>
    Public Sub FrozenPreparationsMarkTheirDays()
        ' A choice of Nothing leaves both preparation boxes unchecked. The fields are cleared and
        ' GA21 is reset to gray before each click, so every result comes from that one Button12
        ' run alone.
        Dim apply = Function(choice As CheckBox)
                        For Each box In {c.CheckBox4, c.CheckBox5}
                            box.Checked = box Is choice
                        Next
                        c.Label131.Text = "" : c.pre.Text = "" : c.posts.Text = "" : c.GA21.Tag = "gray" : c.GAD8.Text = "" : c.E25.Text = ""
                        Answered(Sub() Raise(c.Button12, "Click"))
                        Return Shown("Label128", "Label131", "pre", "posts", "GA21", "GAD8", "E25") & "|" & c.E21.BackColor.Name & "|" & c.ET8.BackColor.Name
                    End Function
        c.E21.BackColor = Color.White
        c.RadioButton6.Checked = True
        Assert.Equal("Frozen protocol|Start by GnRH agonist on day 21|||red|?||White|White", apply(Nothing))
        c.RadioButton5.Checked = True
        Assert.Equal("Frozen protocol||COCs is give for at least 25 days. GnRH should start at day 21 of COCs.||red|?||White|White", apply(Nothing))
        c.RadioButton3.Checked = True
        Assert.Equal("Frozen protocol|Start by checking serum progesterone day 21|||gray|||LightPink|White", apply(Nothing))
        c.RadioButton4.Checked = True
        Assert.Equal("Frozen protocol|Start by checking serum estradiol 3 days after discontinuation of COCs e.g. day 25|COCs for 21 days - Check E2 3 days after discontinuation||gray||?|LightPink|White", apply(Nothing))
        ' RadioButton4 is unchecked again before the CheckBox5 case. In that case ET8 turns Wheat,
        ' which no other frozen option in this test does.
        c.RadioButton4.Checked = False
        Assert.Equal("Frozen protocol|Check endometrial thickness between day 8 and day 10||Estradiol 2mg till strip ultrasound is performed between day 8-10|gray|||LightPink|Wheat", apply(c.CheckBox5))
        Assert.Equal("Frozen protocol|||IM progesterone 50mg daily 5 days before blastocyst transfer. Continue till 10 weeks of gestation|gray|||LightPink|White", apply(c.CheckBox4))
    End Sub

    <Fact>
    Public Sub DayMarkersCycleGrayRedGreen()
        ' The three source images are replaced by three distinct 1x1 bitmaps, so Assert.Same can
        ' tell red, green and gray apart whatever the designer's images are. The Finally block
        ' puts the originals back on the chart.
        Dim images = {c.gray.Image, c.red.Image, c.green.Image}
        c.gray.Image = New Bitmap(1, 1) : c.red.Image = New Bitmap(1, 1) : c.green.Image = New Bitmap(1, 1)
        Try
            ' There are 5 rows of 28 markers, 140 in all. Each one starts gray and takes three
            ' clicks, gray to red, red to green, green to gray. Each Tag is compared with the name
            ' of the matching source PictureBox.
            For Each row In {"GA", "GAN", "HMG", "FSH", "HCG"}
                For day = 1 To 28
                    Dim marker = c.Controls.Find(row & day, True)(0)
                    marker.Tag = "gray"
                    For Each colour In {c.red, c.green, c.gray}
                        Raise(marker, "Click")
                        Assert.Equal(colour.Name, marker.Tag)
                        Assert.Same(colour.Image, CType(marker, PictureBox).Image)
                    Next
                Next
            Next
        Finally
            c.gray.Image = images(0) : c.red.Image = images(1) : c.green.Image = images(2)
        End Try
    End Sub

    <Fact>
    Public Sub DoubleClickedCellTakesTheEnteredValue()
        Raise(c.Label518, "DoubleClick")
        Assert.Equal("22-2", App.Forms.Form5.Label1.Text)
        ' 47 cells from Label518, 19 from Label582 and 28 from Label666, 94 cells in all. Each
        ' cell is given its own number, so a value that lands in the wrong cell shows up: Label518
        ' must read 518 formatted with one decimal. When the loop ends, Form5 must be hidden.
        For Each n In Enumerable.Range(518, 47).Concat(Enumerable.Range(582, 19)).Concat(Enumerable.Range(666, 28))
            Dim cell = c.Controls.Find("Label" & n, True)(0)
            Enter(cell, n)
            Assert.Equal(n.ToString("F1"), cell.Text)
        Next
        Assert.False(App.Forms.Form5.Visible)
    End Sub

    <Fact>
    Public Sub DayFourEstradiolBands()
        Dim enter4 = Function(value As Decimal)
                         c.GAND5.Text = "" : c.FSHD5.Text = "-"
                         Enter(c.E4, value)
                         Return Shown("Label722", "FSHD5", "GAND5") & "|" & c.E4.BackColor.Name
                     End Function
        c.Label128.Text = "Regimen I" : c.FSHD4.Text = "150"
        Assert.Equal("Low Estradiol for day 4|225||LightPink", enter4(99))
        Assert.Equal("Normal Estradiol for day 4|150||LightGreen", enter4(100))
        Assert.Equal("Normal Estradiol for day 4|150||LightGreen", enter4(250))
        Assert.Equal("High Estradiol for day 4|150|0.25|LightPink", enter4(251))
        Assert.Equal("High Estradiol for day 4|150|0.25|LightPink", enter4(1000))
        Assert.Equal("Significantly high Estradiol for day 4|75|0.25|LightPink", enter4(1001))
        c.Label128.Text = "Regimen V"
        Assert.Equal("Normal Estradiol for day 4|-||LightGreen", enter4(250))
        Assert.Equal("High Estradiol for day 4|-|0.25|LightPink", enter4(251))
    End Sub

    <Fact>
    Public Sub DaySixEstradiolBandsAndTheAntagonistDose()
        Dim enter6 = Function(value As Decimal)
                         c.HMGD7.Text = "" : c.GAND7.Text = "" : c.GAND9.Text = "" : c.FSHD5.Text = "150" : c.FSHD7.Text = "" : c.E6.BackColor = Color.White
                         Enter(c.E6, value)
                         Return Shown("Label722", "HMGD7", "GAND7", "GAND9", "FSHD7") & "|" & c.E6.BackColor.Name
                     End Function
        c.Label128.Text = "Regimen I"
        Assert.Equal("Low Estradiol for day 6|150||0.25||LightPink", enter6(250))
        Assert.Equal("Normal Estradiol for day 6|75|0.25|0.25||LightGreen", enter6(251))
        Assert.Equal("Normal Estradiol for day 6|75|0.25|0.25||LightGreen", enter6(750))
        Assert.Equal("High Estradiol for day 6|75|0.25|0.25|75|LightPink", enter6(751))
        c.Label128.Text = "Regimen VI"
        Assert.Equal("Low Estradiol for day 6 - CANCEL CYCLE|||||White", enter6(250))
        Assert.Equal("Normal Estradiol for day 6|75|0.25|0.25||LightGreen", enter6(251))
        Assert.Equal("High Estradiol for day 6|75|0.25|0.25||LightPink", enter6(751))
    End Sub

    <Fact>
    Public Sub DayOneEstradiolSetsTheAgonistDose()
        Dim enter1 = Function(protocol As String, value As Decimal)
                         c.Label128.Text = protocol : c.GAD8.Text = "" : c.GAD13.Text = "" : c.E1.BackColor = Color.White
                         Dim messages = Enter(c.E1, value)
                         Return Shown("GAD8", "GAD13") & "|" & c.E1.BackColor.Name & "|" & messages
                     End Function
        Assert.Equal("0.5||LightPink|", enter1("Frozen protocol", 49))
        Assert.Equal("1mg||LightGreen|", enter1("Frozen protocol", 50))
        Assert.Equal("0.5|0.5|LightGreen|Next step;", enter1("Fresh protocol", 49))
        Assert.Equal("1mg|1mg|LightGreen|", enter1("Fresh protocol", 50))
        Assert.Equal("||White|", enter1("Regimen I", 49))
    End Sub

    <Fact>
    Public Sub TriggerWindowForEstradiol()
        ' The trigger window for E9 is 2000 to 4000 inclusive. Only inside it are HCGD10 (1500)
        ' and GAD10 (4) written and the cell coloured LightGreen; 1999 and 4001 turn LightPink and
        ' write nothing.
        Dim enter9 = Function(value As Decimal)
                         c.HCGD10.Text = "" : c.GAD10.Text = ""
                         Enter(c.E9, value)
                         Return Shown("HCGD10", "GAD10") & "|" & c.E9.BackColor.Name
                     End Function
        Assert.Equal("||LightPink", enter9(1999))
        Assert.Equal("1500|4|LightGreen", enter9(2000))
        Assert.Equal("1500|4|LightGreen", enter9(4000))
        Assert.Equal("||LightPink", enter9(4001))
        ' Label722 is checked only once, after the last entry, which is the out-of-window 4001.
        Assert.Equal("Ready to trigger ovulation", c.Label722.Text)
    End Sub

    <Fact>
    Public Sub EndometrialThicknessNeedsEight()
        ' The threshold is 8 mm inclusive under the frozen protocol. A thin ET8 also turns
        ' Label707 Wheat, while a thin Label707 gives the "Abnormal" message instead. Under the
        ' fresh protocol an ET8 of 7 changes neither colour and raises no message.
        Dim enterEt = Function(cell As Control, value As Decimal)
                          c.ET8.BackColor = Color.White : c.Label707.BackColor = Color.White
                          Dim messages = Enter(cell, value)
                          Return c.ET8.BackColor.Name & "|" & c.Label707.BackColor.Name & "|" & messages
                      End Function
        c.Label128.Text = "Frozen protocol"
        Assert.Equal("LightGreen|White|Normal endometrial strip for embryo transfer;", enterEt(c.ET8, 8))
        Assert.Equal("LightPink|Wheat|Too thin endometrial strip for transfer;", enterEt(c.ET8, 7.9D))
        Assert.Equal("White|LightGreen|Normal endometrial strip for embryo transfer;", enterEt(c.Label707, 8))
        Assert.Equal("White|LightPink|Abnormal endometrial strip;", enterEt(c.Label707, 7.9D))
        c.Label128.Text = "Fresh protocol"
        Assert.Equal("White|White|", enterEt(c.ET8, 7))
    End Sub

    <Fact>
    Public Sub BaselineEstradiolBeforePreparation()
        c.Label128.Text = "Frozen protocol"
        ' Exactly 50 falls in neither band and leaves E25 White with no message. 49 goes
        ' LightGreen and 51 goes LightPink, and both say "Next step".
        Dim enter25 = Function(value As Decimal)
                          c.E25.BackColor = Color.White
                          Dim messages = Enter(c.E25, value)
                          Return c.E25.BackColor.Name & "|" & messages
                      End Function
        Assert.Equal("LightGreen|Next step;", enter25(49))
        Assert.Equal("White|", enter25(50))
        Assert.Equal("LightPink|Next step;", enter25(51))
    End Sub

    <Fact>
    Public Sub DayTwentyOneProgesterone()
        ' P21 bands: below 3 adds the Prometrium line and fills GAD27 and GAD1. From 3 up to 3.9
        ' nothing is written. 4 and above fills GAD21 and GAD27. Under the fresh protocol GAD13 is
        ' also set to "?".
        Dim enter21 = Function(protocol As String, value As Decimal)
                          c.Label128.Text = protocol : c.pre.Text = "" : c.GAD21.Text = "" : c.GAD27.Text = "" : c.GAD1.Text = "" : c.GAD13.Text = ""
                          Enter(c.P21, value)
                          Return Shown("pre", "GAD21", "GAD27", "GAD1", "GAD13")
                      End Function
        c.P21.BackColor = Color.White
        Assert.Equal("Prometrium 400 mg PO every evening for 12 days||1mg|?|", enter21("Frozen protocol", 2.9D))
        Assert.Equal(Color.LightGreen, c.P21.BackColor)
        Assert.Equal("||||", enter21("Frozen protocol", 3))
        Assert.Equal("||||", enter21("Frozen protocol", 3.9D))
        ' The entered 3.9 is still shown in P21 even though no rule wrote anything else.
        Assert.Equal(3.9D.ToString("F1"), c.P21.Text)
        Assert.Equal("|1mg|1mg|?|", enter21("Frozen protocol", 4))
        Assert.Equal("Prometrium 400 mg PO every evening for 12 days||1mg|?|?", enter21("Fresh protocol", 2.9D))
        Assert.Equal("|1mg|1mg|?|?", enter21("Fresh protocol", 4))
    End Sub

    <Fact>
    Public Sub LabPanelsOpenWithTheChartValuesAndWriteThemBack()
        ' Form6's spinners map to chart labels as 1 to Label84, 2 to Label89, 3 to Label82, 4 to
        ' Label91 and 5 to Label97. The distinct values 1 to 5 prove that mapping both ways.
        ' Changing spinner 3 to 9.5 must come back on Label82 only.
        c.Label84.Text = "1" : c.Label89.Text = "2" : c.Label82.Text = "3" : c.Label91.Text = "4" : c.Label97.Text = "5"
        Raise(c.Button1, "Click")
        Dim hormones = App.Forms.Form6
        Assert.Equal({1D, 2D, 3D, 4D, 5D}, {hormones.NumericUpDown1.Value, hormones.NumericUpDown2.Value, hormones.NumericUpDown3.Value, hormones.NumericUpDown4.Value, hormones.NumericUpDown5.Value})
        hormones.NumericUpDown3.Value = 9.5D
        hormones.Button1.PerformClick()
        Assert.Equal({"1", "2", "9.5", "4", "5"}, {c.Label84.Text, c.Label89.Text, c.Label82.Text, c.Label91.Text, c.Label97.Text})

        ' Form8 maps spinners 1, 3, 4 and 5 to Label109, Label111, Label105 and Label99, and
        ' RichTextBox1 to Label104. It has no spinner 2 in this mapping.
        c.Label109.Text = "6" : c.Label111.Text = "7" : c.Label105.Text = "8" : c.Label99.Text = "9" : c.Label104.Text = "normal"
        Raise(c.Button4, "Click")
        Dim panel = App.Forms.Form8
        Assert.Equal({6D, 7D, 8D, 9D}, {panel.NumericUpDown1.Value, panel.NumericUpDown3.Value, panel.NumericUpDown4.Value, panel.NumericUpDown5.Value})
        panel.NumericUpDown5.Value = 12 : panel.RichTextBox1.Text = "raised"
        panel.Button1.PerformClick()
        Assert.Equal({"6", "7", "8", "12", "raised"}, {c.Label109.Text, c.Label111.Text, c.Label105.Text, c.Label99.Text, c.Label104.Text})
    End Sub

    <Fact>
    Public Sub HormoneRangeColoursOnLoad()
        ' The selected item "Cycle1" is lowercased into the folder "cycle1", the same folder name
        ' SaveStore builds from "cycle" and the cycle number. CheckBox3 is turned on here and off
        ' again in the Finally block.
        c.CN.Text = "7101" : c.ListBox1.Items.Add("Cycle1") : c.ListBox1.SelectedIndex = 0 : c.CheckBox3.Checked = True
        Dim load = Function(l82 As String, l91 As String, l97 As String)
                       Dim lines = Enumerable.Repeat("0", 500).ToArray()
                       lines(56) = l82 : lines(59) = l91 : lines(62) = l97
                       For Each store In {"IVF_protocols", "IVF_meds", "IVF_us", "IVF_hormones"}
                           Dim folder = DataFolder.Root & store & "/" & LCase(c.ListBox1.SelectedItem) & "/"
                           Directory.CreateDirectory(folder)
                           File.WriteAllText(folder & c.CN.Text, "{\rtf1 " & String.Join("\par ", lines) & "}")
                       Next
                       ' The load stops at the labs store, which is left out; the colours come before it.
                       Record.Exception(Sub() Raise(c.Button46, "Click"))
                       Return String.Join("|", c.Label82.ForeColor.Name, c.Label91.ForeColor.Name, c.Label97.ForeColor.Name)
                   End Function
        Try
            ' The bands are as follows. Label82 is Orange up to 4.0, Green from 4.1 to 8.8 and
            ' Maroon from 8.9. Label91 is Maroon up to 4.0, Green from 4.1 to 15.9 and Orange from
            ' 16. Label97 is Maroon up to 0.9, Green from 1 to 3 and Orange from 3.1.
            Assert.Equal("Orange|Maroon|Maroon", load("4.0", "4.0", "0.9"))
            Assert.Equal("Green|Green|Green", load("4.1", "4.1", "1"))
            Assert.Equal("Green|Green|Green", load("8.8", "15.9", "3"))
            Assert.Equal("Maroon|Orange|Orange", load("8.9", "16", "3.1"))
        Finally
            c.CheckBox3.Checked = False
        End Try
    End Sub

    <Fact>
    Public Sub CustomProtocolCaptionIsEditedSavedAndReadBack()
        ' Button11 opens Form4 with RadioButton22's caption in RichTextBox2, the reverse of
        ' Form4's write-back. Button21 then empties Form15's TextBox1. A second chart, created and
        ' loaded inside the Using block, must show the edited caption and RichTextBox1 with its
        ' line break read back as a space.
        c.RadioButton22.Text = "Custom 4"
        Raise(c.Button11, "Click")
        Dim captions = App.Forms.Form4
        Assert.Equal("Custom 4", captions.RichTextBox2.Text)
        captions.RichTextBox2.Text = "Long agonist"
        captions.Button1.PerformClick()
        Assert.Equal("Long agonist", c.RadioButton22.Text)
        c.RichTextBox1.Text = "first" & vbLf & "second"
        App.Forms.Form15.TextBox1.Text = "Previous"
        Raise(c.Button21, "Click")
        Assert.Equal("", App.Forms.Form15.TextBox1.Text)
        App.Forms.Form15.Close()
        Using reopened As New Form52()
            Raise(reopened, "Load")
            Assert.Equal("Long agonist", reopened.RadioButton22.Text)
            Assert.Equal("first second", reopened.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CustomProtocolGoesOnTheCalendar()
        ' With the custom protocol checked, spinners 73 and 72 (3 and 5) mark GAN3 to GAN5 red
        ' with the 0.25 dose, while GAN2 and GAN6 stay gray. The agonist range of 0 to 0 turns the
        ' GA4 marker, preset to red, back to gray.
        c.RadioButton22.Checked = True
        c.NumericUpDown73.Value = 3 : c.NumericUpDown72.Value = 5 : c.RichTextBox11.Text = "0.25"
        c.NumericUpDown75.Value = 0 : c.NumericUpDown74.Value = 0 : c.GA4.Tag = "red"
        Answered(Sub() Raise(c.Button10, "Click"))
        Assert.Equal(c.RadioButton22.Text & "|gray||red|0.25|red|0.25|gray||gray", Shown("Label128", "GAN2", "GAND2", "GAN3", "GAND3", "GAN5", "GAND5", "GAN6", "GAND6", "GA4"))
    End Sub

End Class
