' Edits an infertility clinic note held in RichTextBox2, starting from an RTF template on load and
' pre-filling name, age and clinic number from Form52. Template buttons append placeholder tokens
' to the end of the note, then locate each token, set its font and paragraph alignment, and
' overwrite it with its visible label, so each heading arrives already formatted. Other buttons
' show reference values in message boxes, draw a random clinic number, and paste a chosen picture
' into the note through the clipboard. The CN text box is the key that saving and reloading share:
' the note is written as RTF to a file named by the clinic number inside the IVF_notes folder and
' copied back to Form52, and the same path is read when reloading, so a clinic number must be
' entered first.
Partial Public Class Form55
    Inherits System.Windows.Forms.Form

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Shows fixed reference limits for a semen analysis. Each bullet line is joined with
        ' vbNewLine and a tab follows each bullet, so the message box lays the values out as an
        ' indented list; nothing on the form is read or changed.
        MsgBox("2010 WHO criteria of normal semen analysis: " & vbNewLine & "•	Ejaculate volume: lower limit is 1.5 ml  " & vbNewLine & "•	Semen pH: lower limit is 7.2" & vbNewLine & "•	Concentration: 15 million/ml" & vbNewLine & "•	Total sperm number: 39 million/ejaculate " & vbNewLine & "•	Total motility: 40% (or 32% for progressive motility)" & vbNewLine & "•	Sperm vitality: 58% live sperms" & vbNewLine & "•	Sperm morphology: 4% normal forms" & vbNewLine & "If parameters are abnromal, it should be repeated after 3 months. If abnormalities are severe, it should be repeated immediately.")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        On Error GoTo 1

        ' This reads the note Button6 saved under the clinic number. Because of On Error GoTo 1,
        ' a missing or non-RTF file jumps to the label and the box keeps what it had.
        RichTextBox2.LoadFile(DataFolder.Root & "IVF_notes\" & CN.Text)
1:

    End Sub

    Private Sub TabPage5_Click(sender As Object, e As EventArgs) Handles TabPage5.Click

    End Sub



    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Shows a fixed note on luteal progesterone thresholds; like Button9, it reads no form
        ' data.
        MsgBox("Mid-luteal progesterone levels should be > 10 ng/mL to indicate ovulation. Progesterone is also often used to assess ovulation after induction of ovulation. In clomiphene innduction cycles, mid-luteal progesterone levels should be > 15 ng/mL")
    End Sub

    ''' <summary>
    ''' Builds an ultrasound report skeleton at the end of the note. Each section follows the same
    ''' steps: append a token on a new line, record where it lies with LastIndexOf, select it with
    ''' Find, then set the selection's font and alignment and overwrite it with the label. The label
    ''' replaces a selection that already carries the new font, so the heading text takes that
    ''' formatting while earlier text keeps its own font.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim counter As Integer
        counter = 0
        ' A token is appended rather than the label itself so that the newly added run can be
        ' found and selected exactly; the dollar delimiters make a match with ordinary typed text
        ' unlikely.
        RichTextBox2.AppendText(Environment.NewLine & "$$Ultrasound report$$")
        Dim lastIndex As Integer = RichTextBox2.Text.LastIndexOf("$$Ultrasound report$$")
        ' Selecting everything and setting a white background recolours the whole note, not only
        ' the new section, and this repeats before every section.
        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        ' counter is never reset between sections, so each search starts just past the previous
        ' label and earlier parts of the note are not rescanned. Usually the loop runs once: a token
        ' found at index 120 moves counter to 121, which is past lastIndex and ends the loop.
        While (counter < lastIndex)
            ' Find starts at counter, which lies at or before the new token, and selects the first
            ' case-sensitive match, so the font and alignment set below land on the token and not
            ' on anything typed earlier.
            RichTextBox2.Find("$$Ultrasound report$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$Ultrasound report$$", counter) + 1
            ' Alignment applies to the whole paragraph holding the selection, so only the title's
            ' own line is centred.
            RichTextBox2.SelectionFont = New Font("Century Gothic", 12, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Center
            ' Writing SelectedText replaces the token with the label, so the note gets shorter.
            ' lastIndex was read before the replacement and is not refreshed inside the loop.
            RichTextBox2.SelectedText = "Ultrasound report"
        End While
        RichTextBox2.AppendText(Environment.NewLine & "$$USDATE$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$USDATE$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        ' The same steps repeat for the date line. Its token was appended after the previous
        ' label, so lastIndex is beyond counter and the loop runs at least once.
        While (counter < lastIndex)
            RichTextBox2.Find("$$USDATE$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$USDATE$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "Date:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & "$$INDICATION$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$INDICATION$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$INDICATION$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$INDICATION$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "Indication:"
        End While
        ' A doubled line break leaves an empty line before the UTERUS block. The same is done
        ' before the right ovary, left ovary, pelvis and conclusion blocks to separate the groups.
        RichTextBox2.AppendText(Environment.NewLine & Environment.NewLine & "$$UTERUS$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$UTERUS$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$UTERUS$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$UTERUS$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "UTERUS"
        End While
        RichTextBox2.AppendText(Environment.NewLine & "$$SIZE$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$SIZE$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$SIZE$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$SIZE$$", counter) + 1

            ' Sub-fields use plain 10-point text indented with three spaces, while the group
            ' headings above them are bold, so the report reads as headings with indented entries.
            RichTextBox2.SelectionFont = New Font("Century Gothic", 10)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "   Uterine size:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & "$$POSITION$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$POSITION$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$POSITION$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$POSITION$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "   Uterine position:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & "$$PATHOLOGY$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$PATHOLOGY$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$PATHOLOGY$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$PATHOLOGY$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "   Uterine pathology:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & "$$ET$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$ET$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$ET$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$ET$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "   Endometrial thickness:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & "$$CX$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$CX$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$CX$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$CX$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "   Cervix:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & Environment.NewLine & "$$ROV$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$ROV$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$ROV$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$ROV$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "RIGHT OVARY"
        End While
        ' The right and left ovary blocks use different tokens but write the same visible labels,
        ' so only their bold headers tell them apart in the finished note.
        RichTextBox2.AppendText(Environment.NewLine & "$$R Ovarian size$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$R Ovarian size$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$R Ovarian size$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$R Ovarian size$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "   Ovarian size:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & "$$R Ovarian pathology$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$R Ovarian pathology$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$R Ovarian pathology$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$R Ovarian pathology$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "   Ovarian pathology:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & Environment.NewLine & "$$LOV$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$LOV$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$LOV$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$LOV$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "LEFT OVARY"
        End While
        RichTextBox2.AppendText(Environment.NewLine & "$$L Ovarian size$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$L Ovarian size$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$L Ovarian size$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$L Ovarian size$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "   Ovarian size:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & "$$L Ovarian pathology$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$L Ovarian pathology$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$L Ovarian pathology$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$L Ovarian pathology$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "   Ovarian pathology:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & Environment.NewLine & "$$PELVIS$$")

        lastIndex = RichTextBox2.Text.LastIndexOf("$$PELVIS$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$PELVIS$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$PELVIS$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "PELVIS"
        End While
        ' This token is replaced by a single plain space. That leaves a regular 10-point entry
        ' line under the bold PELVIS heading, so text typed there follows the plain font.
        RichTextBox2.AppendText(Environment.NewLine & "$$PPP$$")

        lastIndex = RichTextBox2.Text.LastIndexOf("$$PPP$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$PPP$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$PPP$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = " "
        End While
        RichTextBox2.AppendText(Environment.NewLine & Environment.NewLine & "$$CONC$$")
        lastIndex = RichTextBox2.Text.LastIndexOf("$$CONC$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$CONC$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$CONC$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "CONCLUSION"
        End While
        ' The conclusion gets the same single-space entry line. The method ends after it without
        ' appending another line break, whereas the follow-up template closes with two.
        RichTextBox2.AppendText(Environment.NewLine & "$$PPP2$$")

        lastIndex = RichTextBox2.Text.LastIndexOf("$$PPP2$$")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("$$PPP2$$", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("$$PPP2$$", counter) + 1

            RichTextBox2.SelectionFont = New Font("Century Gothic", 10)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = " "
        End While
    End Sub

    ''' <summary>
    ''' Builds a follow-up visit skeleton with these sizes: an 11-point bold centred title, 9-point
    ''' bold section headings, 8-point bold examination sub-headings indented with four spaces, and
    ''' a regular 9-point centred paragraph of wording.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim counter As Integer
        counter = 0
        ' This uses the same append, find and replace steps as the ultrasound template, with ##
        ' delimiters, and counter carries across sections here too.
        RichTextBox2.AppendText(Environment.NewLine & "##Follow-up visit##")
        Dim lastIndex = RichTextBox2.Text.LastIndexOf("##Follow-up visit##")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("##Follow-up visit##", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("##Follow-up visit##", counter) + 1
            RichTextBox2.SelectionFont = New Font("Century Gothic", 11, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Center
            RichTextBox2.SelectedText = "Follow-up visit"
        End While
        RichTextBox2.AppendText(Environment.NewLine & "##Cause of visit:##")
        lastIndex = RichTextBox2.Text.LastIndexOf("##Cause of visit:##")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("##Cause of visit:##", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("##Cause of visit:##", counter) + 1
            RichTextBox2.SelectionFont = New Font("Century Gothic", 9, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "Cause of visit:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & "##Date:##")
        lastIndex = RichTextBox2.Text.LastIndexOf("##Date:##")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("##Date:##", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("##Date:##", counter) + 1
            RichTextBox2.SelectionFont = New Font("Century Gothic", 9, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "Date:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & Environment.NewLine & "##History of present illness##")
        lastIndex = RichTextBox2.Text.LastIndexOf("##History of present illness##")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("##History of present illness##", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("##History of present illness##", counter) + 1
            RichTextBox2.SelectionFont = New Font("Century Gothic", 9, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "History of present illness:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & "##History of present illness2##")
        lastIndex = RichTextBox2.Text.LastIndexOf("##History of present illness2##")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("##History of present illness2##", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("##History of present illness2##", counter) + 1
            RichTextBox2.SelectionFont = New Font("Century Gothic", 9)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Center
            ' The words in parentheses stay as literal text; nothing in this class substitutes
            ' them.
            RichTextBox2.SelectedText = "Ms. (Name) is returning for a follow-up visit regarding her (COMPLAINT). Since her last visit, the patient has reported (UPDATES)"
        End While
        RichTextBox2.AppendText(Environment.NewLine & Environment.NewLine & "##Examination##")
        lastIndex = RichTextBox2.Text.LastIndexOf("##Examination##")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("##Examination##", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("##Examination##", counter) + 1
            RichTextBox2.SelectionFont = New Font("Century Gothic", 9, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "Examination"
        End While
        RichTextBox2.AppendText(Environment.NewLine & Environment.NewLine & "##General examination##")
        lastIndex = RichTextBox2.Text.LastIndexOf("##General examination##")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("##General examination##", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("##General examination##", counter) + 1
            RichTextBox2.SelectionFont = New Font("Century Gothic", 8, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "    General examination:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & Environment.NewLine & "##Abdominal examination##")
        lastIndex = RichTextBox2.Text.LastIndexOf("##Abdominal examination##")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("##Abdominal examination##", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("##Abdominal examination##", counter) + 1
            RichTextBox2.SelectionFont = New Font("Century Gothic", 8, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "    Abdominal examination:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & Environment.NewLine & "##Pelvic examination##")
        lastIndex = RichTextBox2.Text.LastIndexOf("##Pelvic examination##")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("##Pelvic examination##", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("##Pelvic examination##", counter) + 1
            RichTextBox2.SelectionFont = New Font("Century Gothic", 8, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "    Pelvic examination:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & Environment.NewLine & "##Investigation##")
        lastIndex = RichTextBox2.Text.LastIndexOf("##Investigation##")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("##Investigation##", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("##Investigation##", counter) + 1
            RichTextBox2.SelectionFont = New Font("Century Gothic", 9, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "Investigations:"
        End While
        RichTextBox2.AppendText(Environment.NewLine & Environment.NewLine & "##Impression and plan##")
        lastIndex = RichTextBox2.Text.LastIndexOf("##Impression and plan##")

        RichTextBox2.SelectAll()

        RichTextBox2.SelectionBackColor = Color.White
        While (counter < lastIndex)
            RichTextBox2.Find("##Impression and plan##", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            counter = RichTextBox2.Text.IndexOf("##Impression and plan##", counter) + 1
            RichTextBox2.SelectionFont = New Font("Century Gothic", 9, FontStyle.Bold)
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Left
            RichTextBox2.SelectedText = "Impression and plan:"
        End While
        ' Two closing line breaks leave empty lines after the Impression and plan heading to hold
        ' its entry.
        RichTextBox2.AppendText(Environment.NewLine & Environment.NewLine)
    End Sub

    ''' <summary>
    ''' Draws a new clinic number between 1 and 1000000. Rnd returns a value in [0, 1), so 1000000 *
    ''' Rnd() + 1 lies in [1, 1000001) and Int truncates it. For example, Rnd giving 0.4567891
    ''' yields 456790.1, which becomes 456790.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim x As Integer
        Dim ran As Integer
        x = Int(1000000 * Rnd() + 1)
        CN.Clear()
        ' Randomize seeds the generator from the system timer, so the draw on the next line
        ' differs between program runs.
        Randomize()
        ran = Int(1000000 * Rnd() + 1)
        ' The Integer is converted to text on assignment without zero padding, so clinic numbers,
        ' and the file names built from them, vary in length.
        CN.Text = ran
        x = CN.Text

    End Sub

    ''' <summary>
    ''' Saves the note under the clinic number and hands it back to Form52. With an empty CN, only
    ''' the warning appears and the form stays open; otherwise the form closes after saving.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Dim dir2 As String = DataFolder.Root & "IVF_notes\"

        ' SaveFile below does not create folders, so the IVF_notes folder is made first when it is
        ' absent.
        If Not System.IO.Directory.Exists(dir2) Then
            System.IO.Directory.CreateDirectory(dir2)
        End If

        ' The two tests are exact opposites, so exactly one of them runs; the warning branch
        ' neither saves nor closes.
        If CN.Text = "" Then
            MsgBox("There is no clinic number provided. Please enter clinic number and then save. If the patient is new to the clinic, please click the blue button beside (clinic number) to generate a new number", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "Clinic number")
        End If
        If Not CN.Text = "" Then

            ' Form52 is used through its default instance, so the clinic number and note go to the
            ' same Form52 that Form55_Load read from.
            Form52.CN.Text = CN.Text
            ' The file name is the bare clinic number with no extension. Button7 and Form52.notes
            ' read this same path, and SaveFile replaces any file already stored there.
            RichTextBox2.SaveFile(DataFolder.Root & "IVF_notes\" & CN.Text, RichTextBoxStreamType.RichText)
            ' Form52's note box is refilled from the file just written, so it shows exactly what
            ' was saved.
            Form52.notes.LoadFile(DataFolder.Root & "IVF_notes\" & CN.Text)


            ' The close is reached only after both the save and the reload succeed; an exception
            ' from either stops the handler before this line because it has no error trap.
            Me.Close()
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        ' Show opens Form56 without blocking, so this form stays usable while Form56 is visible.
        Form56.Show()

    End Sub


    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs only after the user confirms a file in OpenFileDialog2, which Button12 opens. The image
    ''' is loaded into PictureBox2, blank lines are appended to the note, and the image is then
    ''' pasted into the note through the clipboard.
    ''' </summary>
    Private Sub OpenFileDialog2_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk

        ' A file that cannot be loaded as an image jumps straight to the label before any line
        ' breaks are added. A failure after that point leaves the appended line breaks in the
        ' note.
        On Error GoTo 1
        PictureBox2.Load(OpenFileDialog2.FileName)
        ' Seventeen line breaks are appended before the picture, separating it from the text
        ' above.
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        RichTextBox2.AppendText(Environment.NewLine)
        ' The picture reaches the note through the system clipboard, so whatever the user had
        ' copied before is replaced by this image.
        Clipboard.SetImage(PictureBox2.Image)
        ' Paste inserts the clipboard picture at the box's current selection.
        RichTextBox2.Paste()
1:
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        ' The dialog result is not read here: a confirmed file is handled by the FileOk event, and
        ' cancelling does nothing.
        OpenFileDialog2.ShowDialog()

    End Sub

    ''' <summary>
    ''' Fills the note with the template and copies the patient details from Form52.
    ''' </summary>
    Private Sub Form55_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The relative path resolves against the process working directory. This call has no error
        ' trap, so a missing or unreadable template raises during load.
        RichTextBox2.LoadFile("infertility.rtf")

        ' "N/A" on Form52 marks a field with no value. Such fields are skipped, and this form's
        ' own boxes keep their current text.
        If Not Form52.names.Text = "N/A" Then
            names.Text = Form52.names.Text
        End If
        If Not Form52.age.Text = "N/A" Then
            age.Text = Form52.age.Text
        End If
        If Not Form52.CN.Text = "N/A" Then
            CN.Text = Form52.CN.Text
        End If

    End Sub

    Private Sub Form55_Closed(sender As Object, e As EventArgs)

    End Sub

    Private Sub RichTextBox2_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Mirrors the selection's font size and family into TextBox2 and TextBox3;
    ''' font_SelectedIndexChanged later reads the family back from TextBox3.
    ''' </summary>
    Private Sub RichTextBox2_SelectionChanged(sender As Object, e As EventArgs) Handles RichTextBox2.SelectionChanged

        ' SelectionFont is Nothing when the selection spans more than one font, and reading Size
        ' then raises. The jump to the label leaves both text boxes showing their previous values.
        On Error GoTo 1
        ' The Single size becomes text on assignment, for example 10 or 10.5.
        TextBox2.Text = RichTextBox2.SelectionFont.Size
        TextBox3.Text = RichTextBox2.SelectionFont.Name
1:
    End Sub

    ''' <summary>
    ''' Applies the size picked in the font list to the selection and keeps the family shown in
    ''' TextBox3.
    ''' </summary>
    Private Sub font_SelectedIndexChanged(sender As Object, e As EventArgs) Handles font.SelectedIndexChanged

        ' font.Text is converted to Single for the size, so a non-numeric entry raises here. The
        ' two-argument Font constructor uses a regular style, so changing the size also clears
        ' bold or italic on the selection.
        RichTextBox2.SelectionFont = New Font(TextBox3.Text, font.Text)

    End Sub
End Class
