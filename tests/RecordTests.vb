''' <summary>
''' The patient's cycle record: saved by Form52's Button53, opened again by Button54 or by Button46
''' from Form52.ListBox1, and listed by Form15.
''' </summary>
Public Class RecordTests

    Public Sub New()
        ' xUnit builds a new instance for each test, so this runs before every test and each test
        ' shows a chart that earlier tests did not fill.
        App.Forms.Form52 = Nothing
    End Sub

    <Fact>
    Public Sub SavedChartComesBackAndIsListed()
        Dim chart = OpenChart("Carol Record", "7001")
        ' Cycle 1 is chosen so the saved record and the listed cycle name "Cycle1" agree.
        chart.cycle.Value = 1
        Fill(chart, True)
        ' Shown captures the filled values as one string, which is compared again after the chart
        ' is overwritten and reopened.
        Dim saved = Shown(chart)
        chart.TabControl1.SelectedTab = chart.TabPage6
        chart.Button19.PerformClick()
        ' Form15's list is emptied first so the Contains assertion proves that Button53 added the
        ' name itself.
        App.Forms.Form15.ListBox1.Items.Clear()
        chart.Button53.PerformClick()
        Assert.Contains("Carol Record", App.Forms.Form15.ListBox1.Items.Cast(Of String))

        ' A separate Form15 reads the stored names when shown; selecting the patient lists only
        ' her saved cycle in ListBox2.
        Using start As New Form15()
            start.Show()
            start.ListBox1.SelectedItem = "Carol Record"
            Assert.Equal({"Cycle1"}, start.ListBox2.Items.Cast(Of String))
        End Using

        ' Refilling with the other values first makes the comparison prove that Button54 restores
        ' from storage, since saved no longer matches what is shown.
        Fill(chart, False)
        Assert.NotEqual(saved, Shown(chart))
        chart.Button54.PerformClick()
        Assert.Equal(saved, Shown(chart))
        ' Opening also sets Form6's NumericUpDown1 to 35.5, the value that Fill put into Label84.
        Assert.Equal(35.5D, App.Forms.Form6.NumericUpDown1.Value)

        Fill(chart, False)
        ' Button46 opens the cycle selected in ListBox1, a second path back to the same stored
        ' values.
        chart.TabControl1.SelectedTab = chart.TabPage3
        chart.ListBox1.SelectedItem = "Cycle1"
        chart.Button46.PerformClick()
        Assert.Equal(saved, Shown(chart))
    End Sub

    <Fact>
    Public Sub LastLineOfEachStoreRoundTrips()
        Dim chart = OpenChart("Dora Record", "7002")
        chart.cycle.Value = 1
        chart.Label82.Text = "N/A"
        chart.Label91.Text = "N/A"
        chart.CheckBox4.Checked = True ' protocols line 23
        chart.HCGD28.Text = "250" ' medications line 279
        chart.Label694.Text = "21" ' ultrasound line 475
        chart.E28.BackColor = Color.LightPink ' hormones line 99
        chart.CheckBox46.Checked = True ' labs line 207
        ' The note holds two lines joined by a line feed, and its second line is checked after
        ' reopening.
        chart.nurse.Text = "first" & vbLf & "last"
        chart.ComboBox2.Text = "Negative" ' sums line 6
        chart.Button53.PerformClick()
        ' Everything is cleared after the one save, so each assertion after Button54 sees a value
        ' read back from its store.
        chart.CheckBox4.Checked = False
        chart.HCGD28.Text = ""
        chart.Label694.Text = ""
        chart.E28.BackColor = Color.White
        chart.CheckBox46.Checked = False
        chart.nurse.Text = ""
        chart.ComboBox2.Text = ""
        chart.Button54.PerformClick()
        Assert.True(chart.CheckBox4.Checked)
        Assert.Equal("250", chart.HCGD28.Text)
        Assert.Equal("21", chart.Label694.Text)
        Assert.Equal(Color.LightPink, chart.E28.BackColor)
        Assert.True(chart.CheckBox46.Checked)
        Assert.Equal("last", chart.nurse.Lines(1))
        Assert.Equal("Negative", chart.ComboBox2.Text)
    End Sub

    <Fact>
    Public Sub NothingIsSavedBeforeAPatientIsChosen()
        Dim chart = App.Forms.Form52
        chart.Show()
        ' Only names is set and CN is left as a fresh chart has it, so Button53 must write neither
        ' the names file nor a protocols file named N/A for the current cycle.
        chart.names.Text = "Nobody Record"
        chart.Button53.PerformClick()
        Assert.False(File.Exists(DataFolder.Root & "IVF_names/Nobody Record"))
        Assert.False(File.Exists(DataFolder.Root & "IVF_protocols/cycle" & chart.cycle.Value & "/N/A"))
    End Sub

    <Fact>
    Public Sub MarkersPaintedByTheRulesAreSavedAsShown()
        Dim chart = OpenChart("Eve Record", "7003")
        ' Double-clicking E4 leads to Form5, whose Button12 is pressed with any message boxes
        ' closed. GAN5 is made gray after the save, so the reopen must bring back the red image
        ' that was saved.
        Raise(chart.E4, "DoubleClick")
        App.Forms.Form5.GAND2.Value = 251
        Answered(Sub() App.Forms.Form5.Button12.PerformClick())
        chart.Button53.PerformClick()
        chart.GAN5.Image = chart.gray.Image
        chart.Button54.PerformClick()
        Assert.Same(chart.red.Image, chart.GAN5.Image)
    End Sub

    <Fact>
    Public Sub CycleWithoutLetterOpensWithItsLabValues()
        Dim chart = OpenChart("Fay Record", "7004")
        chart.cycle.Value = 1
        chart.Label82.Text = "N/A"
        chart.Label91.Text = "10"
        chart.Label89.Text = "5.25"
        chart.Button53.PerformClick()
        ' Form6 is set to Nothing before each open, so the 5.25 in Label89 cannot be left over
        ' from an earlier Form6.
        App.Forms.Form6 = Nothing
        chart.Label89.Text = ""
        chart.Button54.PerformClick()
        Assert.Equal("5.25", chart.Label89.Text)
        App.Forms.Form6 = Nothing
        chart.Label89.Text = ""
        ' ListBox1 is filled by hand so Button46 can open Cycle1 without going through the
        ' listing.
        chart.ListBox1.Items.Add("Cycle1")
        chart.ListBox1.SelectedItem = "Cycle1"
        chart.Button46.PerformClick()
        Assert.Equal("5.25", chart.Label89.Text)
    End Sub

    <Fact>
    Public Sub BlankHormoneValuesAndNotesOfSeveralLinesLetTheRestOpen()
        Dim chart = OpenChart("Ida Record", "7007")
        chart.cycle.Value = 1
        chart.Label82.Text = ""
        chart.Label91.Text = ""
        chart.Label97.Text = "N/A"
        chart.RichTextBox30.Text = "grade A" & vbLf & "expanded"
        chart.ComboBox2.Text = "Negative" ' sums line 6
        chart.Button53.PerformClick()
        ' CheckBox3 is set only after the save, and the Finally block clears it even when an
        ' assertion fails.
        chart.CheckBox3.Checked = True
        chart.ListBox1.Items.Add("Cycle1")
        chart.ListBox1.SelectedItem = "Cycle1"
        Try
            For Each open In {chart.Button54, chart.Button46}
                chart.RichTextBox30.Text = ""
                chart.ComboBox2.Text = ""
                ' Both open paths must run without showing a message box, and the two-line note
                ' comes back joined by a space.
                Assert.Equal("", Answered(Sub() open.PerformClick()))
                Assert.Equal("grade A expanded", chart.RichTextBox30.Text)
                Assert.Equal("Negative", chart.ComboBox2.Text)
            Next
        Finally
            chart.CheckBox3.Checked = False
        End Try
    End Sub

    <Fact>
    Public Sub NurseNotesKeepTheirLinesAcrossReopening()
        Dim chart = OpenChart("Gail Record", "7005")
        chart.Label82.Text = "N/A"
        chart.Label91.Text = "N/A"
        chart.nurse.Text = ""
        chart.RichTextBox29.Text = "scan booked"
        ' Press selects the tab pages that hold Button25 before clicking; the nurse box then holds
        ' one dated line for the note.
        Press(chart.Button25)
        ' Saving and reopening twice checks that the note does not grow or shift on each round:
        ' one dated line followed by an empty line.
        For reopening = 1 To 2
            chart.Button53.PerformClick()
            chart.nurse.Text = ""
            chart.Button54.PerformClick()
        Next
        Assert.Equal({chart.DateTimePicker1.Value & ": scan booked", ""}, chart.nurse.Lines)
    End Sub

    <Fact>
    Public Sub CycleNeverSavedOpensEmpty()
        Dim chart = OpenChart("Hana Record", "7006")
        Fill(chart, True)
        ' For a cycle never saved, Button54 shows one message box captioned Warning, and the
        ' values filled beforehand are cleared: unchecked, gray image, empty text.
        Assert.Equal("Warning;", Answered(Sub() chart.Button54.PerformClick()))
        Assert.False(chart.RadioButton19.Checked)
        Assert.Same(chart.gray.Image, chart.HMG7.Image)
        Assert.Equal("", chart.HMGD7.Text)
    End Sub

    ''' <summary>The chart shown with a patient's name and clinic number.</summary>
    Private Shared Function OpenChart(name As String, clinicNumber As String) As Form52
        Dim chart = App.Forms.Form52
        chart.Show()
        ' Each test passes its own name and clinic number, so records written by one test are not
        ' read back by another.
        chart.names.Text = name
        chart.CN.Text = clinicNumber
        Return chart
    End Function

    ''' <summary>
    ''' Puts a value in every store of the chart, or other values when filled is False.
    ''' </summary>
    Private Shared Sub Fill(chart As Form52, filled As Boolean)
        ' Every control that Shown reads gets a different value when filled is False, so a store
        ' that is not restored shows up as a mismatch; Label91 stays "N/A" either way.
        chart.RadioButton19.Checked = filled
        chart.HMG7.Image = If(filled, chart.red.Image, chart.gray.Image)
        chart.HMGD7.Text = If(filled, "150", "")
        chart.Label639.Text = If(filled, "18", "")
        chart.P3.Text = If(filled, "1.2", "")
        chart.E5.BackColor = If(filled, Color.LightGreen, Color.White)
        chart.Label82.Text = If(filled, "5", "N/A")
        chart.Label84.Text = If(filled, "35.5", "N/A")
        chart.Label91.Text = "N/A"
        chart.NumericUpDown130.Value = If(filled, 7, 0)
        chart.DateTimePicker2.Value = If(filled, New Date(2024, 3, 5), New Date(2024, 1, 1))
        chart.RichTextBox30.Text = If(filled, "grade A", "")
        chart.nurse.Text = If(filled, "scan booked", "none")
        chart.ComboBox2.Text = If(filled, "Positive", "")
    End Sub

    Private Shared Function Shown(chart As Form52) As String
        ' The values are joined with "|"; HMG7 is compared by reference to red.Image, and only the
        ' note's first line is included.
        Return String.Join("|", chart.RadioButton19.Checked, chart.HMG7.Image Is chart.red.Image, chart.HMGD7.Text, chart.Label639.Text,
                           chart.P3.Text, chart.E5.BackColor, chart.Label84.Text, chart.NumericUpDown130.Value,
                           chart.DateTimePicker2.Value, chart.RichTextBox30.Text, chart.nurse.Lines(0), chart.ComboBox2.Text)
    End Function

End Class
