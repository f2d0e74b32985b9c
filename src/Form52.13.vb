' Fills a rich-text cycle summary and schedules events from one form's controls. On load, a
' template is read from summary.rtf into RichTextBox27. When a settings file exists under
' IVF_general, it restores radio buttons, numeric fields and text boxes by fixed line positions.
' Button19 replaces each **placeholder** in RichTextBox27 with a field value, then saves the
' result as RTF under IVF_summary\cycleN, named by CN.Text. Button18 and Button20 capture a fixed
' screen region and paste it into the same report through the clipboard. The scheduling buttons
' copy a date, label or values into the default Form11 instance and show it.
Imports System.IO

Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads. If the settings file is absent, every restored control keeps
    ''' its designer value.
    ''' </summary>
    Private Sub Form52_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TabControl1.TabPages(6).Enabled = False
        ' summary.rtf is a relative path, so it resolves against the process's current directory,
        ' unlike the settings file, which sits under DataFolder.Root. LoadFile with only a path
        ' reads the file as RTF.
        RichTextBox27.LoadFile("summary.rtf")
        RichTextBox27.ZoomFactor = 1.0!
        ' Tab index 4 starts disabled. The RadioButton1 and RadioButton2 handlers below later
        ' switch which of tab 3 and tab 4 is enabled.
        Me.TabControl1.TabPages(4).Enabled = False
        ' customs is emptied first, so it holds no text when the settings file is missing.
        customs.Text = ""
        ' The settings file is read through the customs box and indexed by its Lines array:
        ' Lines(0) to Lines(5) are check flags, Lines(6) to Lines(79) are field values and
        ' Lines(80) to Lines(85) are captions. A file with fewer than 86 lines throws at the first
        ' missing index, after the earlier controls have already been set.
        If File.Exists(DataFolder.Root & "IVF_general\customP") Then
            customs.LoadFile(DataFolder.Root & "IVF_general\customP")
            ' Only the exact text "1" checks a button; "0", "true", an empty line or "1" with
            ' trailing spaces all uncheck it. The six flags pair in order with the six captions:
            ' RadioButton7 uses Lines(0) and Lines(80), RadioButton21 uses Lines(1) and Lines(81),
            ' and so on.
            If customs.Lines(0) = "1" Then
                Me.RadioButton7.Checked = True
            Else
                Me.RadioButton7.Checked = False
            End If
            If customs.Lines(1) = "1" Then
                Me.RadioButton21.Checked = True
            Else
                Me.RadioButton21.Checked = False
            End If
            If customs.Lines(2) = "1" Then
                Me.RadioButton23.Checked = True
            Else
                Me.RadioButton23.Checked = False
            End If
            If customs.Lines(3) = "1" Then
                Me.RadioButton22.Checked = True
            Else
                Me.RadioButton22.Checked = False
            End If
            If customs.Lines(4) = "1" Then
                Me.RadioButton25.Checked = True
            Else
                Me.RadioButton25.Checked = False
            End If
            If customs.Lines(5) = "1" Then
                Me.RadioButton24.Checked = True
            Else
                Me.RadioButton24.Checked = False
            End If
            ' The string is converted late to Decimal using the current culture. A non-numeric
            ' line throws, and a number outside the control's Minimum to Maximum range raises
            ' ArgumentOutOfRangeException. Values come in four blocks of twelve numeric lines
            ' (Lines(6)-(17), (24)-(35), (42)-(53), (60)-(71)), each followed by six text lines,
            ' so adding a control to one block shifts every later index.
            NumericUpDown1.Value = customs.Lines(6)
            NumericUpDown67.Value = customs.Lines(7)
            NumericUpDown83.Value = customs.Lines(8)
            NumericUpDown75.Value = customs.Lines(9)
            NumericUpDown99.Value = customs.Lines(10)
            NumericUpDown91.Value = customs.Lines(11)
            NumericUpDown2.Value = customs.Lines(12)
            NumericUpDown66.Value = customs.Lines(13)
            NumericUpDown82.Value = customs.Lines(14)
            NumericUpDown74.Value = customs.Lines(15)
            NumericUpDown98.Value = customs.Lines(16)
            NumericUpDown90.Value = customs.Lines(17)
            ' Each text box gets exactly one line of the file, so a stored value cannot contain a
            ' line break without shifting every later index.
            RichTextBox1.Text = customs.Lines(18)
            RichTextBox8.Text = customs.Lines(19)
            RichTextBox16.Text = customs.Lines(20)
            RichTextBox12.Text = customs.Lines(21)
            RichTextBox24.Text = customs.Lines(22)
            RichTextBox20.Text = customs.Lines(23)
            NumericUpDown46.Value = customs.Lines(24)
            NumericUpDown64.Value = customs.Lines(25)
            NumericUpDown81.Value = customs.Lines(26)
            NumericUpDown73.Value = customs.Lines(27)
            NumericUpDown97.Value = customs.Lines(28)
            NumericUpDown89.Value = customs.Lines(29)
            NumericUpDown45.Value = customs.Lines(30)
            NumericUpDown63.Value = customs.Lines(31)
            NumericUpDown80.Value = customs.Lines(32)
            NumericUpDown72.Value = customs.Lines(33)
            NumericUpDown96.Value = customs.Lines(34)
            NumericUpDown88.Value = customs.Lines(35)
            RichTextBox2.Text = customs.Lines(36)
            RichTextBox7.Text = customs.Lines(37)
            RichTextBox15.Text = customs.Lines(38)
            RichTextBox11.Text = customs.Lines(39)
            RichTextBox23.Text = customs.Lines(40)
            RichTextBox19.Text = customs.Lines(41)
            NumericUpDown52.Value = customs.Lines(42)
            NumericUpDown60.Value = customs.Lines(43)
            NumericUpDown79.Value = customs.Lines(44)
            NumericUpDown71.Value = customs.Lines(45)
            NumericUpDown95.Value = customs.Lines(46)
            NumericUpDown87.Value = customs.Lines(47)
            NumericUpDown51.Value = customs.Lines(48)
            NumericUpDown59.Value = customs.Lines(49)
            NumericUpDown78.Value = customs.Lines(50)
            NumericUpDown70.Value = customs.Lines(51)
            NumericUpDown94.Value = customs.Lines(52)
            NumericUpDown86.Value = customs.Lines(53)
            RichTextBox4.Text = customs.Lines(54)
            RichTextBox6.Text = customs.Lines(55)
            RichTextBox14.Text = customs.Lines(56)
            RichTextBox10.Text = customs.Lines(57)
            RichTextBox22.Text = customs.Lines(58)
            RichTextBox18.Text = customs.Lines(59)
            NumericUpDown48.Value = customs.Lines(60)
            NumericUpDown56.Value = customs.Lines(61)
            NumericUpDown77.Value = customs.Lines(62)
            NumericUpDown69.Value = customs.Lines(63)
            NumericUpDown93.Value = customs.Lines(64)
            NumericUpDown85.Value = customs.Lines(65)
            NumericUpDown47.Value = customs.Lines(66)
            NumericUpDown55.Value = customs.Lines(67)
            NumericUpDown76.Value = customs.Lines(68)
            NumericUpDown68.Value = customs.Lines(69)
            NumericUpDown92.Value = customs.Lines(70)
            NumericUpDown84.Value = customs.Lines(71)
            RichTextBox3.Text = customs.Lines(72)
            RichTextBox5.Text = customs.Lines(73)
            RichTextBox13.Text = customs.Lines(74)
            RichTextBox9.Text = customs.Lines(75)
            RichTextBox21.Text = customs.Lines(76)
            RichTextBox17.Text = customs.Lines(77)
            ' Lines(78) and Lines(79) are two single text values between the last block and the
            ' captions.
            RichTextBox25.Text = customs.Lines(78)
            RichTextBox26.Text = customs.Lines(79)
            ' Captions are restored after the check states. A file with different labels renames
            ' the options without changing which ones are checked.
            RadioButton7.Text = customs.Lines(80)
            RadioButton21.Text = customs.Lines(81)
            RadioButton23.Text = customs.Lines(82)
            RadioButton22.Text = customs.Lines(83)
            RadioButton25.Text = customs.Lines(84)
            RadioButton24.Text = customs.Lines(85)
        End If
    End Sub

    ''' <summary>
    ''' Appends a capture of a 1170 by 145 pixel screen area to the report, then switches to the tab
    ''' at index 10.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' AppendText leaves the caret at the end of the text. Together with the second line break
        ' below, this makes Paste add the image at the end instead of at the user's earlier cursor
        ' position.
        RichTextBox27.AppendText(ControlChars.CrLf)
        Dim s As Rectangle = Screen.PrimaryScreen.Bounds
        Dim b As New Bitmap(1170, 145, Imaging.PixelFormat.Format32bppArgb)
        Dim g As Graphics = Graphics.FromImage(b)
        ' CopyFromScreen draws the screen, starting from the primary screen's origin, into the
        ' bitmap at offset (-250, -250). Bitmap pixel (0, 0) therefore holds screen pixel (250,
        ' 250), and the 1170x145 bitmap covers screen x 250 to 1419 and y 250 to 394. The region
        ' is in absolute screen coordinates, so what it shows depends on where the form sits.
        g.CopyFromScreen(s.X, s.Y, -250, -250, s.Size, CopyPixelOperation.SourceCopy)
        g.Dispose()
        Dim previousImage = Me.PictureBox9.Image
        Me.PictureBox9.Image = b
        ' The old image is disposed only after the PictureBox points at the new one, so the
        ' control is not left showing a disposed bitmap. Without this, each click would keep
        ' another full bitmap alive until garbage collection.
        If previousImage IsNot Nothing Then previousImage.Dispose()
        ' The clipboard carries the image into the RichTextBox, and whatever the user had copied
        ' is replaced.
        Clipboard.SetImage(Me.PictureBox9.Image)
        RichTextBox27.AppendText(ControlChars.CrLf)
        RichTextBox27.Paste()
        RichTextBox27.ZoomFactor = 1.0!
        TabControl1.SelectTab(10)
    End Sub

    ''' <summary>
    ''' Fills the template in RichTextBox27 from the form's fields, then saves it. Replacement edits
    ''' the live text, so placeholders filled on one click are gone on the next. Later field edits
    ''' reach the report only after the template is reloaded in Form52_Load.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Dim counter As Integer
        Dim start As Integer
        Dim last As Integer
        ' Each block below replaces one placeholder with the value of one field. Find selects the
        ' match at or after start. IndexOf moves start one past that match before the selected
        ' text is replaced. The loop ends once start passes the last occurrence position measured
        ' before any replacement, or when no occurrence is left.
        If counter <= 1 Then
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**Name**")
            ' Each pass first sets the background of the whole document to white. The selection
            ' then covers all text until Find selects the first match.
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                ' Example: in "A **Name** B **Name**", last is 13. Find selects index 2, start
                ' becomes 3, and the match is replaced by "Ann", which moves the second match to
                ' index 8. Next, 3 <= 13, so Find selects 8, start becomes 9, and it is replaced.
                ' Finally, 9 <= 13, but Find returns -1 and Exit Do ends the pass.
                If RichTextBox27.Find("**Name**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**Name**", start) + 1
                RichTextBox27.SelectedText = names.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**CN**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**CN**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**CN**", start) + 1
                RichTextBox27.SelectedText = CN.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**AGE**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**AGE**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**AGE**", start) + 1
                RichTextBox27.SelectedText = age.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**DOB**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**DOB**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**DOB**", start) + 1
                RichTextBox27.SelectedText = DOB.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**address**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**address**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**address**", start) + 1
                RichTextBox27.SelectedText = address.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**phone**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**phone**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**phone**", start) + 1
                RichTextBox27.SelectedText = phone.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**cycle**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**cycle**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**cycle**", start) + 1
                RichTextBox27.SelectedText = cycle.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**Diagnosis**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**Diagnosis**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**Diagnosis**", start) + 1
                ' The two diagnosis fields are joined by one space, so an empty diagnosis2 leaves
                ' a trailing space in the report.
                RichTextBox27.SelectedText = diagnosis.Text & " " & diagnosis2.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**SA**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**SA**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**SA**", start) + 1
                RichTextBox27.SelectedText = SA.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**MLP**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**MLP**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**MLP**", start) + 1
                RichTextBox27.SelectedText = MLP.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**Lap**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**Lap**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**Lap**", start) + 1
                RichTextBox27.SelectedText = lap.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**HSG**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**HSG**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**HSG**", start) + 1
                RichTextBox27.SelectedText = HSG.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**OR**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**OR**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**OR**", start) + 1
                RichTextBox27.SelectedText = Reserve.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**Hyst**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**Hyst**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**Hyst**", start) + 1
                RichTextBox27.SelectedText = hyst.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**mock**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**mock**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**mock**", start) + 1
                ' mock.Text must be exactly "No" or "Yes". Any other value leaves this placeholder
                ' in place, but start has already moved past it, so the loop still advances and
                ' ends.
                If mock.Text = "No" Then
                    RichTextBox27.SelectedText = "Mock transfer was not performed."
                End If
                If mock.Text = "Yes" Then
                    ' Date parts are joined day first without zero padding: day 5 of month 3 gives
                    ' "5/3/" followed by the year. ulen and clen use their default string form,
                    ' with " cm" added.
                    RichTextBox27.SelectedText = "Mock transfer was performed on " & CType(Mdate.Value.Day, String) & "/" & CType(Mdate.Value.Month, String) & "/" & CType(Mdate.Value.Year, String) & ". " & Maccess.Text & ". Uterine orientation: " & Uorient.Text & " - Uterine length: " & ulen.Value & " cm. Cervical location: " & Corient.Text & " - Cervical length: " & clen.Value & " cm. "
                End If
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**proto**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**proto**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**proto**", start) + 1
                ' **proto** takes the caption of Label128, not an input field.
                RichTextBox27.SelectedText = Label128.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**pre**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**pre**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**pre**", start) + 1
                RichTextBox27.SelectedText = pre.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**post**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**post**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**post**", start) + 1
                RichTextBox27.SelectedText = posts.Text
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**trans**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**trans**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**trans**", start) + 1
                ' The Decimal Value is converted to text implicitly for the SelectedText
                ' assignment. The same applies to **froz** below.
                RichTextBox27.SelectedText = NumericUpDown17.Value
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**froz**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**froz**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**froz**", start) + 1
                RichTextBox27.SelectedText = NumericUpDown16.Value
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**Tdate**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**Tdate**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**Tdate**", start) + 1
                ' A zero transfer count prints "N/A", and a positive count prints the
                ' DateTimePicker3 date in the same day/month/year form. A negative value would
                ' match neither branch and leave the placeholder unreplaced.
                If NumericUpDown17.Value = 0 Then
                    RichTextBox27.SelectedText = "N/A"
                End If
                If NumericUpDown17.Value > 0 Then
                    RichTextBox27.SelectedText = DateTimePicker3.Value.Day & "/" & DateTimePicker3.Value.Month & "/" & DateTimePicker3.Value.Year
                End If
            Loop
            start = 0
            last = RichTextBox27.Text.LastIndexOf("**outc**")
            RichTextBox27.SelectAll()
            RichTextBox27.SelectionBackColor = Color.White
            Do While start <= last
                If RichTextBox27.Find("**outc**", start, RichTextBox27.TextLength, RichTextBoxFinds.MatchCase) < 0 Then Exit Do
                start = RichTextBox27.Text.IndexOf("**outc**", start) + 1
                RichTextBox27.SelectedText = ComboBox1.Text
            Loop
            counter = counter + 1
        End If
        ' cycle.Value is appended directly, so a cycle value of 2 gives IVF_summary\cycle2.
        ' CreateDirectory also creates IVF_summary if it is missing.
        Dim mycyclefolder As String = DataFolder.Root & "IVF_summary\cycle" & cycle.Value
        If Not System.IO.Directory.Exists(mycyclefolder) Then
            System.IO.Directory.CreateDirectory(mycyclefolder)
        End If
        ' Only the exact text "N/A" skips the save, and the cycle folder has already been created
        ' by then.
        If Not CN.Text = "N/A" Then
            ' The file is named by CN.Text with no extension and is overwritten on each click. The
            ' RichText stream type keeps the formatting and any pasted images.
            RichTextBox27.SaveFile(DataFolder.Root & "IVF_summary\cycle" & cycle.Value & "\" & CN.Text, RichTextBoxStreamType.RichText)
        End If
    End Sub

    ''' <summary>
    ''' Works like Button18 but with a taller area: the 1170x645 bitmap at offset (-250, -220)
    ''' covers screen x 250 to 1419 and y 220 to 864.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        RichTextBox27.AppendText(ControlChars.CrLf)
        ' Button20 and Button27 are hidden, and Refresh repaints the form at once so the capture
        ' does not show them. They are shown again only at the end, so an exception in between
        ' leaves them hidden.
        Me.Button20.Visible = False
        Me.Button27.Visible = False
        Me.Refresh()
        Dim s As Rectangle = Screen.PrimaryScreen.Bounds
        Dim b As New Bitmap(1170, 645, Imaging.PixelFormat.Format32bppArgb)
        Dim g As Graphics = Graphics.FromImage(b)
        g.CopyFromScreen(s.X, s.Y, -250, -220, s.Size, CopyPixelOperation.SourceCopy)
        g.Dispose()
        Dim previousImage = Me.PictureBox9.Image
        Me.PictureBox9.Image = b
        If previousImage IsNot Nothing Then previousImage.Dispose()
        Clipboard.SetImage(Me.PictureBox9.Image)
        RichTextBox27.AppendText(ControlChars.CrLf)
        RichTextBox27.Paste()
        RichTextBox27.ZoomFactor = 1.0!
        Me.Button20.Visible = True
        Me.Button27.Visible = True
        TabControl1.SelectTab(10)
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, and this handler does not read
    ''' Checked. Any change therefore enables tab 4 and disables tab 3. When both radio buttons
    ''' change together, whichever handler runs last decides.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Me.TabControl1.TabPages(4).Enabled = True
        Me.TabControl1.TabPages(3).Enabled = False
    End Sub

    ''' <summary>
    ''' Mirror of RadioButton2's handler: any change to RadioButton1 enables tab 3 and disables tab
    ''' 4.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Me.TabControl1.TabPages(3).Enabled = True
        Me.TabControl1.TabPages(4).Enabled = False
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button25_Click_1(sender As Object, e As EventArgs) Handles Button25.Click
        ' The date is turned into text by Visual Basic's date-to-string rules for the current
        ' culture; a value with no time part shows only the date. Each entry ends in CrLf, so
        ' nurse holds one timestamped note per line, and the input box is emptied for the next
        ' note.
        nurse.AppendText(DateTimePicker1.Value & ": " & RichTextBox29.Text & vbCrLf)
        RichTextBox29.Text = ""
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs)
        Timer2.Enabled = True
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

    End Sub

    ''' <summary>
    ''' Form11 is the default instance shared by all scheduling buttons. Fields not set here, such
    ''' as DateTimePicker1 and test2, keep whatever a previous button or the user left in them.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Form11.test.Text = "Scheduling injection"
        Form11.test.Enabled = True
        Form11.Show()
    End Sub

    ''' <summary>
    ''' Referencing Form11 creates its default instance if none exists yet, so this handler can
    ''' build Form11 before any button shows it. Form11's RadioButton2 and the local DateTimePicker6
    ''' are enabled and disabled together.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            Form11.RadioButton2.Enabled = True
            DateTimePicker6.Enabled = True
        Else
            Form11.RadioButton2.Enabled = False
            DateTimePicker6.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mdate is the same date printed in the **mock** text of the summary.
    ''' </summary>
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Form11.DateTimePicker1.Value = Mdate.Value
        Form11.test.Text = "Mock transfer"
        Form11.test.Enabled = True
        Form11.Show()
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Form11.test.Text = "Ultrasound: Folliculometry"
        Form11.test.Enabled = True
        Form11.Show()
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        Form11.test.Text = "Serum estradiol"
        Form11.test.Enabled = True
        Form11.Show()
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs)
        Form11.DateTimePicker1.Value = DateTimePicker2.Value
        Form11.test.Text = "Oocyte retrieval"
        Form11.test.Enabled = True
        Form11.Show()
    End Sub

    ''' <summary>
    ''' DateTimePicker5 and the two numeric values are copied into Form11 controls with the same
    ''' names.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Form11.DateTimePicker1.Value = DateTimePicker5.Value
        Form11.NumericUpDown102.Value = NumericUpDown102.Value
        Form11.NumericUpDown103.Value = NumericUpDown103.Value
        ' Reminder mode puts the free text in test2 and disables test. The other scheduling
        ' buttons set the text of test and enable it again.
        Form11.test.Enabled = False
        Form11.test2.Enabled = True
        Form11.test2.Text = "Reminder: " & RichTextBox31.Text
        Form11.Show()
    End Sub

    ''' <summary>
    ''' DateTimePicker3 is also the date printed for **Tdate**, so the scheduled and reported
    ''' transfer dates match as long as it is not changed between the two clicks.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Form11.DateTimePicker1.Value = DateTimePicker3.Value
        Form11.test.Text = "Embryo transfer"
        Form11.test.Enabled = True
        Form11.Show()
    End Sub

    ''' <summary>
    ''' The pregnancy test date comes from DateTimePicker4.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Form11.DateTimePicker1.Value = DateTimePicker4.Value
        Form11.test.Text = "Pregnancy test"
        Form11.test.Enabled = True
        Form11.Show()
    End Sub

    ''' <summary>
    ''' Shows Form10's default instance without blocking this form.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Form10.Show()
    End Sub
End Class
