Partial Public Class Form55
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the consultation note in RichTextBox2 in place. Each placeholder is a fixed literal
    ''' that must match the template exactly, including case, spacing and spelling. Matched text is
    ''' replaced by a form field or by wording chosen from a checkbox. Once a placeholder is
    ''' replaced it is gone, so clicking again changes nothing unless the template text is loaded
    ''' again. Placeholders are handled in the fixed order below. Text inserted for one placeholder
    ''' is scanned by every later placeholder and by later passes, so a field whose text contains a
    ''' placeholder string also has that part replaced.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' runs is local to the click, so each press of Button2 starts three new passes over
        ' whatever RichTextBox2 holds at that moment. No count or state from earlier clicks is
        ' kept, apart from the edited text itself.
        Dim runs = 0
        ' runs takes the values 0, 1 and 2, so the whole list is scanned three times. Each pass
        ' can reach placeholders the previous pass skipped because counter had already moved past
        ' them. A placeholder still skipped after the third pass stays in the note as literal
        ' text.
        While runs <= 2

            ' counter is reset to 0 only at the start of each pass, not between placeholders. Each
            ' placeholder search therefore starts where the previous one stopped. For example, if
            ' "**RF**" was replaced at 500, counter is 501. A "**date**" at 100 is then not
            ' reached in this pass, even when another "**date**" at 600 is. It is picked up on the
            ' next pass, when counter starts at 0 again.
            Dim counter As Integer = 0
            ' LastIndexOf gives -1 when the placeholder is absent, so the loop below does not run
            ' for that placeholder. lastIndex is measured once, before any replacement, and is not
            ' updated as the text grows or shrinks. The same pattern repeats for every placeholder
            ' below.
            Dim lastIndex As Integer = RichTextBox2.Text.LastIndexOf("**RF**")

            ' SelectAll leaves the whole document selected. Find must therefore succeed before
            ' SelectedText is assigned, or the whole text would be replaced. Every placeholder
            ' block below repeats this step.
            RichTextBox2.SelectAll()
            ' Resets the background of the whole text to white before each placeholder is
            ' searched.
            RichTextBox2.SelectionBackColor = Color.White

            ' Example with a replacement longer than the placeholder: "**RF**" at 10 and 100, and
            ' RF.Text 20 characters long. lastIndex is 100. The first round finds 10, sets counter
            ' to 11 and replaces, which moves the second match to 114. The second round (11 <=
            ' 100) searches from 11, finds 114, sets counter to 115 and replaces. Then 115 <= 100
            ' fails and the loop ends. The condition tests counter against the old position, while
            ' the search from counter is what reaches the shifted match.
            While counter <= lastIndex
                ' Find selects the next match at or after counter, and that selection is what the
                ' assignment below replaces. MatchCase makes the search case-sensitive.
                RichTextBox2.Find("**RF**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                ' IndexOf runs before the replacement, so it returns the start of the same match
                ' Find selected. Adding 1 moves the next search past that match's first character.
                ' For example, a match at 120 gives counter 121.
                counter = RichTextBox2.Text.IndexOf("**RF**", counter) + 1
                ' A failed search gives counter 0. No match remains, so the loop ends here.
                If counter = 0 Then Exit While
                ' Assigning SelectedText replaces the selected placeholder and leaves a
                ' zero-length selection just after the inserted text. A second assignment in the
                ' same iteration inserts at that caret instead of replacing anything.
                RichTextBox2.SelectedText = RF.Text
            End While
            '********************************************************************************************************************************
            lastIndex = RichTextBox2.Text.LastIndexOf("**date**")

            ' From here on, counter holds whatever the previous block left. That is the last match
            ' position plus 1 when that loop ended on its lastIndex test, 0 when it ended on a
            ' failed search, or its earlier value when the loop body never ran. Only in the 0 case
            ' does this search start from the top of the text.
            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            ' On the second and third passes, a placeholder replaced on the first pass is normally
            ' gone, so lastIndex is -1. The condition is then false, because counter starts at 0
            ' and is only ever set to an IndexOf result plus 1, so it is never negative.
            While counter <= lastIndex
                ' TextLength is read again on every round. The end of the search range therefore
                ' follows the text as it grows or shrinks through the replacements already made in
                ' this click.
                RichTextBox2.Find("**date**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**date**", counter) + 1
                If counter = 0 Then Exit While
                ' DateTimePicker1.Value is a Date converted implicitly to String. The text follows
                ' the current culture's date format and includes the time of day unless the time
                ' is exactly midnight.
                RichTextBox2.SelectedText = DateTimePicker1.Value
            End While
            '********************************************************************************************************************************
            lastIndex = RichTextBox2.Text.LastIndexOf("(**NAME**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**NAME**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**NAME**)", counter) + 1
                If counter = 0 Then Exit While
                ' Example with a replacement shorter than the placeholder: "(**NAME**)" at 40 and
                ' 200, and names.Text empty. lastIndex is 200. The first round finds 40, sets
                ' counter to 41 and deletes, which moves the second match to 190. The second round
                ' finds 190, sets counter to 191 and deletes. Because 191 <= 200, a third round
                ' runs, both searches fail, counter becomes 0, and the Exit While leaves before
                ' any assignment. The AGE search then starts from position 0.
                RichTextBox2.SelectedText = names.Text
            End While
            '********************************************************************************************************************************
            lastIndex = RichTextBox2.Text.LastIndexOf("(**AGE**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**AGE**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**AGE**)", counter) + 1
                If counter = 0 Then Exit While
                ' Assigning an empty string to SelectedText deletes the selected placeholder. So
                ' this block, and every other block that assigns a field directly, removes its
                ' placeholder when the field is blank.
                RichTextBox2.SelectedText = age.Text
            End While

            '********************************************************************************************************************************

            lastIndex = RichTextBox2.Text.LastIndexOf("(**G**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**G**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**G**)", counter) + 1
                If counter = 0 Then Exit While
                RichTextBox2.SelectedText = Gs.Text
            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**P**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            ' The literal needs "**)" straight after the P. "(**P/C**)", which PP and CC fill
            ' further down, is therefore not matched here and is left for its own block.
            While counter <= lastIndex
                RichTextBox2.Find("(**P**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**P**)", counter) + 1
                If counter = 0 Then Exit While
                RichTextBox2.SelectedText = Ps.Text
            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**COMPLAINT**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**COMPLAINT**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**COMPLAINT**)", counter) + 1
                If counter = 0 Then Exit While
                RichTextBox2.SelectedText = complaint.Text
            End While


            ' This literal uses percent signs instead of asterisks. None of the asterisk literals,
            ' including the bare "**...**" ones near the end, can match inside it, and
            ' Duration.Text is used only here.
            lastIndex = RichTextBox2.Text.LastIndexOf("(%%DURATION%%)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(%%DURATION%%)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(%%DURATION%%)", counter) + 1
                If counter = 0 Then Exit While


                RichTextBox2.SelectedText = Duration.Text

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**HPI**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**HPI**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**HPI**)", counter) + 1
                If counter = 0 Then Exit While
                ' An empty HPI removes the placeholder. Exactly one of the two Ifs runs.
                If HPI.Text = "" Then
                    RichTextBox2.SelectedText = ""
                End If
                ' Together the two Ifs give the same result as assigning HPI.Text directly,
                ' because an empty assignment also deletes the selection. The same holds for every
                ' later block that pairs a = "" test with a <> "" test and writes "" in the empty
                ' case.
                If HPI.Text <> "" Then
                    RichTextBox2.SelectedText = HPI.Text
                End If
            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**REGULAR/IRREGULAR**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**REGULAR/IRREGULAR**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**REGULAR/IRREGULAR**)", counter) + 1
                If counter = 0 Then Exit While

                ' An unchecked CheckBox32 yields "irregular". There is no wording for an unknown
                ' regularity.
                If CheckBox32.Checked = True Then
                    ' Checked is a Boolean, so exactly one of the two Ifs writes a word. Nothing
                    ' in the handler changes CheckBox32, so every match in every pass gets the
                    ' same word.
                    RichTextBox2.SelectedText = "regular"
                End If

                If CheckBox32.Checked = False Then
                    RichTextBox2.SelectedText = "irregular"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**PERIOD DURATION**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**PERIOD DURATION**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**PERIOD DURATION**)", counter) + 1
                If counter = 0 Then Exit While

                ' Period.Text fills only "(**PERIOD DURATION**)". This is a separate literal from
                ' the three duration placeholders that Duration, Durations and contraception2
                ' fill.
                RichTextBox2.SelectedText = Period.Text

            End While


            lastIndex = RichTextBox2.Text.LastIndexOf("(**CYCLE FREUQENCY**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**CYCLE FREUQENCY**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**CYCLE FREUQENCY**)", counter) + 1
                If counter = 0 Then Exit While

                RichTextBox2.SelectedText = cycle.Text

            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(**WITH/WITHOUT**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**WITH/WITHOUT**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**WITH/WITHOUT**)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox18 is read only in this block. Checked writes "with" and unchecked
                ' writes "without", and every match in the click gets the same word.
                If CheckBox18.Checked = True Then
                    RichTextBox2.SelectedText = "with"
                End If

                If CheckBox18.Checked = False Then
                    RichTextBox2.SelectedText = "without"
                End If


            End While


            lastIndex = RichTextBox2.Text.LastIndexOf("(*3*HISTORY/NO HISTORY*3*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*3*HISTORY/NO HISTORY*3*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*3*HISTORY/NO HISTORY*3*)", counter) + 1
                If counter = 0 Then Exit While

                ' This is the same CheckBox27 that removes the site, character and duration of
                ' pain below. Unchecked writes "no history" here, and the pain details drop out in
                ' the same click, so the two stay consistent.
                If CheckBox27.Checked = True Then
                    RichTextBox2.SelectedText = "history"
                End If

                If CheckBox27.Checked = False Then
                    RichTextBox2.SelectedText = "no history"
                End If


            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**SITE OF PAIN**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**SITE OF PAIN**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**SITE OF PAIN**)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox27 gates this field, the character of pain and the pain duration. When
                ' it is unchecked, all three placeholders are removed whatever their fields
                ' contain.
                If CheckBox27.Checked = True Then
                    ' With CheckBox27 checked, the two inner Ifs insert site.Text when it has text
                    ' and delete the placeholder when it is blank. This is the same as assigning
                    ' site.Text directly. The character and pain-duration blocks below use the
                    ' same nesting.
                    If site.Text <> "" Then
                        RichTextBox2.SelectedText = site.Text
                    End If
                    If site.Text = "" Then
                        RichTextBox2.SelectedText = ""
                    End If
                End If

                If CheckBox27.Checked = False Then
                    RichTextBox2.SelectedText = ""

                End If


            End While

            ' The whole placeholder is replaced, including the words " in nature" inside it. Only
            ' [type].Text is inserted.
            lastIndex = RichTextBox2.Text.LastIndexOf("(**CHARACTER OF PAIN** in nature**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**CHARACTER OF PAIN** in nature**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**CHARACTER OF PAIN** in nature**)", counter) + 1
                If counter = 0 Then Exit While

                If CheckBox27.Checked = True Then
                    If [type].Text <> "" Then
                        RichTextBox2.SelectedText = [type].Text
                    End If
                    If [type].Text = "" Then
                        RichTextBox2.SelectedText = ""
                    End If
                End If

                If CheckBox27.Checked = False Then
                    RichTextBox2.SelectedText = ""

                End If


            End While
            ' The whole placeholder is replaced, including " for", by Durations.Text alone. This
            ' is a different field from Duration, which fills "(%%DURATION%%)", and from
            ' contraception2, which fills "(*43*DURATION*43*)".
            lastIndex = RichTextBox2.Text.LastIndexOf("(** for (**DURATION**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                ' The literal opens with two "(**" and closes with a single "**)". The template
                ' must contain exactly this sequence, or Durations.Text is never inserted.
                RichTextBox2.Find("(** for (**DURATION**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(** for (**DURATION**)", counter) + 1
                If counter = 0 Then Exit While

                If CheckBox27.Checked = True Then
                    If Durations.Text <> "" Then
                        RichTextBox2.SelectedText = Durations.Text
                    End If
                    If Durations.Text = "" Then
                        RichTextBox2.SelectedText = ""
                    End If
                End If

                If CheckBox27.Checked = False Then
                    RichTextBox2.SelectedText = ""

                End If


            End While


            lastIndex = RichTextBox2.Text.LastIndexOf("(*1*REPORTS/DENIES*1*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*1*REPORTS/DENIES*1*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*1*REPORTS/DENIES*1*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox12 is read here and in the "(**SUPERFICIAL/DEEP**)" block just below.
                ' Unchecked, the note says "denies" while the dysp text is dropped, so the two
                ' placeholders stay in step.
                If CheckBox12.Checked = True Then
                    RichTextBox2.SelectedText = "reports"
                End If

                If CheckBox12.Checked = False Then
                    RichTextBox2.SelectedText = "denies"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**SUPERFICIAL/DEEP**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**SUPERFICIAL/DEEP**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**SUPERFICIAL/DEEP**)", counter) + 1
                If counter = 0 Then Exit While


                ' CheckBox12 gates this field as well as choosing "reports"/"denies" for
                ' (*1*REPORTS/DENIES*1*). When it is unchecked, dysp.Text is not used.
                If CheckBox12.Checked = True Then
                    If dysp.Text <> "" Then

                        RichTextBox2.SelectedText = dysp.Text

                    End If

                    If dysp.Text = "" Then

                        RichTextBox2.SelectedText = ""

                    End If
                End If

                If CheckBox12.Checked = False Then

                    RichTextBox2.SelectedText = ""

                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*2*REPORTS/DENIES*2*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*2*REPORTS/DENIES*2*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*2*REPORTS/DENIES*2*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox13 is read only in this block. It decides between "reports" and "denies"
                ' for the second of the numbered REPORTS/DENIES placeholders.
                If CheckBox13.Checked = True Then
                    RichTextBox2.SelectedText = "reports"
                End If

                If CheckBox13.Checked = False Then
                    RichTextBox2.SelectedText = "denies"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*3*REPORTS/DENIES*3*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*3*REPORTS/DENIES*3*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*3*REPORTS/DENIES*3*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox33 is read only here. Each numbered REPORTS/DENIES literal has its own
                ' checkbox, so the three can read differently in the same note.
                If CheckBox33.Checked = True Then
                    RichTextBox2.SelectedText = "reports"
                End If

                If CheckBox33.Checked = False Then
                    RichTextBox2.SelectedText = "denies"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**OR VISUAL SYMPTOMS**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**OR VISUAL SYMPTOMS**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**OR VISUAL SYMPTOMS**)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox34 also chooses "has"/"has no" for (*4*HAS/HAS NO *4*). The two
                ' placeholders always agree.
                If CheckBox34.Checked = True Then
                    ' This wording, like every fixed wording the handler writes (not counting
                    ' field text appended to some of them), is plain text with no asterisks or
                    ' percent signs. So no later block can match inside it.
                    RichTextBox2.SelectedText = "and she reports visual symptoms"
                End If

                If CheckBox34.Checked = False Then
                    RichTextBox2.SelectedText = "and she denies visual symptoms"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*4*HAS/HAS NO *4*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                ' This literal has a space before the closing "*4*", while "(*6*HAS/HAS NO*6*)"
                ' and the other numbered HAS/HAS NO literals do not. Each must appear in the
                ' template with exactly its own spacing.
                RichTextBox2.Find("(*4*HAS/HAS NO *4*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*4*HAS/HAS NO *4*)", counter) + 1
                If counter = 0 Then Exit While

                If CheckBox34.Checked = True Then
                    RichTextBox2.SelectedText = "has"
                End If

                If CheckBox34.Checked = False Then
                    RichTextBox2.SelectedText = "has no"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**HYPERANDROGENIC SYMPTOMS**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**HYPERANDROGENIC SYMPTOMS**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**HYPERANDROGENIC SYMPTOMS**)", counter) + 1
                If counter = 0 Then Exit While

                ' A non-empty value is prefixed with ": ". For example, "hirsutism" gives ":
                ' hirsutism". An empty field removes the placeholder.
                If androgen.Text <> "" Then
                    RichTextBox2.SelectedText = ": " + androgen.Text
                End If
                If androgen.Text = "" Then
                    RichTextBox2.SelectedText = ""
                End If
            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*5*REPORTED/DECLINED*5*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*5*REPORTED/DECLINED*5*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*5*REPORTED/DECLINED*5*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox35 is read only here. Checked writes "reports" and unchecked writes
                ' "declines", present-tense words that differ from the two words in the literal.
                If CheckBox35.Checked = True Then
                    RichTextBox2.SelectedText = "reports"
                End If

                If CheckBox35.Checked = False Then
                    RichTextBox2.SelectedText = "declines"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*6*HAS/HAS NO*6*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*6*HAS/HAS NO*6*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*6*HAS/HAS NO*6*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox37 is read only here. Checked writes "has" and unchecked writes "has
                ' no", the same mapping used by the numbered HAS/HAS NO blocks *17*, *23*, *25*
                ' and *26*.
                If CheckBox37.Checked = True Then
                    RichTextBox2.SelectedText = "has"
                End If

                If CheckBox37.Checked = False Then
                    RichTextBox2.SelectedText = "has no"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*7*SURGERY*7*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*7*SURGERY*7*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*7*SURGERY*7*)", counter) + 1
                If counter = 0 Then Exit While

                ' An empty surgeries field removes the placeholder.
                If surgeries.Text = "" Then
                    ' The surgeries field fills "(*7*SURGERY*7*)". A different field, surgical,
                    ' fills "(**SURGICAL HISTORY**)" later and writes "None" when it is blank,
                    ' whereas a blank surgeries field simply deletes this placeholder.
                    RichTextBox2.SelectedText = ""
                End If
                If surgeries.Text <> "" Then
                    RichTextBox2.SelectedText = surgeries.Text
                End If
            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*8*NO*8*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*8*NO*8*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*8*NO*8*)", counter) + 1
                If counter = 0 Then Exit While

                ' This mapping is the reverse of the others. Checked inserts nothing and unchecked
                ' inserts "no". (*13*NO*13*) and (*14*NO*14*) below follow the same pattern.
                If CheckBox38.Checked = True Then
                    RichTextBox2.SelectedText = ""
                End If

                If CheckBox38.Checked = False Then
                    RichTextBox2.SelectedText = "no"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**complicated by **PREVIOUS OBSTETRIC COMPLICATIONS**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**complicated by **PREVIOUS OBSTETRIC COMPLICATIONS**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**complicated by **PREVIOUS OBSTETRIC COMPLICATIONS**)", counter) + 1
                If counter = 0 Then Exit While

                ' An empty obcomp field removes the placeholder, including the "complicated by"
                ' wording inside it.
                If obcomp.Text = "" Then
                    RichTextBox2.SelectedText = ""
                End If
                ' When obcomp has text, the whole literal is also replaced, so the words
                ' "complicated by" inside it do not survive. For example, "preeclampsia" leaves
                ' just "preeclampsia".
                If obcomp.Text <> "" Then
                    RichTextBox2.SelectedText = obcomp.Text
                End If
            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*9*IS/IS NOT*9*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*9*IS/IS NOT*9*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*9*IS/IS NOT*9*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox39 is read only here. It writes "is" when checked and "is not" when
                ' unchecked, like the *10*, *11*, *15*, *16*, *21* and *42* IS/IS NOT blocks, each
                ' with its own checkbox.
                If CheckBox39.Checked = True Then
                    RichTextBox2.SelectedText = "is"
                End If

                If CheckBox39.Checked = False Then
                    RichTextBox2.SelectedText = "is not"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*10*IS/IS NOT*10*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*10*IS/IS NOT*10*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*10*IS/IS NOT*10*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox40 is read only in this block. "(*10*IS/IS NOT*10*)" and "(*10*ARE/ARE
                ' NOT*10*)" further down share the "*10*" marker, but their full literals differ,
                ' so each block finds only its own.
                If CheckBox40.Checked = True Then
                    RichTextBox2.SelectedText = "is"
                End If

                If CheckBox40.Checked = False Then
                    RichTextBox2.SelectedText = "is not"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*11*IS/IS NO*11*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*11*IS/IS NO*11*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*11*IS/IS NO*11*)", counter) + 1
                If counter = 0 Then Exit While

                ' The literal ends in "IS NO", but an unchecked CheckBox41 still writes "is not".
                ' CheckBox41 is read only here.
                If CheckBox41.Checked = True Then
                    RichTextBox2.SelectedText = "is"
                End If

                If CheckBox41.Checked = False Then
                    RichTextBox2.SelectedText = "is not"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*12*NO*12*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*12*NO*12*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*12*NO*12*)", counter) + 1
                If counter = 0 Then Exit While

                ' Despite the placeholder's wording, this inserts "is" or "is not".
                If CheckBox42.Checked = True Then
                    RichTextBox2.SelectedText = "is"
                End If

                If CheckBox42.Checked = False Then
                    RichTextBox2.SelectedText = "is not"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*13*NO*13*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*13*NO*13*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*13*NO*13*)", counter) + 1
                If counter = 0 Then Exit While

                If CheckBox14.Checked = True Then
                    RichTextBox2.SelectedText = ""
                End If

                If CheckBox14.Checked = False Then
                    RichTextBox2.SelectedText = "no"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*14*NO*14*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*14*NO*14*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*14*NO*14*)", counter) + 1
                If counter = 0 Then Exit While

                If CheckBox43.Checked = True Then
                    RichTextBox2.SelectedText = ""
                End If

                If CheckBox43.Checked = False Then
                    RichTextBox2.SelectedText = "no"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*15*IS/IS NOT*15*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*15*IS/IS NOT*15*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*15*IS/IS NOT*15*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox44 is read only here. Its literal shares the "*15*" marker with
                ' "(*15*REPORTS/DECLINES DYSPAREUNIA*15*)" later, but the two literals do not
                ' overlap.
                If CheckBox44.Checked = True Then
                    RichTextBox2.SelectedText = "is"
                End If

                If CheckBox44.Checked = False Then
                    RichTextBox2.SelectedText = "is not"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*16*IS/IS NOT*16*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*16*IS/IS NOT*16*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*16*IS/IS NOT*16*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox45 is read only in this block. "(*16*SUPERFICIAL/DEEP*16*)" later shares
                ' the "*16*" marker, but it is a different literal filled from sexual2.
                If CheckBox45.Checked = True Then
                    RichTextBox2.SelectedText = "is"
                End If

                If CheckBox45.Checked = False Then
                    RichTextBox2.SelectedText = "is not"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*17*HAS/HAS NO*17*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*17*HAS/HAS NO*17*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*17*HAS/HAS NO*17*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox46 is read only here. Checked writes "has" and unchecked writes "has
                ' no".
                If CheckBox46.Checked = True Then
                    RichTextBox2.SelectedText = "has"
                End If

                If CheckBox46.Checked = False Then
                    RichTextBox2.SelectedText = "has no"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*18*USED/DID NOT USE*18*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*18*USED/DID NOT USE*18*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*18*USED/DID NOT USE*18*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox47 is read only in this block. Checked writes "used" and unchecked
                ' writes "did not use".
                If CheckBox47.Checked = True Then
                    RichTextBox2.SelectedText = "used"
                End If

                If CheckBox47.Checked = False Then
                    RichTextBox2.SelectedText = "did not use"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*19*DOES/DOES NOT*19*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*19*DOES/DOES NOT*19*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*19*DOES/DOES NOT*19*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox48 is read only here, and CheckBox49 fills the *20* literal just below.
                ' Each writes "does" when checked and "does not" when unchecked.
                If CheckBox48.Checked = True Then
                    RichTextBox2.SelectedText = "does"
                End If

                If CheckBox48.Checked = False Then
                    RichTextBox2.SelectedText = "does not"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*20*DOES/DOES NOT*20*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*20*DOES/DOES NOT*20*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*20*DOES/DOES NOT*20*)", counter) + 1
                If counter = 0 Then Exit While

                If CheckBox49.Checked = True Then
                    RichTextBox2.SelectedText = "does"
                End If

                If CheckBox49.Checked = False Then
                    RichTextBox2.SelectedText = "does not"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*21*IS/IS NOT*21*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*21*IS/IS NOT*21*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*21*IS/IS NOT*21*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox50 is read only in this block and follows the same "is"/"is not" mapping
                ' as the other IS/IS NOT placeholders.
                If CheckBox50.Checked = True Then
                    RichTextBox2.SelectedText = "is"
                End If

                If CheckBox50.Checked = False Then
                    RichTextBox2.SelectedText = "is not"
                End If
            End While

            ' The whole placeholder is replaced, including "by" and "/day". The count is joined to
            ' "cups/day" with no space. For example, cups "3" gives "3cups/day".
            lastIndex = RichTextBox2.Text.LastIndexOf("(**by (*22*NUMBER OF CUPS*22*)/day**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**by (*22*NUMBER OF CUPS*22*)/day**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**by (*22*NUMBER OF CUPS*22*)/day**)", counter) + 1
                If counter = 0 Then Exit While

                If cups.Text <> "" Then
                    ' cups.Text is not checked for a number. For example, "two" gives
                    ' "twocups/day", and any text the field holds is written as is.
                    RichTextBox2.SelectedText = cups.Text + "cups/day"
                End If
                If cups.Text = "" Then
                    RichTextBox2.SelectedText = ""
                End If
            End While


            lastIndex = RichTextBox2.Text.LastIndexOf("(*23*HAS/HAS NO*23*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*23*HAS/HAS NO*23*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*23*HAS/HAS NO*23*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox51 is read only here. Its literal shares "*23*" with
                ' "(*23*NEGATIVE/POSITIVE*23*)" later, but the full literals differ.
                If CheckBox51.Checked = True Then
                    RichTextBox2.SelectedText = "has"
                End If

                If CheckBox51.Checked = False Then
                    RichTextBox2.SelectedText = "has no"
                End If
            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*24*HAS/HAS NO*24*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*24*HAS/HAS NO*24*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*24*HAS/HAS NO*24*)", counter) + 1
                If counter = 0 Then Exit While

                ' POF is read only in this block. Checked writes "has" and unchecked writes "has
                ' no", the same mapping as the neighbouring numbered checkboxes.
                If POF.Checked = True Then
                    RichTextBox2.SelectedText = "has"
                End If

                If POF.Checked = False Then
                    RichTextBox2.SelectedText = "has no"
                End If
            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*25*HAS/HAS NO*25*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*25*HAS/HAS NO*25*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*25*HAS/HAS NO*25*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox52 is read only here, and CheckBox53 fills the *26* literal just below,
                ' with the same "has"/"has no" mapping.
                If CheckBox52.Checked = True Then
                    RichTextBox2.SelectedText = "has"
                End If

                If CheckBox52.Checked = False Then
                    RichTextBox2.SelectedText = "has no"
                End If
            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*26*HAS/HAS NO*26*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*26*HAS/HAS NO*26*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*26*HAS/HAS NO*26*)", counter) + 1
                If counter = 0 Then Exit While

                If CheckBox53.Checked = True Then
                    RichTextBox2.SelectedText = "has"
                End If

                If CheckBox53.Checked = False Then
                    RichTextBox2.SelectedText = "has no"
                End If
            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**AGE AT MENARCHE**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**AGE AT MENARCHE**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**AGE AT MENARCHE**)", counter) + 1
                If counter = 0 Then Exit While

                ' menarche.Text is inserted as typed, with no unit or extra wording added. Any
                ' surrounding words must come from the template text around the placeholder.
                RichTextBox2.SelectedText = menarche.Text

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**LMP**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**LMP**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**LMP**)", counter) + 1
                If counter = 0 Then Exit While

                ' LMP.Text is written as it appears in the control, so its format is whatever that
                ' control displays.
                RichTextBox2.SelectedText = LMP.Text

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**P/C**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**P/C**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**P/C**)", counter) + 1
                If counter = 0 Then Exit While

                ' Joins the two fields with "/". For example, PP "2" and CC "1" give "2/1". Empty
                ' fields still leave the "/".
                RichTextBox2.SelectedText = PP.Text + "/" + CC.Text

            End While

            ' This spelling differs from "(**REGULAR/IRREGULAR**)" above. The two are separate
            ' placeholders: this one takes regularity.Text, the other comes from CheckBox32.
            lastIndex = RichTextBox2.Text.LastIndexOf("(**REGULAR/IREGULAR**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**REGULAR/IREGULAR**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**REGULAR/IREGULAR**)", counter) + 1
                If counter = 0 Then Exit While

                RichTextBox2.SelectedText = regularity.Text

            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(**HEAVY/AVERAGE/SCANT**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**HEAVY/AVERAGE/SCANT**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**HEAVY/AVERAGE/SCANT**)", counter) + 1
                If counter = 0 Then Exit While

                ' The literal names three words, but nothing limits volume.Text to them. Whatever
                ' the field holds, including a blank, replaces the placeholder.
                RichTextBox2.SelectedText = volume.Text

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(AND *1*ARE/ARE NOT*1* ASSOCIATED WITH BLOOD CLOTS)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(AND *1*ARE/ARE NOT*1* ASSOCIATED WITH BLOOD CLOTS)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(AND *1*ARE/ARE NOT*1* ASSOCIATED WITH BLOOD CLOTS)", counter) + 1
                If counter = 0 Then Exit While

                ' Only the exact values "yes", "no" and "" are handled. Any other text in clots
                ' matches no branch. The placeholder then stays selected but unchanged, and
                ' counter has already moved past it.
                If clots.Text = "yes" Then
                    RichTextBox2.SelectedText = "and are associated with blood clots"
                End If
                If clots.Text = "no" Then
                    RichTextBox2.SelectedText = "and are not associated with blood clots"
                End If
                If clots.Text = "" Then
                    RichTextBox2.SelectedText = ""
                End If
            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*10*ARE/ARE NOT*10*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*10*ARE/ARE NOT*10*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*10*ARE/ARE NOT*10*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox3 is read only in this block. Checked writes "are" and unchecked writes
                ' "are not".
                If CheckBox3.Checked = True Then
                    RichTextBox2.SelectedText = "are"

                End If

                If CheckBox3.Checked = False Then
                    RichTextBox2.SelectedText = "are not"
                End If

            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**AND OVULATORY PAIN**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**AND OVULATORY PAIN**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**AND OVULATORY PAIN**)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox1 is read only here and chooses between the two fixed ovulatory-pain
                ' wordings.
                If CheckBox1.Checked = True Then
                    RichTextBox2.SelectedText = "and there is ovulatory pain."
                End If

                If CheckBox1.Checked = False Then
                    RichTextBox2.SelectedText = "and there is no ovulatory pain"
                End If

            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*11*ARE/ARE NOT*11*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*11*ARE/ARE NOT*11*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*11*ARE/ARE NOT*11*)", counter) + 1
                If counter = 0 Then Exit While

                If CheckBox2.Checked = True Then
                    RichTextBox2.SelectedText = "are"
                End If

                If CheckBox2.Checked = False Then
                    RichTextBox2.SelectedText = "are not"
                End If

            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(**PRIMARY/SECONDARY**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**PRIMARY/SECONDARY**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**PRIMARY/SECONDARY**)", counter) + 1
                If counter = 0 Then Exit While


                ' dys.Text is inserted as typed. The two words in the literal are not enforced, so
                ' any entry, including a blank, replaces the placeholder.
                RichTextBox2.SelectedText = dys.Text


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(**DYSMENORRHEA_SCORE**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**DYSMENORRHEA_SCORE**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**DYSMENORRHEA_SCORE**)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox2 also chooses "are"/"are not" for (*11*ARE/ARE NOT*11*). The score line
                ' appears only when it is checked. NumericUpDown3.Value is a Decimal converted to
                ' text by &. For example, 7 gives "Dysmenorrhea pain score is 7/10".
                If CheckBox2.Checked = True Then
                    RichTextBox2.SelectedText = "Dysmenorrhea pain score is " & NumericUpDown3.Value & "/10"
                Else
                    RichTextBox2.SelectedText = ""
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(**NUMBER OF DELIVERIES**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**NUMBER OF DELIVERIES**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**NUMBER OF DELIVERIES**)", counter) + 1
                If counter = 0 Then Exit While


                ' NumericUpDown2.Value is a Decimal converted implicitly to text. The same
                ' conversion applies to NumericUpDown5, NumericUpDown6 and NumericUpDown7 below.
                RichTextBox2.SelectedText = NumericUpDown2.Value


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*5*X*5*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*5*X*5*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*5*X*5*)", counter) + 1
                If counter = 0 Then Exit While


                ' "(*5*X*5*)" begins like "(*5*REPORTED/DECLINED*5*)", and "(*6*X*6*)" begins like
                ' "(*6*HAS/HAS NO*6*)". Only whole literals are matched, so each number field
                ' fills only its own placeholder.
                RichTextBox2.SelectedText = NumericUpDown5.Value


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*6*X*6*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*6*X*6*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*6*X*6*)", counter) + 1
                If counter = 0 Then Exit While


                RichTextBox2.SelectedText = NumericUpDown6.Value


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(**DATE OF LAST DELIVERY**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**DATE OF LAST DELIVERY**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**DATE OF LAST DELIVERY**)", counter) + 1
                If counter = 0 Then Exit While

                ' An empty field removes the placeholder. Otherwise the value follows "Last
                ' delivery was ". For example, "2019" gives "Last delivery was 2019".
                If last.Text <> "" Then
                    RichTextBox2.SelectedText = "Last delivery was " + last.Text
                End If

                If last.Text = "" Then
                    RichTextBox2.SelectedText = ""
                End If

            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(**COMPLICATIONS OF DELIVERY**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**COMPLICATIONS OF DELIVERY**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**COMPLICATIONS OF DELIVERY**)", counter) + 1
                If counter = 0 Then Exit While

                ' When CheckBox6 is checked, the sentence is inserted even if complications.Text
                ' is empty.
                If CheckBox6.Checked = True Then
                    RichTextBox2.SelectedText = "Last delivery was complicated by " + complications.Text

                End If
                ' CheckBox6 is read only in this block. Unchecked, the placeholder is deleted and
                ' complications.Text is not used.
                If CheckBox6.Checked = False Then
                    RichTextBox2.SelectedText = ""

                End If

            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(**NUMBER OF ABORTIONS**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**NUMBER OF ABORTIONS**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**NUMBER OF ABORTIONS**)", counter) + 1
                If counter = 0 Then Exit While


                RichTextBox2.SelectedText = NumericUpDown7.Value


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*37*DOES NOT HAVE/HAS*37*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*37*DOES NOT HAVE/HAS*37*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*37*DOES NOT HAVE/HAS*37*)", counter) + 1
                If counter = 0 Then Exit While

                ' The literal lists "DOES NOT HAVE" first, but checked writes "has" and unchecked
                ' writes "does not have". The *38* to *41* blocks below map CheckBox9, CheckBox10,
                ' CheckBox11 and CheckBox15 the same way, and each of those boxes is read only in
                ' its own block.
                If CheckBox7.Checked = True Then
                    RichTextBox2.SelectedText = "has"

                End If

                If CheckBox7.Checked = False Then
                    RichTextBox2.SelectedText = "does not have"
                End If


            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*38*DOES NOT HAVE/HAS*38*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*38*DOES NOT HAVE/HAS*38*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*38*DOES NOT HAVE/HAS*38*)", counter) + 1
                If counter = 0 Then Exit While

                If CheckBox9.Checked = True Then
                    RichTextBox2.SelectedText = "has"

                End If

                If CheckBox9.Checked = False Then
                    RichTextBox2.SelectedText = "does not have"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*39*DOES NOT HAVE/HAS*39*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*39*DOES NOT HAVE/HAS*39*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*39*DOES NOT HAVE/HAS*39*)", counter) + 1
                If counter = 0 Then Exit While

                If CheckBox10.Checked = True Then
                    RichTextBox2.SelectedText = "has"

                End If

                If CheckBox10.Checked = False Then
                    RichTextBox2.SelectedText = "does not have"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*40*DOES NOT HAVE/HAS*40*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*40*DOES NOT HAVE/HAS*40*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*40*DOES NOT HAVE/HAS*40*)", counter) + 1
                If counter = 0 Then Exit While

                If CheckBox11.Checked = True Then
                    RichTextBox2.SelectedText = "has"

                End If

                If CheckBox11.Checked = False Then
                    RichTextBox2.SelectedText = "does not have"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*41*DOES NOT HAVE/HAS*41*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*41*DOES NOT HAVE/HAS*41*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*41*DOES NOT HAVE/HAS*41*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox15 is read only here and ends the run of five DOES NOT HAVE/HAS
                ' placeholders, each with its own checkbox.
                If CheckBox15.Checked = True Then
                    RichTextBox2.SelectedText = "has"

                End If

                If CheckBox15.Checked = False Then
                    RichTextBox2.SelectedText = "does not have"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*42*IS/IS NOT*42*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*42*IS/IS NOT*42*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*42*IS/IS NOT*42*)", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox16 is read only in this block. Checked writes "is" and unchecked writes
                ' "is not".
                If CheckBox16.Checked = True Then
                    RichTextBox2.SelectedText = "is"

                End If

                If CheckBox16.Checked = False Then
                    RichTextBox2.SelectedText = "is not"
                End If


            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(**METHOD OF CONTRACEPTION**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**METHOD OF CONTRACEPTION**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**METHOD OF CONTRACEPTION**)", counter) + 1
                If counter = 0 Then Exit While

                ' An empty field is written as "using no contraception" rather than being removed.
                If contraception.Text <> "" Then
                    ' A filled field is prefixed with "using ". For example, "pills" gives "using
                    ' pills".
                    RichTextBox2.SelectedText = "using " + contraception.Text
                End If
                If contraception.Text = "" Then
                    RichTextBox2.SelectedText = "using no contraception"
                End If
            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*43*DURATION*43*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*43*DURATION*43*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*43*DURATION*43*)", counter) + 1
                If counter = 0 Then Exit While

                ' "for" is joined to the field with no space. For example, "6 months" gives "for6
                ' months", and " 6 months" gives "for 6 months".
                If contraception2.Text <> "" Then
                    RichTextBox2.SelectedText = "for" + contraception2.Text
                End If
                If contraception2.Text = "" Then
                    RichTextBox2.SelectedText = ""
                End If
            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*14*CURRENTLY/NOT SEXUALLY ACTIVE*14*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                ' "(*14*CURRENTLY/NOT SEXUALLY ACTIVE*14*)" shares "*14*" with "(*14*NO*14*)"
                ' above. Only the whole literal is matched, so CheckBox43 has no effect on this
                ' sentence.
                RichTextBox2.Find("(*14*CURRENTLY/NOT SEXUALLY ACTIVE*14*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*14*CURRENTLY/NOT SEXUALLY ACTIVE*14*)", counter) + 1
                If counter = 0 Then Exit While

                ' Only "yes", "no" and "" are handled. Any other value leaves the placeholder in
                ' the text. The dyspareunia sentence below follows the same pattern with ComboBox7.
                If sexual.Text = "yes" Then
                    ' Both wordings are complete sentences starting with "She" and ending with a
                    ' period, so they replace the placeholder as a full sentence.
                    RichTextBox2.SelectedText = "She is currently sexually active."
                End If
                If sexual.Text = "no" Then
                    RichTextBox2.SelectedText = "She is not sexually active."
                End If
                If sexual.Text = "" Then
                    RichTextBox2.SelectedText = ""
                End If
            End While


            lastIndex = RichTextBox2.Text.LastIndexOf("(*15*REPORTS/DECLINES DYSPAREUNIA*15*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*15*REPORTS/DECLINES DYSPAREUNIA*15*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*15*REPORTS/DECLINES DYSPAREUNIA*15*)", counter) + 1
                If counter = 0 Then Exit While


                If ComboBox7.Text = "yes" Then
                    RichTextBox2.SelectedText = "She reports dyspareunia"
                End If
                If ComboBox7.Text = "no" Then
                    RichTextBox2.SelectedText = "She declines dyspareunia"
                End If
                If ComboBox7.Text = "" Then
                    RichTextBox2.SelectedText = ""
                End If
            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*16*SUPERFICIAL/DEEP*16*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                ' This literal differs from "(**SUPERFICIAL/DEEP**)", which dysp fills under
                ' CheckBox12. Here the word comes from sexual2 instead.
                RichTextBox2.Find("(*16*SUPERFICIAL/DEEP*16*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*16*SUPERFICIAL/DEEP*16*)", counter) + 1
                If counter = 0 Then Exit While


                ' Only "deep", "superficial" and "" are handled. Any other sexual2 text leaves the
                ' placeholder in place. The inserted wording starts with "; " so it follows the
                ' preceding sentence. For example, "deep" gives "; deep".
                If sexual2.Text = "deep" Then
                    RichTextBox2.SelectedText = "; deep"
                End If
                If sexual2.Text = "superficial" Then
                    RichTextBox2.SelectedText = "; superficial"
                End If
                If sexual2.Text = "" Then
                    RichTextBox2.SelectedText = ""
                End If


            End While

            lastIndex = RichTextBox2.Text.LastIndexOf("(*50*MEDICAL DISORDERS*50*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*50*MEDICAL DISORDERS*50*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*50*MEDICAL DISORDERS*50*)", counter) + 1
                If counter = 0 Then Exit While

                ' The history and current medication sentence appears only when CheckBox22 is
                ' checked. medical.Text and meds.Text are inserted as typed, even if empty.
                If CheckBox22.Checked = True Then
                    ' Example: medical "asthma" and meds "inhalers" give "The patient reports
                    ' history of asthma. She is currently on inhalers". No period is added after
                    ' meds.Text.
                    RichTextBox2.SelectedText = "The patient reports history of " + medical.Text + ". She is currently on " + meds.Text
                End If
                If CheckBox22.Checked = False Then
                    RichTextBox2.SelectedText = ""
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*48*HISTORY/NO HISTORY*48*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*48*HISTORY/NO HISTORY*48*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*48*HISTORY/NO HISTORY*48*)", counter) + 1
                If counter = 0 Then Exit While


                ' CheckBox21 is read only here. The thyroid placeholder just below is decided by
                ' CheckBox19 and CheckBox20 instead.
                If CheckBox21.Checked = True Then
                    RichTextBox2.SelectedText = "history"
                End If

                If CheckBox21.Checked = False Then
                    RichTextBox2.SelectedText = "no history"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*49*HISTORY/NO HISTORY OF THYROID DISEASE*49*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*49*HISTORY/NO HISTORY OF THYROID DISEASE*49*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*49*HISTORY/NO HISTORY OF THYROID DISEASE*49*)", counter) + 1
                If counter = 0 Then Exit While

                ' The three Ifs are independent. If CheckBox19 and CheckBox20 are both checked,
                ' the hyperthyroidism sentence is inserted at the caret left by the hypothyroidism
                ' sentence. The result is "There is history of hypothyroidism.There is history of
                ' hyperthyroidism.", with no space between them.
                If CheckBox19.Checked = False And CheckBox20.Checked = False Then
                    ' If only CheckBox20 is checked, the first If fails because it needs both
                    ' boxes unchecked, and the second fails too. Only the hyperthyroidism sentence
                    ' then replaces the placeholder.
                    RichTextBox2.SelectedText = "There is no history of thyroid disorders."
                End If
                If CheckBox19.Checked = True Then
                    RichTextBox2.SelectedText = "There is history of hypothyroidism."
                End If
                If CheckBox20.Checked = True Then
                    RichTextBox2.SelectedText = "There is history of hyperthyroidism."
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(**SURGICAL HISTORY**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**SURGICAL HISTORY**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**SURGICAL HISTORY**)", counter) + 1
                If counter = 0 Then Exit While

                ' An empty surgical history is written as "None".
                If surgical.Text = "" Then
                    RichTextBox2.SelectedText = "None"
                End If
                If surgical.Text <> "" Then
                    RichTextBox2.SelectedText = surgical.Text
                End If

            End While


            lastIndex = RichTextBox2.Text.LastIndexOf("(*23*NEGATIVE/POSITIVE*23*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                ' "(*23*NEGATIVE/POSITIVE*23*)" cannot match inside "(*231*...)", "(*232*...)" or
                ' "(*233*...)", because the full literal must match. The four family-history
                ' blocks each find only their own placeholder.
                RichTextBox2.Find("(*23*NEGATIVE/POSITIVE*23*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*23*NEGATIVE/POSITIVE*23*)", counter) + 1
                If counter = 0 Then Exit While


                ' When the box is checked, the affected members are appended even if the field is
                ' empty, which leaves "positive. Affected members are ". The ovarian, uterine and
                ' colon blocks below follow the same pattern.
                If CheckBox25.Checked = True Then
                    RichTextBox2.SelectedText = "positive. Affected members are " + breast.Text
                End If
                If CheckBox25.Checked = False Then
                    RichTextBox2.SelectedText = "negative"

                End If
            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*231*NEGATIVE/POSITIVE*231*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*231*NEGATIVE/POSITIVE*231*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*231*NEGATIVE/POSITIVE*231*)", counter) + 1
                If counter = 0 Then Exit While


                If CheckBox24.Checked = True Then
                    ' Example: with CheckBox24 checked and ovarian "mother", the text becomes
                    ' "positive. Affected members are mother". CheckBox24 is read only here, as
                    ' are CheckBox23 and CheckBox26 in the next two blocks.
                    RichTextBox2.SelectedText = "positive. Affected members are " + ovarian.Text
                End If
                If CheckBox24.Checked = False Then
                    RichTextBox2.SelectedText = "negative"

                End If
            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*232*NEGATIVE/POSITIVE*232*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*232*NEGATIVE/POSITIVE*232*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*232*NEGATIVE/POSITIVE*232*)", counter) + 1
                If counter = 0 Then Exit While


                If CheckBox23.Checked = True Then
                    RichTextBox2.SelectedText = "positive. Affected members are " + uterine.Text
                End If
                If CheckBox23.Checked = False Then
                    RichTextBox2.SelectedText = "negative"

                End If
            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(*233*NEGATIVE/POSITIVE*233*)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(*233*NEGATIVE/POSITIVE*233*)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(*233*NEGATIVE/POSITIVE*233*)", counter) + 1
                If counter = 0 Then Exit While


                If CheckBox26.Checked = True Then
                    RichTextBox2.SelectedText = "positive. Affected members are " + colon.Text
                End If
                If CheckBox26.Checked = False Then
                    RichTextBox2.SelectedText = "negative"

                End If
            End While

            ' This placeholder has no surrounding parentheses, so any "**BP**" anywhere in the
            ' text matches. That includes text inserted by earlier placeholders. The same holds
            ' for the other bare "**...**" placeholders below.
            lastIndex = RichTextBox2.Text.LastIndexOf("**BP**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**BP**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**BP**", counter) + 1
                If counter = 0 Then Exit While

                ' The four vital-sign literals "**BP**", "**HR**", "**weight**" and "**BMI**"
                ' share no text beyond their asterisks, so none of them can match inside another.
                RichTextBox2.SelectedText = BP.Text
            End While
            '********************************************************************************************************************************
            lastIndex = RichTextBox2.Text.LastIndexOf("**HR**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**HR**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**HR**", counter) + 1
                If counter = 0 Then Exit While
                RichTextBox2.SelectedText = HR.Text
            End While
            '********************************************************************************************************************************
            lastIndex = RichTextBox2.Text.LastIndexOf("**weight**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**weight**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**weight**", counter) + 1
                If counter = 0 Then Exit While
                RichTextBox2.SelectedText = weight.Text
            End While
            '********************************************************************************************************************************
            lastIndex = RichTextBox2.Text.LastIndexOf("**BMI**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**BMI**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**BMI**", counter) + 1
                If counter = 0 Then Exit While
                RichTextBox2.SelectedText = BMI.Text
            End While
            '********************************************************************************************************************************
            lastIndex = RichTextBox2.Text.LastIndexOf("(**ABDOMINAL EXAMINATION**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**ABDOMINAL EXAMINATION**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**ABDOMINAL EXAMINATION**)", counter) + 1
                If counter = 0 Then Exit While
                ' An empty field is written as "Not performed." The pelvic examination below does
                ' the same.
                If Abdominal.Text = "" Then
                    ' The pelvic and abdominal examinations are separate fields and literals. Each
                    ' falls back to "Not performed." on its own.
                    RichTextBox2.SelectedText = "Not performed."
                End If
                If Abdominal.Text <> "" Then
                    RichTextBox2.SelectedText = Abdominal.Text
                End If

            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("(**PELVIC EXAMINATION**)")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("(**PELVIC EXAMINATION**)", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("(**PELVIC EXAMINATION**)", counter) + 1
                If counter = 0 Then Exit While
                If Pelvic.Text = "" Then
                    RichTextBox2.SelectedText = "Not performed."
                End If
                If Pelvic.Text <> "" Then
                    RichTextBox2.SelectedText = Pelvic.Text
                End If

            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**SEMEN**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**SEMEN**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**SEMEN**", counter) + 1
                If counter = 0 Then Exit While

                ' Each result block follows this pattern: when its checkbox is unchecked, "Not
                ' available" is written even if the field has text.
                If CheckBox28.Checked = True Then
                    RichTextBox2.SelectedText = semens.Text
                End If

                If CheckBox28.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If


            End While
            '********************************************************************************************************************************
            lastIndex = RichTextBox2.Text.LastIndexOf("**21P**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**21P**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**21P**", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox54 is read only here and decides whether progesterone.Text or "Not
                ' available" fills "**21P**".
                If CheckBox54.Checked = True Then
                    RichTextBox2.SelectedText = progesterone.Text
                End If

                If CheckBox54.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**TSH**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**TSH**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**TSH**", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox55 is read only here. It chooses tsh.Text or "Not available" for
                ' "**TSH**".
                If CheckBox55.Checked = True Then
                    RichTextBox2.SelectedText = tsh.Text
                End If

                If CheckBox55.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**PROLACTIN**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**PROLACTIN**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**PROLACTIN**", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox56 is read only here. It chooses prolactin.Text or "Not available".
                If CheckBox56.Checked = True Then
                    RichTextBox2.SelectedText = prolactin.Text
                End If

                If CheckBox56.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If

            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**FSH**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**FSH**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**FSH**", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox57 is read only here. It chooses fsh.Text or "Not available" for
                ' "**FSH**".
                If CheckBox57.Checked = True Then
                    RichTextBox2.SelectedText = fsh.Text
                End If

                If CheckBox57.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If

            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**17OHP**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**17OHP**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**17OHP**", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox58 is read only here. "**17OHP**" is filled from HOP.Text when checked.
                If CheckBox58.Checked = True Then
                    RichTextBox2.SelectedText = HOP.Text
                End If

                If CheckBox58.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**TESTOSTERONE**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**TESTOSTERONE**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**TESTOSTERONE**", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox59 is read only here and chooses Testo.Text or "Not available".
                If CheckBox59.Checked = True Then
                    RichTextBox2.SelectedText = Testo.Text
                End If

                If CheckBox59.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**AMH**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**AMH**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**AMH**", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox60 is read only here and chooses amh.Text or "Not available".
                If CheckBox60.Checked = True Then
                    RichTextBox2.SelectedText = amh.Text
                End If

                If CheckBox60.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**US**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**US**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**US**", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox30 is read only here. "**US**" is filled from usus.Text when checked.
                If CheckBox30.Checked = True Then
                    RichTextBox2.SelectedText = usus.Text
                End If

                If CheckBox30.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**HBA1C**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**HBA1C**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**HBA1C**", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox64 is read only here and chooses hba1c.Text or "Not available".
                If CheckBox64.Checked = True Then
                    RichTextBox2.SelectedText = hba1c.Text
                End If

                If CheckBox64.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**LIPID PROFILE**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**LIPID PROFILE**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**LIPID PROFILE**", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox29 is read only here and chooses lipid.Text or "Not available" for
                ' "**LIPID PROFILE**".
                If CheckBox29.Checked = True Then
                    RichTextBox2.SelectedText = lipid.Text
                End If

                If CheckBox29.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**HSG**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**HSG**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**HSG**", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox61 is read only here and chooses HSG.Text or "Not available".
                If CheckBox61.Checked = True Then
                    RichTextBox2.SelectedText = HSG.Text
                End If

                If CheckBox61.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**HCS**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**HCS**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**HCS**", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox31 is read only here and chooses HCS.Text or "Not available".
                If CheckBox31.Checked = True Then
                    RichTextBox2.SelectedText = HCS.Text
                End If

                If CheckBox31.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**LAPAROSCOPY**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**LAPAROSCOPY**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**LAPAROSCOPY**", counter) + 1
                If counter = 0 Then Exit While

                ' CheckBox62 is read only here. "**LAPAROSCOPY**" is filled from lapar.Text when
                ' checked.
                If CheckBox62.Checked = True Then
                    RichTextBox2.SelectedText = lapar.Text
                End If

                If CheckBox62.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If


            End While
            lastIndex = RichTextBox2.Text.LastIndexOf("**OH**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                ' "**OH**" needs "**" directly before "OH". It therefore does not match inside
                ' "**17OHP**", where "17" stands between the asterisks and "OH". CheckBox63 is
                ' read only here.
                RichTextBox2.Find("**OH**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**OH**", counter) + 1
                If counter = 0 Then Exit While
                If CheckBox63.Checked = True Then
                    RichTextBox2.SelectedText = OH.Text
                End If

                If CheckBox63.Checked = False Then
                    RichTextBox2.SelectedText = "Not available"
                End If


            End While
            '********************************************************************************************************************************
            lastIndex = RichTextBox2.Text.LastIndexOf("**DIAGNOSIS**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**DIAGNOSIS**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**DIAGNOSIS**", counter) + 1
                If counter = 0 Then Exit While
                ' Text inserted here is scanned in this pass only by the "**PLAN**" block below,
                ' and otherwise only by the blocks of later passes.
                RichTextBox2.SelectedText = diagnosis.Text
            End While
            '********************************************************************************************************************************
            lastIndex = RichTextBox2.Text.LastIndexOf("**PLAN**")

            RichTextBox2.SelectAll()
            RichTextBox2.SelectionBackColor = Color.White

            While counter <= lastIndex
                RichTextBox2.Find("**PLAN**", counter, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
                counter = RichTextBox2.Text.IndexOf("**PLAN**", counter) + 1
                If counter = 0 Then Exit While
                ' Management is the last field written. On the third pass nothing searches the
                ' text it inserts, so a placeholder literal typed into it stays in the note as
                ' typed.
                RichTextBox2.SelectedText = Management.Text
            End While
            ' Starts the next pass with counter back at 0.
            runs = runs + 1
        End While

    End Sub


End Class
