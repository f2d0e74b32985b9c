''' <summary>
''' The chart's summary letter, its printing and captures, appointments and calendars, nurse notes,
''' the windows the chart opens, and its ending of the program.
''' </summary>
Public Class LetterTests

    ''' <summary>Shows the chart with the tab pages that hold the control.</summary>
    Private Shared Function Reveal(control As Control) As Form52
        UserActions.Reveal(control)
        ' The shared default Form52 instance is returned so callers can reach the revealed
        ' control's siblings.
        Return App.Forms.Form52
    End Function

    Private Shared Function FillLetter(clinicNumber As String, cycle As Integer) As Form52
        ' Button44 loads the letter template with its **...** placeholders, so it must run before
        ' Button19 fills them from the chart fields set below.
        Dim chart = Reveal(App.Forms.Form52.Button44)
        chart.Button44.PerformClick()
        chart.names.Text = "Ann Letter"
        chart.CN.Text = clinicNumber
        chart.cycle.Value = cycle
        chart.mock.Text = "Yes"
        chart.NumericUpDown17.Value = 2
        chart.Button19.PerformClick()
        Return chart
    End Function

    <Fact>
    Public Sub LetterIsFilledFromTheChartAndSaved()
        Dim chart = FillLetter("9101", 2)
        ' After Button19, no "**" marker may remain anywhere in the letter.
        Assert.DoesNotContain("**", chart.RichTextBox27.Text)
        Assert.Contains("Name: Ann Letter", chart.RichTextBox27.Text)
        Assert.Contains("Mock transfer was performed on", chart.RichTextBox27.Text)
        Dim saved As New RichTextBox()
        ' The letter is saved under the cycle and clinic number, e.g. cycle 2 and CN 9101 give
        ' IVF_summary/cycle2/9101; LoadFile reads it back as RTF.
        saved.LoadFile(DataFolder.Root & "IVF_summary/cycle2/9101")
        Assert.Contains("Name: Ann Letter", saved.Text)
        ' Pressing Button44 again reloads the blank template, so the placeholders come back.
        chart.Button44.PerformClick()
        Assert.Contains("Name: **Name**", chart.RichTextBox27.Text)
    End Sub

    <Fact>
    Public Sub PlaceholderAtTheStartOrTwiceIsFilled()
        Dim chart = FillLetter("N/A", 1)
        chart.names.Text = "Bo"
        ' Both a placeholder at position 0 and one that appears twice have to be replaced.
        Assert.Equal("Bo", Filled(chart.RichTextBox27, "**Name**", Sub() chart.Button19.PerformClick()))
        Assert.Equal("Bo and Bo", Filled(chart.RichTextBox27, "**Name** and **Name**", Sub() chart.Button19.PerformClick()))
    End Sub

    <Fact>
    Public Sub LetterWithoutClinicNumberIsNotSaved()
        Dim chart = FillLetter("N/A", 1)
        Assert.Contains("Clinic number: N/A", chart.RichTextBox27.Text)
        ' With "N/A" as the clinic number, no summary file is written.
        Assert.False(File.Exists(DataFolder.Root & "IVF_summary/cycle1/N/A"))
    End Sub

    <Fact>
    Public Sub PrintSendsTheSavedLetterToThePrinter()
        Dim chart = Reveal(App.Forms.Form52.Button8)
        chart.RichTextBox27.Text = "Letter to print 9"
        Answered(Sub() chart.Button8.PerformClick())
        Dim printed As String = Nothing
        ' Printing finishes outside this call, so the test polls every 250 ms for up to 15 seconds
        ' for a file to appear in the folder named by IVF_PRINTER.
        Dim waited = Diagnostics.Stopwatch.StartNew()
        Do While printed Is Nothing AndAlso waited.Elapsed.TotalSeconds < 15
            Threading.Thread.Sleep(250)
            ' The folder may not exist until the first job lands, so it is checked before it is
            ' listed.
            If Directory.Exists(Environment.GetEnvironmentVariable("IVF_PRINTER")) Then
                ' Only a *-print.rtf file that holds this letter's text counts, so output from
                ' other jobs is ignored.
                printed = Directory.GetFiles(Environment.GetEnvironmentVariable("IVF_PRINTER"), "*-print.rtf").FirstOrDefault(Function(f) File.ReadAllText(f).Contains("Letter to print 9"))
            End If
        Loop
        Assert.NotNull(printed)
        ' The printed file must match IVF_general/print.rtf, so the letter is printed from that
        ' saved copy.
        Assert.Equal(File.ReadAllText(DataFolder.Root & "IVF_general/print.rtf"), File.ReadAllText(printed))
    End Sub

    <Fact>
    Public Sub CaptureIsPastedBelowTheEmptiedReport()
        Dim chart = Reveal(App.Forms.Form52.Button15)
        chart.RichTextBox27.Text = "old report"
        chart.Button15.PerformClick()
        ' Button15 empties the report box before the capture is taken.
        Assert.Equal("", chart.RichTextBox27.Text.Trim())
        Reveal(chart.Button20).Button20.PerformClick()
        ' The capture is expected at 1170 by 645 in PictureBox9, and the chart is expected to
        ' switch to tab index 10.
        Assert.Equal(New Size(1170, 645), chart.PictureBox9.Image.Size)
        Assert.Equal(10, chart.TabControl1.SelectedIndex)
    End Sub

    Private Shared Function Schedule(button As Button, hour As Integer) As Form12
        Reveal(button)
        ' The chart button opens Form11; the hour is set there, the minutes are always 30, and
        ' Button1 confirms and leads on to the calendars in Form12.
        button.PerformClick()
        App.Forms.Form11.NumericUpDown102.Value = hour
        App.Forms.Form11.NumericUpDown103.Value = 30
        App.Forms.Form11.Button1.PerformClick()
        Return App.Forms.Form12
    End Function

    <Fact>
    Public Sub TransferTodayIsWrittenOnBothCalendars()
        App.Forms.Form52.DateTimePicker3.Value = Today
        Dim calendars = Schedule(App.Forms.Form52.Button28, 9)
        Dim line = Today.ToShortDateString() & " 09:30 Embryo transfer"
        Assert.True(calendars.Visible)
        ' The patient's calendar ends with exactly the new line, e.g. hour 9 gives "<date> 09:30
        ' Embryo transfer"; the clinic calendar only has to end with it.
        Assert.Equal(line, calendars.PaCal.Lines.Last(Function(l) l <> ""))
        Assert.EndsWith(line, calendars.Tcal.Lines.Last(Function(l) l <> ""))
        calendars.Close()
    End Sub

    <Fact>
    Public Sub EarlierAppointmentsStayOnThePatientsCalendar()
        App.Forms.Form52.CN.Text = "6101"
        App.Forms.Form52.DateTimePicker3.Value = Today
        Schedule(App.Forms.Form52.Button28, 9).Close()
        Dim calendars = Schedule(App.Forms.Form52.Button28, 10)
        ' The time is the second space-separated field of each line, and the final empty entry
        ' comes from the trailing line break; both appointments are expected to be kept in order.
        Assert.Equal({"09:30", "10:30", ""}, calendars.PaCal.Lines.Select(Function(l) If(l = "", "", l.Split(" "c)(1))))
        calendars.Close()
    End Sub

    <Fact>
    Public Sub AppointmentAfterReminderIsScheduledForItsOwnDay()
        Dim chart = Reveal(App.Forms.Form52.Button26)
        chart.RichTextBox31.Text = "call the lab"
        chart.Button26.PerformClick()
        ' After the reminder, Form11's test control is expected to be disabled.
        Assert.False(App.Forms.Form11.test.Enabled)
        chart.DateTimePicker4.Value = Today.AddDays(7)
        Dim calendars = Schedule(chart.Button29, 11)
        ' The pregnancy test takes its date from DateTimePicker4, seven days ahead, and is
        ' expected only on the patient's calendar.
        Assert.Equal(Today.AddDays(7).ToShortDateString() & " 11:30 Pregnancy test", calendars.PaCal.Lines.Last(Function(l) l <> ""))
        Assert.DoesNotContain("Pregnancy test", calendars.Tcal.Text)
        calendars.Close()
    End Sub

    <Fact>
    Public Sub NurseNoteIsAddedWithItsDate()
        Dim chart = Reveal(App.Forms.Form52.Button25)
        chart.nurse.Text = ""
        chart.RichTextBox29.Text = "Injection taught"
        chart.Button25.PerformClick()
        Assert.Equal(chart.DateTimePicker1.Value & ": Injection taught", chart.nurse.Lines(0))
        Assert.Equal("", chart.RichTextBox29.Text)
    End Sub

    <Fact>
    Public Sub ChartOpensItsOtherWindows()
        Dim chart = Reveal(App.Forms.Form52.Button52)
        ' PictureBox has no PerformClick, so the protected OnClick is invoked through reflection
        ' to raise Click.
        Dim click = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each button In {chart.Button52, chart.Button24, chart.Button2, chart.Button13, chart.Button23, chart.Button48, chart.Button49}
            ' Each control is revealed before it is clicked, because the controls sit on different
            ' tab pages.
            Reveal(button)
            button.PerformClick()
        Next
        For Each picture In {chart.PictureBox153, chart.PictureBox158, chart.PictureBox157, chart.PictureBox156, chart.PictureBox155, chart.PictureBox154}
            Reveal(picture)
            click.Invoke(picture, {EventArgs.Empty})
        Next
        Dim windows As Form() = {App.Forms.Form1, App.Forms.Form55, App.Forms.Form7, App.Forms.Form10, App.Forms.Form14, App.Forms.Form17, App.Forms.Form20,
                                 App.Forms.Form43, App.Forms.Form44, App.Forms.Form45, App.Forms.Form46, App.Forms.Form47, App.Forms.Form48}
        For Each window In windows
            ' The thirteen windows expected from the seven buttons and six pictures must all be
            ' showing; the window name labels any failure.
            Assert.True(window.Visible, window.Name)
            window.Close()
        Next
    End Sub

    <Fact>
    Public Sub ClosingTheChartEndsTheProgram()
        Reveal(App.Forms.Form52.Button51)
        App.Forms.Form10.Show()
        ' Closing the chart while another form is open is expected to leave no open forms.
        App.Forms.Form52.Close()
        Assert.Equal(0, Application.OpenForms.Count)
        Dim chart = Reveal(App.Forms.Form52.Button51)
        App.Forms.Form10.Show()
        ' Button51 is expected to end the program in the same way.
        chart.Button51.PerformClick()
        Assert.Equal(0, Application.OpenForms.Count)
        ' Application.Exit leaves a quit message that would end the next modal loop; take it here.
        Application.DoEvents()
    End Sub

End Class
