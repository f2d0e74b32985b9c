''' <summary>
''' The infertility clinic note (Form55: template, fill, outlines, formatting, clinic number, save
''' and load, close) and the ASRM chart (Form56: marks, capture, back).
''' </summary>
Public Class NoteTests

    ''' <summary>A fresh note, opened as the program opens it.</summary>
    Private Shared Function OpenNote() As Form55
        ' Clearing the default instance makes the next read of App.Forms.Form55 give a new form,
        ' so no text or state carries over from an earlier test.
        App.Forms.Form55 = Nothing
        App.Forms.Form55.Show()
        Return App.Forms.Form55
    End Function

    <Fact>
    Public Sub ChartOpensTheNoteWithThePatient()
        ' The note is reset so that Button24 has to create it and copy the patient in.
        App.Forms.Form55 = Nothing
        Dim chart = App.Forms.Form52
        chart.names.Text = "Dana Note" : chart.age.Text = "33" : chart.CN.Text = "5010"
        chart.Show()
        chart.Button24.PerformClick()
        Dim note = App.Forms.Form55
        Assert.True(note.Visible)
        Assert.Equal({"Dana Note", "33", "5010"}, {note.names.Text, note.age.Text, note.CN.Text})
        ' A new note starts from the template, whose name line still holds the (**NAME**)
        ' placeholder.
        Assert.Contains("Name: (**NAME**)", note.RichTextBox2.Lines)
        chart.Hide()
    End Sub

    <Fact>
    Public Sub FillReplacesEveryPlaceholder()
        Dim note = OpenNote()
        note.names.Text = "Dana Note"
        note.androgen.Text = "hirsutism"
        note.Button2.PerformClick()
        Assert.Contains("Name: Dana Note", note.RichTextBox2.Lines)
        Assert.Contains("Hyperandrogenic symptoms: hirsutism", note.RichTextBox2.Lines)
        ' Neither "*" nor "%%" markers may remain after filling.
        Assert.DoesNotContain("*", note.RichTextBox2.Text)
        Assert.DoesNotContain("%%", note.RichTextBox2.Text)
    End Sub

    <Fact>
    Public Sub PlaceholderAtTheStartOrTwiceIsFilled()
        Dim note = OpenNote()
        note.RF.Text = "Bo"
        Assert.Equal("Bo", Filled(note.RichTextBox2, "**RF**", Sub() note.Button2.PerformClick()))
        Assert.Equal("Bo and Bo", Filled(note.RichTextBox2, "**RF** and **RF**", Sub() note.Button2.PerformClick()))
    End Sub

    <Theory>
    <InlineData(True, "Cycles: regular|Hormones: with|Dyspareunia: reports|Prior conception: |Family premature ovarian failure: has no|Family recurrent miscarriage: has|She reports dyspareunia; deep|Lipid profile: Not available|Hysterosalpingography: patent|Semen analysis: normal")>
    <InlineData(False, "Cycles: irregular|Hormones: without|Dyspareunia: denies|Prior conception: no|Family premature ovarian failure: has|Family recurrent miscarriage: has no|She declines dyspareunia|Lipid profile: normal|Hysterosalpingography: Not available|Semen analysis: Not available")>
    Public Sub EachCheckBoxChoosesItsWording(checked As Boolean, expected As String)
        Dim note = OpenNote()
        SetBoxes(note, checked)
        ' Every box is set to the case's value first, then the two family-history boxes are
        ' flipped, so each case checks both wordings of those lines.
        note.POF.Checked = Not checked : note.CheckBox29.Checked = Not checked
        note.ComboBox7.Text = If(checked, "yes", "no") : note.sexual2.Text = If(checked, "deep", "") : note.sexual.Text = If(checked, "no", "yes")
        ' HSG, lipid and semen are given the same text in both cases, yet the expected wording
        ' differs ("Not available" or not), so the check boxes decide whether the text is used.
        note.HSG.Text = "patent" : note.lipid.Text = "normal" : note.semens.Text = "normal"
        note.Button2.PerformClick()
        ' The expected lines are joined with "|" in the InlineData, and each one must appear as a
        ' whole line of the note.
        For Each line In expected.Split("|"c)
            Assert.Contains(line, note.RichTextBox2.Lines)
        Next
    End Sub

    ''' <summary>Checks or clears every check box on the note's pages.</summary>
    Private Shared Sub SetBoxes(parent As Control, checked As Boolean)
        ' The recursion visits every descendant, because the check boxes sit inside pages and
        ' group boxes rather than directly on the form.
        For Each c As Control In parent.Controls
            If TypeOf c Is CheckBox Then DirectCast(c, CheckBox).Checked = checked
            SetBoxes(c, checked)
        Next
    End Sub

    <Fact>
    Public Sub EmptyFieldsGetTheirStandInWording()
        Dim note = OpenNote()
        ' Filling a blank note shows the default wording for empty fields.
        note.Button2.PerformClick()
        Dim lines = note.RichTextBox2.Lines
        Assert.Contains("Abdominal examination: Not performed.", lines)
        Assert.Contains("Surgical history: None", lines)
        Assert.Contains("Contraception: using no contraception", lines)
        Assert.Contains("Office hysteroscopy: Not available", lines)
    End Sub

    <Fact>
    Public Sub OutlinesAreAppended()
        Dim note = OpenNote()
        note.Button3.PerformClick()
        note.Button4.PerformClick()
        Dim text = note.RichTextBox2.Text
        Assert.Contains("Endometrial thickness:", text)
        Assert.Contains("Impression and plan:", text)
        ' Both outlines are appended, and their "$$" and "##" markers are expected to be replaced.
        Assert.DoesNotContain("$$", text)
        Assert.DoesNotContain("##", text)
    End Sub

    <Fact>
    Public Sub FormattingStylesTheSelection()
        Dim note = OpenNote()
        Dim box = note.RichTextBox2
        ' The first ten characters are selected so each button acts on a known selection; Button14
        ' then clears all styles back to Regular.
        box.Select(0, 10)
        note.Button17.PerformClick()
        Assert.True(box.SelectionFont.Bold)
        note.Button16.PerformClick()
        Assert.True(box.SelectionFont.Italic)
        note.Button15.PerformClick()
        Assert.True(box.SelectionFont.Underline)
        note.Button14.PerformClick()
        Assert.Equal(FontStyle.Regular, box.SelectionFont.Style)
        note.font.SelectedItem = "14"
        Assert.Equal(14, box.SelectionFont.SizeInPoints)
    End Sub

    <Fact>
    Public Sub NewClinicNumberIsRandom()
        Dim note = OpenNote()
        note.Button5.PerformClick()
        Assert.InRange(CInt(note.CN.Text), 1, 1000000)
    End Sub

    <Fact>
    Public Sub SavedNoteReopensUnderItsClinicNumber()
        Dim note = OpenNote()
        note.CN.Text = "5011"
        note.RichTextBox2.Text = "Seen today"
        ' Button6 saves the note, copies its text into the chart's notes and disposes the note.
        note.Button6.PerformClick()
        Assert.True(note.IsDisposed)
        Assert.Equal("Seen today", App.Forms.Form52.notes.Text.TrimEnd())
        note = OpenNote()
        ' A new note shows the last clinic number, 5011, and Button7 loads the text saved under
        ' it.
        Assert.Equal("5011", note.CN.Text)
        note.Button7.PerformClick()
        Assert.Equal("Seen today", note.RichTextBox2.Text.TrimEnd())
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheNote()
        Dim note = OpenNote()
        note.Button13.PerformClick()
        Assert.True(note.IsDisposed)
    End Sub

    <Fact>
    Public Sub AsrmChartMarksAClickAndCapturesIt()
        Dim note = OpenNote()
        Dim asrm = App.Forms.Form56
        asrm.Show()
        ' Messages are pumped for about 300 ms so the chart is shown and painted before the click.
        For i = 1 To 10 : Application.DoEvents() : Threading.Thread.Sleep(30) : Next
        Cursor.Position = New Point(100, 100)
        ' OnMouseClick is protected, so it is invoked through reflection; the cursor and the event
        ' arguments both point at (100, 100).
        GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(asrm, {New MouseEventArgs(MouseButtons.Left, 1, 100, 100, 0)})
        Application.DoEvents()
        asrm.Button1.PerformClick()
        Dim shot = DirectCast(note.PictureBox2.Image, Bitmap)
        ' Rows 90 to 109 of column 99 are searched for a DarkTurquoise pixel, which allows for
        ' some vertical offset of the mark in the capture.
        Assert.Contains(Color.DarkTurquoise.ToArgb(), Enumerable.Range(90, 20).Select(Function(y) shot.GetPixel(99, y).ToArgb()))
        Assert.True(asrm.IsDisposed)
        Assert.True(note.Visible)
    End Sub

    <Fact>
    Public Sub AsrmChartBackReturnsToTheNote()
        Dim note = OpenNote()
        note.Hide()
        Dim asrm = App.Forms.Form56
        asrm.Show()
        ' Button2 is expected to dispose the ASRM chart and show the hidden note again.
        asrm.Button2.PerformClick()
        Assert.True(asrm.IsDisposed)
        Assert.True(note.Visible)
    End Sub

End Class
