Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds this form's display text from its counting boxes. Five values are copied onto labels,
    ''' then three summaries are assembled, one for each group of stage totals. The handler only
    ''' reads Value properties, so it relies on the ValueChanged handlers below to have already
    ''' pushed each grade edit up into the stage and group totals. It changes no box, so two clicks
    ''' with no edits in between produce the same text.
    ''' </summary>
    Private Sub Button45_Click_1(sender As Object, e As EventArgs) Handles Button45.Click

        ' The implicit Decimal-to-String conversion uses the current culture and the Decimal's own
        ' digits, not the control's DecimalPlaces display.
        Label226.Text = NumericUpDown130.Value
        ' The label and box numbers follow no shared pattern here (236 with 129, 802 with 132, 750
        ' with 131). Each pairing is defined only by its own line, so moving a value to another
        ' label means editing exactly that line.
        Label236.Text = NumericUpDown129.Value
        ' Like the lines around it, this is a plain copy with no zero check. A zero shows as "0"
        ' and never as "None".
        Label802.Text = NumericUpDown132.Value
        Label750.Text = NumericUpDown131.Value

        ' Unlike the totals tested below, NumericUpDown140 is copied as it stands, without the
        ' nonzero test that turns an empty summary into "None".
        Label804.Text = NumericUpDown140.Value


        ' Value is a Decimal compared with the string "0", which Visual Basic converts to a
        ' number, so this is a numeric test. Any nonzero overall total rebuilds the text. When the
        ' total is zero the label reads "None", as Button47's summaries do.
        If NumericUpDown8.Value <> "0" Then
            ' Cleared before the appends below, each of which adds to the existing text. Without
            ' this, a second click would repeat every stage.
            Label803.Text = ""

            ' A stage with a zero total is left out of the summary. Stages are listed in
            ' developmental order, not in control-number order.
            If NumericUpDown9.Value <> "0" Then
                ' Each entry ends with ". " so the entries can be joined with no further
                ' separator. Grades are written in the order A, B, C, D.
                Label803.Text = Label803.Text & "2-cell: A = " & NumericUpDown24.Value & ". B = " & NumericUpDown28.Value & ". C = " & NumericUpDown36.Value & ". D = " & NumericUpDown32.Value & ". "
            End If
            ' The 4-cell gate is the stage total NumericUpDown10, which the handlers for boxes 15,
            ' 27, 35 and 31 keep equal to their sum, capped at its Maximum. A 4-cell total typed
            ' in directly still decides whether the entry appears, but the grades written are
            ' always the four grade boxes themselves.
            If NumericUpDown10.Value <> "0" Then
                ' Zero grades are still written once the stage is included. Example: A = 1, B = 2,
                ' C = 0, D = 0 appends "4-cell: A = 1. B = 2. C = 0. D = 0. " after any 2-cell
                ' entry.
                Label803.Text = Label803.Text & "4-cell: A = " & NumericUpDown15.Value & ". B = " & NumericUpDown27.Value & ". C = " & NumericUpDown35.Value & ". D = " & NumericUpDown31.Value & ". "
            End If
            ' The 6-cell block sits between 4-cell and 8-cell even though its controls are
            ' numbered 161 to 165. Moving a block changes where that stage appears in the text,
            ' not whether it appears.
            If NumericUpDown165.Value <> "0" Then
                ' The grade boxes run 164, 163, 162, 161 for A to D. These are the same four boxes
                ' whose handlers sum into NumericUpDown165, so the entry agrees with the gate.
                Label803.Text = Label803.Text & "6-cell: A = " & NumericUpDown164.Value & ". B = " & NumericUpDown163.Value & ". C = " & NumericUpDown162.Value & ". D = " & NumericUpDown161.Value & ". "
            End If
            ' 8-cell uses gate NumericUpDown11 with grades 14, 26, 34 and 30 for A to D, matching
            ' the boxes its total handlers add up.
            If NumericUpDown11.Value <> "0" Then
                Label803.Text = Label803.Text & "8-cell: A = " & NumericUpDown14.Value & ". B = " & NumericUpDown26.Value & ". C = " & NumericUpDown34.Value & ". D = " & NumericUpDown30.Value & ". "
            End If
            ' 10-cell uses gate NumericUpDown160 with grades 159 down to 156 for A to D.
            If NumericUpDown160.Value <> "0" Then
                Label803.Text = Label803.Text & "10-cell: A = " & NumericUpDown159.Value & ". B = " & NumericUpDown158.Value & ". C = " & NumericUpDown157.Value & ". D = " & NumericUpDown156.Value & ". "
            End If
            ' 12-cell uses gate NumericUpDown155 with grades 154 down to 151.
            If NumericUpDown155.Value <> "0" Then
                Label803.Text = Label803.Text & "12-cell: A = " & NumericUpDown154.Value & ". B = " & NumericUpDown153.Value & ". C = " & NumericUpDown152.Value & ". D = " & NumericUpDown151.Value & ". "
            End If
            ' 14-cell uses gate NumericUpDown150 with grades 149 down to 146.
            If NumericUpDown150.Value <> "0" Then
                Label803.Text = Label803.Text & "14-cell: A = " & NumericUpDown149.Value & ". B = " & NumericUpDown148.Value & ". C = " & NumericUpDown147.Value & ". D = " & NumericUpDown146.Value & ". "
            End If
            ' Morula uses gate NumericUpDown145 with grades 144 down to 141.
            If NumericUpDown145.Value <> "0" Then
                Label803.Text = Label803.Text & "Morula: A = " & NumericUpDown144.Value & ". B = " & NumericUpDown143.Value & ". C = " & NumericUpDown142.Value & ". D = " & NumericUpDown141.Value & ". "
            End If
            ' Blastocyst comes last. Its gate NumericUpDown12 and grades 13, 25, 33 and 29 are the
            ' same boxes its total handlers read. With all nine stage totals nonzero the label
            ' holds nine entries, each ending in ". ", so the text also ends with a space.
            If NumericUpDown12.Value <> "0" Then
                Label803.Text = Label803.Text & "Blastocyst: A = " & NumericUpDown13.Value & ". B = " & NumericUpDown25.Value & ". C = " & NumericUpDown33.Value & ". D = " & NumericUpDown29.Value & ". "
            End If

        Else
            ' This replaces the whole text instead of appending, so an earlier summary disappears.
            ' Example: a click shows "2-cell: A = 1. B = 0. C = 0. D = 0. ". Setting A back to 0
            ' drops NumericUpDown9 and then NumericUpDown8 to 0, and the next click shows "None".
            ' If NumericUpDown8 is nonzero while every stage total is zero, for example after
            ' typing into it directly, the label is left empty instead.
            Label803.Text = "None"
        End If


        ' This day's summary reports only grades A to C, unlike the earlier day with A to D. It
        ' starts at 8-cell, and reads "None" when its own total is zero.
        If NumericUpDown197.Value <> "0" Then
            ' Emptied only inside the nonzero branch, so the appends below start from nothing. The
            ' Else branch overwrites instead.
            Label806.Text = ""

            ' The gate is the 8-cell total NumericUpDown196, which the handlers of 194, 192 and
            ' 190 keep equal to the sum of those three grades.
            If NumericUpDown196.Value <> "0" Then
                ' Example: A = 2, B = 0, C = 1 appends "8-cell: A = 2. B = 0. C = 1. ". Nothing is
                ' added for a D grade because this group has no D box.
                Label806.Text = Label806.Text & "8-cell: A = " & NumericUpDown194.Value & ". B = " & NumericUpDown192.Value & ". C = " & NumericUpDown190.Value & ". "
            End If
            ' 10-cell uses gate NumericUpDown117 with grades 116, 115 and 114 for A to C.
            If NumericUpDown117.Value <> "0" Then
                Label806.Text = Label806.Text & "10-cell: A = " & NumericUpDown116.Value & ". B = " & NumericUpDown115.Value & ". C = " & NumericUpDown114.Value & ". "
            End If
            ' 12-cell uses gate NumericUpDown121 with grades 120, 119 and 118.
            If NumericUpDown121.Value <> "0" Then
                Label806.Text = Label806.Text & "12-cell: A = " & NumericUpDown120.Value & ". B = " & NumericUpDown119.Value & ". C = " & NumericUpDown118.Value & ". "
            End If
            ' The 14-cell C grade is NumericUpDown122, numbered apart from 183 and 182. Its
            ' handler also sums into NumericUpDown184, so the text and the gate agree.
            If NumericUpDown184.Value <> "0" Then
                Label806.Text = Label806.Text & "14-cell: A = " & NumericUpDown183.Value & ". B = " & NumericUpDown182.Value & ". C = " & NumericUpDown122.Value & ". "
            End If
            ' Morula uses gate NumericUpDown188 with grades 187, 186 and 185.
            If NumericUpDown188.Value <> "0" Then
                Label806.Text = Label806.Text & "Morula: A = " & NumericUpDown187.Value & ". B = " & NumericUpDown186.Value & ". C = " & NumericUpDown185.Value & ". "
            End If
            ' Blastocyst uses gate NumericUpDown195 with grades 193, 191 and 189, the last entry
            ' in this group.
            If NumericUpDown195.Value <> "0" Then
                Label806.Text = Label806.Text & "Blastocyst: A = " & NumericUpDown193.Value & ". B = " & NumericUpDown191.Value & ". C = " & NumericUpDown189.Value & ". "
            End If

        Else
            ' As with Label803, "None" replaces any old text. A nonzero NumericUpDown197 with all
            ' six stage totals at zero leaves this label empty instead.
            Label806.Text = "None"
        End If

        ' Same pattern for another culture day, written to Label808 from its own set of boxes.
        If NumericUpDown65.Value <> "0" Then
            ' Emptied before the appends so that a repeated click does not list each stage twice.
            Label808.Text = ""

            ' The gate is NumericUpDown62, the 8-cell total of 58, 54 and 50. As in the other
            ' groups, the grades are listed A, B, C in descending control number.
            If NumericUpDown62.Value <> "0" Then
                Label808.Text = Label808.Text & "8-cell: A = " & NumericUpDown58.Value & ". B = " & NumericUpDown54.Value & ". C = " & NumericUpDown50.Value & ". "
            End If
            ' 10-cell uses gate NumericUpDown181 with grades 180, 179 and 178.
            If NumericUpDown181.Value <> "0" Then
                Label808.Text = Label808.Text & "10-cell: A = " & NumericUpDown180.Value & ". B = " & NumericUpDown179.Value & ". C = " & NumericUpDown178.Value & ". "
            End If
            ' 12-cell uses gate NumericUpDown177 with grades 176, 175 and 174.
            If NumericUpDown177.Value <> "0" Then
                Label808.Text = Label808.Text & "12-cell: A = " & NumericUpDown176.Value & ". B = " & NumericUpDown175.Value & ". C = " & NumericUpDown174.Value & ". "
            End If
            ' 14-cell uses gate NumericUpDown173 with grades 172, 171 and 170.
            If NumericUpDown173.Value <> "0" Then
                Label808.Text = Label808.Text & "14-cell: A = " & NumericUpDown172.Value & ". B = " & NumericUpDown171.Value & ". C = " & NumericUpDown170.Value & ". "
            End If
            ' Morula uses gate NumericUpDown169 with grades 168, 167 and 166.
            If NumericUpDown169.Value <> "0" Then
                Label808.Text = Label808.Text & "Morula: A = " & NumericUpDown168.Value & ". B = " & NumericUpDown167.Value & ". C = " & NumericUpDown166.Value & ". "
            End If
            ' Blastocyst uses gate NumericUpDown61 with grades 57, 53 and 49. It is numbered among
            ' the low boxes like the 8-cell stage but is still placed last.
            If NumericUpDown61.Value <> "0" Then
                Label808.Text = Label808.Text & "Blastocyst: A = " & NumericUpDown57.Value & ". B = " & NumericUpDown53.Value & ". C = " & NumericUpDown49.Value & ". "
            End If

        Else
            ' "None" appears only when NumericUpDown65 itself is zero. In that case the six stage
            ' checks above are skipped entirely, whatever their own values are.
            Label808.Text = "None"
        End If

    End Sub

    ''' <summary>
    ''' Show is modeless. It returns at once, and Form52 stays open and usable beside Form17.
    ''' </summary>
    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        ' My.Forms returns a default instance, so repeated clicks show the same Form17 instead of
        ' new copies. A form the user has closed is created again on the next access.
        My.Forms.Form17.Show()
    End Sub

    ''' <summary>
    ''' Also modeless: Form52 keeps responding while Form20 is open, and a second click does not
    ''' create another Form20.
    ''' </summary>
    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        My.Forms.Form20.Show()
    End Sub

    ''' <summary>
    ''' Opens the same Form20 default instance as Button49.
    ''' </summary>
    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        My.Forms.Form20.Show()
    End Sub

    Private Sub Label394_Click(sender As Object, e As EventArgs) Handles Label394.Click

    End Sub

    Private Sub Label402_Click(sender As Object, e As EventArgs) Handles Label402.Click

    End Sub

    Private Sub Label702_Click(sender As Object, e As EventArgs) Handles Label702.Click

    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click

        ' Closes all open forms of the application. A FormClosing handler that sets Cancel stops
        ' the exit.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Each picture box opens one form through its default instance. The pairing runs in reverse
    ''' for the higher numbers: 153 opens Form43, 158 opens Form44, 157 opens Form45, 156 opens
    ''' Form46, 155 opens Form47 and 154 opens Form48.
    ''' </summary>
    Private Sub PictureBox153_Click(sender As Object, e As EventArgs) Handles PictureBox153.Click
        My.Forms.Form43.Show()
    End Sub

    ''' <summary>
    ''' Part of the reversed pairing: the highest-numbered picture box opens the lowest form after
    ''' Form43.
    ''' </summary>
    Private Sub PictureBox158_Click(sender As Object, e As EventArgs) Handles PictureBox158.Click
        My.Forms.Form44.Show()
    End Sub

    Private Sub PictureBox157_Click(sender As Object, e As EventArgs) Handles PictureBox157.Click
        My.Forms.Form45.Show()
    End Sub

    Private Sub PictureBox156_Click(sender As Object, e As EventArgs) Handles PictureBox156.Click
        My.Forms.Form46.Show()
    End Sub

    Private Sub PictureBox155_Click(sender As Object, e As EventArgs) Handles PictureBox155.Click
        My.Forms.Form47.Show()

    End Sub

    ''' <summary>
    ''' The last of the six; Form48 belongs to the lowest picture box after 153.
    ''' </summary>
    Private Sub PictureBox154_Click(sender As Object, e As EventArgs) Handles PictureBox154.Click
        My.Forms.Form48.Show()

    End Sub

    ''' <summary>
    ''' This runs only when the check state changes. Until the first toggle, the five controls keep
    ''' the Enabled values they started with.
    ''' </summary>
    Private Sub CheckBox45_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox45.CheckedChanged

        ' Unchecking only blocks editing. The four boxes keep their text, and CheckBox46 keeps its
        ' check state.
        If CheckBox45.Checked = True Then
            ' Together the If and Else branches set Enabled on all five controls to the current
            ' Checked value. Both branches must list the same controls, or one control would be
            ' left out of step.
            RichTextBox30.Enabled = True
            RichTextBox32.Enabled = True
            RichTextBox33.Enabled = True
            RichTextBox34.Enabled = True
            CheckBox46.Enabled = True
        Else
            ' Disabling a rich text box also stops it taking focus. Its text stays readable and is
            ' kept for when the box is enabled again.
            RichTextBox30.Enabled = False
            RichTextBox32.Enabled = False
            RichTextBox33.Enabled = False
            RichTextBox34.Enabled = False
            CheckBox46.Enabled = False
        End If

    End Sub

    Private Sub CheckBox46_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox46.CheckedChanged

    End Sub

    ''' <summary>
    ''' Form1 is opened through its default instance. Form52 is neither closed nor hidden, so both
    ''' stay on screen.
    ''' </summary>
    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        My.Forms.Form1.Show()

    End Sub

    ''' <summary>
    ''' The first access to My.Forms.Form11 below creates the form if needed. Both values are
    ''' therefore in place before the form is first displayed.
    ''' </summary>
    Private Sub Button27_Click_1(sender As Object, e As EventArgs) Handles Button27.Click


        ' The date is copied onto Form11's default instance before Show, so the form opens already
        ' holding it. If that form is already open, it is updated in place.
        My.Forms.Form11.DateTimePicker1.Value = DateTimePicker2.Value
        ' Tags the scheduling form with the event type it is opened for.
        My.Forms.Form11.test.Text = "Oocyte retrieval"
        ' Enabled is set to True on every click, whatever state the test control was left in on
        ' Form11.
        My.Forms.Form11.test.Enabled = True
        ' Called only after the date and text are set. On later clicks an already open Form11
        ' stays where it is and simply shows the new values.
        My.Forms.Form11.Show()

    End Sub

    ''' <summary>
    ''' Form55 is opened through its default instance, modeless like the other navigation buttons.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        My.Forms.Form55.Show()

    End Sub

    Private Sub RadioButton9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton9.CheckedChanged

    End Sub

    ''' <summary>
    ''' Setting NumericUpDown9 inside this handler raises NumericUpDown9_ValueChanged at once. That
    ''' handler updates NumericUpDown8 before this one returns, so after any grade edit both totals
    ''' are current.
    ''' </summary>
    Private Sub NumericUpDown24_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown24.ValueChanged
        ' Recomputes the 2-cell total from all four grade boxes instead of adding the change, so
        ' the result is right whichever box moved. Example: A = 2, B = 1, C = 0, D = 1 gives 4.
        ' A sum past this box's Maximum stops at the Maximum instead of throwing. If the sum equals
        ' the current value, no ValueChanged event follows.
        NumericUpDown9.Value = Math.Min(NumericUpDown24.Value + NumericUpDown28.Value + NumericUpDown36.Value + NumericUpDown32.Value, NumericUpDown9.Maximum)
    End Sub

    Private Sub NumericUpDown28_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown28.ValueChanged
        ' The same four-term sum as NumericUpDown24's handler. All four 2-cell grade handlers must
        ' list identical boxes; if one left a box out, the total would depend on which grade was
        ' edited last.
        NumericUpDown9.Value = Math.Min(NumericUpDown24.Value + NumericUpDown28.Value + NumericUpDown36.Value + NumericUpDown32.Value, NumericUpDown9.Maximum)
    End Sub

    Private Sub NumericUpDown36_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown36.ValueChanged
        ' Because the sum is rebuilt each time, the editing order does not matter. Example: A = 2,
        ' B = 1, C = 0, D = 1 gives 4. Raising C to 3 gives 7, the same as raising A by 3.
        NumericUpDown9.Value = Math.Min(NumericUpDown24.Value + NumericUpDown28.Value + NumericUpDown36.Value + NumericUpDown32.Value, NumericUpDown9.Maximum)

    End Sub

    Private Sub NumericUpDown32_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown32.ValueChanged
        ' The D box completes the 2-cell set. An edit here reaches NumericUpDown8 through the same
        ' two-step chain.
        NumericUpDown9.Value = Math.Min(NumericUpDown24.Value + NumericUpDown28.Value + NumericUpDown36.Value + NumericUpDown32.Value, NumericUpDown9.Maximum)
    End Sub

    ''' <summary>
    ''' Raised both when a 4-cell grade handler sets NumericUpDown10 and when the user edits
    ''' NumericUpDown10 directly. Either way the overall total is rebuilt from all nine stage
    ''' totals, so a directly edited stage total also flows into NumericUpDown8.
    ''' </summary>
    Private Sub NumericUpDown10_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown10.ValueChanged
        ' The overall total is the sum of all nine stage totals. When a grade handler sets a stage
        ' total, that stage's ValueChanged handler runs and lands here, so one grade edit updates
        ' both levels. Example: 2-cell 3, 8-cell 2, blastocyst 1 and the rest 0 give 6.
        NumericUpDown8.Value = Math.Min(NumericUpDown9.Value + NumericUpDown10.Value + NumericUpDown165.Value + NumericUpDown11.Value + NumericUpDown160.Value + NumericUpDown155.Value + NumericUpDown150.Value + NumericUpDown145.Value + NumericUpDown12.Value, NumericUpDown8.Maximum)
    End Sub

    ''' <summary>
    ''' A chain from one grade edit: A goes from 0 to 1 with B = 2, so NumericUpDown10 goes from 2
    ''' to 3, which raises its handler and lifts NumericUpDown8 by 1.
    ''' </summary>
    Private Sub NumericUpDown15_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown15.ValueChanged
        ' 4-cell total, recomputed in full from its four grade boxes.
        NumericUpDown10.Value = Math.Min(NumericUpDown15.Value + NumericUpDown27.Value + NumericUpDown35.Value + NumericUpDown31.Value, NumericUpDown10.Maximum)
    End Sub

    ''' <summary>
    ''' The 4-cell B box, with the same sum as the A box's handler.
    ''' </summary>
    Private Sub NumericUpDown27_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown27.ValueChanged
        NumericUpDown10.Value = Math.Min(NumericUpDown15.Value + NumericUpDown27.Value + NumericUpDown35.Value + NumericUpDown31.Value, NumericUpDown10.Maximum)
    End Sub

    ''' <summary>
    ''' Every grade handler rereads all four boxes, so the total does not depend on the order in
    ''' which the user edits them.
    ''' </summary>
    Private Sub NumericUpDown35_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown35.ValueChanged
        NumericUpDown10.Value = Math.Min(NumericUpDown15.Value + NumericUpDown27.Value + NumericUpDown35.Value + NumericUpDown31.Value, NumericUpDown10.Maximum)

    End Sub

    ''' <summary>
    ''' The 4-cell D box, completing the four handlers that write NumericUpDown10.
    ''' </summary>
    Private Sub NumericUpDown31_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown31.ValueChanged
        NumericUpDown10.Value = Math.Min(NumericUpDown15.Value + NumericUpDown27.Value + NumericUpDown35.Value + NumericUpDown31.Value, NumericUpDown10.Maximum)

    End Sub

    ''' <summary>
    ''' NumericUpDown165 is the 6-cell stage total. It takes third place in the sum to match its
    ''' position in Button45's summary, though addition order does not change the result.
    ''' </summary>
    Private Sub NumericUpDown165_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown165.ValueChanged
        ' Every stage-total handler repeats this nine-term sum, so a stage added to the form has
        ' to be added to each copy.
        NumericUpDown8.Value = Math.Min(NumericUpDown9.Value + NumericUpDown10.Value + NumericUpDown165.Value + NumericUpDown11.Value + NumericUpDown160.Value + NumericUpDown155.Value + NumericUpDown150.Value + NumericUpDown145.Value + NumericUpDown12.Value, NumericUpDown8.Maximum)
    End Sub

    ''' <summary>
    ''' Capping example: for a Maximum of 10, grades 4 + 4 + 3 + 0 = 11 set the 6-cell total to 10.
    ''' The overall total then adds 10, not 11.
    ''' </summary>
    Private Sub NumericUpDown164_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown164.ValueChanged
        ' 6-cell total, recomputed in full from its four grade boxes.
        NumericUpDown165.Value = Math.Min(NumericUpDown164.Value + NumericUpDown163.Value + NumericUpDown162.Value + NumericUpDown161.Value, NumericUpDown165.Maximum)
    End Sub

    ''' <summary>
    ''' The 6-cell B box, with the same four-term sum.
    ''' </summary>
    Private Sub NumericUpDown163_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown163.ValueChanged
        NumericUpDown165.Value = Math.Min(NumericUpDown164.Value + NumericUpDown163.Value + NumericUpDown162.Value + NumericUpDown161.Value, NumericUpDown165.Maximum)

    End Sub

    Private Sub NumericUpDown162_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown162.ValueChanged
        NumericUpDown165.Value = Math.Min(NumericUpDown164.Value + NumericUpDown163.Value + NumericUpDown162.Value + NumericUpDown161.Value, NumericUpDown165.Maximum)
    End Sub

    Private Sub NumericUpDown161_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown161.ValueChanged
        NumericUpDown165.Value = Math.Min(NumericUpDown164.Value + NumericUpDown163.Value + NumericUpDown162.Value + NumericUpDown161.Value, NumericUpDown165.Maximum)

    End Sub

    ''' <summary>
    ''' The 8-cell total NumericUpDown11 feeds the overall total. Its own value comes from the
    ''' handlers of 14, 26, 34 and 30 below.
    ''' </summary>
    Private Sub NumericUpDown11_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown11.ValueChanged
        NumericUpDown8.Value = Math.Min(NumericUpDown9.Value + NumericUpDown10.Value + NumericUpDown165.Value + NumericUpDown11.Value + NumericUpDown160.Value + NumericUpDown155.Value + NumericUpDown150.Value + NumericUpDown145.Value + NumericUpDown12.Value, NumericUpDown8.Maximum)
    End Sub

    Private Sub NumericUpDown14_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown14.ValueChanged
        ' 8-cell total, recomputed in full from its four grade boxes.
        NumericUpDown11.Value = Math.Min(NumericUpDown14.Value + NumericUpDown26.Value + NumericUpDown34.Value + NumericUpDown30.Value, NumericUpDown11.Maximum)
    End Sub

    ''' <summary>
    ''' As in each stage, the grade boxes are not in numeric order: A is 14, B is 26, C is 34 and D
    ''' is 30.
    ''' </summary>
    Private Sub NumericUpDown26_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown26.ValueChanged
        NumericUpDown11.Value = Math.Min(NumericUpDown14.Value + NumericUpDown26.Value + NumericUpDown34.Value + NumericUpDown30.Value, NumericUpDown11.Maximum)
    End Sub

    Private Sub NumericUpDown34_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown34.ValueChanged
        NumericUpDown11.Value = Math.Min(NumericUpDown14.Value + NumericUpDown26.Value + NumericUpDown34.Value + NumericUpDown30.Value, NumericUpDown11.Maximum)
    End Sub

    Private Sub NumericUpDown30_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown30.ValueChanged
        NumericUpDown11.Value = Math.Min(NumericUpDown14.Value + NumericUpDown26.Value + NumericUpDown34.Value + NumericUpDown30.Value, NumericUpDown11.Maximum)
    End Sub

    ''' <summary>
    ''' The 10-cell total NumericUpDown160 triggers the same nine-term rebuild of NumericUpDown8.
    ''' </summary>
    Private Sub NumericUpDown160_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown160.ValueChanged
        NumericUpDown8.Value = Math.Min(NumericUpDown9.Value + NumericUpDown10.Value + NumericUpDown165.Value + NumericUpDown11.Value + NumericUpDown160.Value + NumericUpDown155.Value + NumericUpDown150.Value + NumericUpDown145.Value + NumericUpDown12.Value, NumericUpDown8.Maximum)
    End Sub

    Private Sub NumericUpDown159_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown159.ValueChanged
        ' 10-cell total, recomputed in full from its four grade boxes.
        NumericUpDown160.Value = Math.Min(NumericUpDown159.Value + NumericUpDown158.Value + NumericUpDown157.Value + NumericUpDown156.Value, NumericUpDown160.Maximum)
    End Sub

    Private Sub NumericUpDown158_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown158.ValueChanged
        NumericUpDown160.Value = Math.Min(NumericUpDown159.Value + NumericUpDown158.Value + NumericUpDown157.Value + NumericUpDown156.Value, NumericUpDown160.Maximum)
    End Sub

    Private Sub NumericUpDown157_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown157.ValueChanged
        NumericUpDown160.Value = Math.Min(NumericUpDown159.Value + NumericUpDown158.Value + NumericUpDown157.Value + NumericUpDown156.Value, NumericUpDown160.Maximum)
    End Sub

    Private Sub NumericUpDown156_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown156.ValueChanged
        NumericUpDown160.Value = Math.Min(NumericUpDown159.Value + NumericUpDown158.Value + NumericUpDown157.Value + NumericUpDown156.Value, NumericUpDown160.Maximum)
    End Sub

    ''' <summary>
    ''' The 12-cell total NumericUpDown155 triggers the same rebuild of the overall total.
    ''' </summary>
    Private Sub NumericUpDown155_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown155.ValueChanged
        NumericUpDown8.Value = Math.Min(NumericUpDown9.Value + NumericUpDown10.Value + NumericUpDown165.Value + NumericUpDown11.Value + NumericUpDown160.Value + NumericUpDown155.Value + NumericUpDown150.Value + NumericUpDown145.Value + NumericUpDown12.Value, NumericUpDown8.Maximum)
    End Sub

    Private Sub NumericUpDown154_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown154.ValueChanged
        ' 12-cell total, recomputed in full from its four grade boxes.
        NumericUpDown155.Value = Math.Min(NumericUpDown154.Value + NumericUpDown153.Value + NumericUpDown152.Value + NumericUpDown151.Value, NumericUpDown155.Maximum)
    End Sub

    Private Sub NumericUpDown153_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown153.ValueChanged
        NumericUpDown155.Value = Math.Min(NumericUpDown154.Value + NumericUpDown153.Value + NumericUpDown152.Value + NumericUpDown151.Value, NumericUpDown155.Maximum)
    End Sub

    Private Sub NumericUpDown152_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown152.ValueChanged
        NumericUpDown155.Value = Math.Min(NumericUpDown154.Value + NumericUpDown153.Value + NumericUpDown152.Value + NumericUpDown151.Value, NumericUpDown155.Maximum)
    End Sub

    Private Sub NumericUpDown151_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown151.ValueChanged
        NumericUpDown155.Value = Math.Min(NumericUpDown154.Value + NumericUpDown153.Value + NumericUpDown152.Value + NumericUpDown151.Value, NumericUpDown155.Maximum)

    End Sub

    ''' <summary>
    ''' The 14-cell total NumericUpDown150 triggers the same rebuild of the overall total.
    ''' </summary>
    Private Sub NumericUpDown150_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown150.ValueChanged
        NumericUpDown8.Value = Math.Min(NumericUpDown9.Value + NumericUpDown10.Value + NumericUpDown165.Value + NumericUpDown11.Value + NumericUpDown160.Value + NumericUpDown155.Value + NumericUpDown150.Value + NumericUpDown145.Value + NumericUpDown12.Value, NumericUpDown8.Maximum)
    End Sub

    Private Sub NumericUpDown149_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown149.ValueChanged
        ' 14-cell total, recomputed in full from its four grade boxes.
        NumericUpDown150.Value = Math.Min(NumericUpDown149.Value + NumericUpDown148.Value + NumericUpDown147.Value + NumericUpDown146.Value, NumericUpDown150.Maximum)
    End Sub

    Private Sub NumericUpDown148_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown148.ValueChanged
        NumericUpDown150.Value = Math.Min(NumericUpDown149.Value + NumericUpDown148.Value + NumericUpDown147.Value + NumericUpDown146.Value, NumericUpDown150.Maximum)
    End Sub

    Private Sub NumericUpDown147_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown147.ValueChanged
        NumericUpDown150.Value = Math.Min(NumericUpDown149.Value + NumericUpDown148.Value + NumericUpDown147.Value + NumericUpDown146.Value, NumericUpDown150.Maximum)

    End Sub

    Private Sub NumericUpDown146_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown146.ValueChanged
        NumericUpDown150.Value = Math.Min(NumericUpDown149.Value + NumericUpDown148.Value + NumericUpDown147.Value + NumericUpDown146.Value, NumericUpDown150.Maximum)

    End Sub

    ''' <summary>
    ''' The morula total NumericUpDown145 triggers the same rebuild of the overall total.
    ''' </summary>
    Private Sub NumericUpDown145_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown145.ValueChanged
        NumericUpDown8.Value = Math.Min(NumericUpDown9.Value + NumericUpDown10.Value + NumericUpDown165.Value + NumericUpDown11.Value + NumericUpDown160.Value + NumericUpDown155.Value + NumericUpDown150.Value + NumericUpDown145.Value + NumericUpDown12.Value, NumericUpDown8.Maximum)
    End Sub

    Private Sub NumericUpDown144_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown144.ValueChanged
        ' Morula total, recomputed in full from its four grade boxes.
        NumericUpDown145.Value = Math.Min(NumericUpDown144.Value + NumericUpDown143.Value + NumericUpDown142.Value + NumericUpDown141.Value, NumericUpDown145.Maximum)
    End Sub

    Private Sub NumericUpDown143_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown143.ValueChanged
        NumericUpDown145.Value = Math.Min(NumericUpDown144.Value + NumericUpDown143.Value + NumericUpDown142.Value + NumericUpDown141.Value, NumericUpDown145.Maximum)
    End Sub

    Private Sub NumericUpDown142_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown142.ValueChanged
        NumericUpDown145.Value = Math.Min(NumericUpDown144.Value + NumericUpDown143.Value + NumericUpDown142.Value + NumericUpDown141.Value, NumericUpDown145.Maximum)
    End Sub

    Private Sub NumericUpDown141_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown141.ValueChanged
        NumericUpDown145.Value = Math.Min(NumericUpDown144.Value + NumericUpDown143.Value + NumericUpDown142.Value + NumericUpDown141.Value, NumericUpDown145.Maximum)

    End Sub

    ''' <summary>
    ''' The blastocyst total NumericUpDown12 is the last of the nine terms and triggers the same
    ''' rebuild.
    ''' </summary>
    Private Sub NumericUpDown12_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown12.ValueChanged
        NumericUpDown8.Value = Math.Min(NumericUpDown9.Value + NumericUpDown10.Value + NumericUpDown165.Value + NumericUpDown11.Value + NumericUpDown160.Value + NumericUpDown155.Value + NumericUpDown150.Value + NumericUpDown145.Value + NumericUpDown12.Value, NumericUpDown8.Maximum)

    End Sub

    Private Sub NumericUpDown13_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown13.ValueChanged
        ' Blastocyst total, recomputed in full from its four grade boxes. Setting it raises
        ' NumericUpDown12's handler, which refreshes the overall total.
        NumericUpDown12.Value = Math.Min(NumericUpDown13.Value + NumericUpDown25.Value + NumericUpDown33.Value + NumericUpDown29.Value, NumericUpDown12.Maximum)
    End Sub

    Private Sub NumericUpDown25_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown25.ValueChanged
        NumericUpDown12.Value = Math.Min(NumericUpDown13.Value + NumericUpDown25.Value + NumericUpDown33.Value + NumericUpDown29.Value, NumericUpDown12.Maximum)

    End Sub

    Private Sub NumericUpDown33_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown33.ValueChanged
        NumericUpDown12.Value = Math.Min(NumericUpDown13.Value + NumericUpDown25.Value + NumericUpDown33.Value + NumericUpDown29.Value, NumericUpDown12.Maximum)

    End Sub

    Private Sub NumericUpDown29_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown29.ValueChanged
        NumericUpDown12.Value = Math.Min(NumericUpDown13.Value + NumericUpDown25.Value + NumericUpDown33.Value + NumericUpDown29.Value, NumericUpDown12.Maximum)
    End Sub

    ''' <summary>
    ''' If the new overall sum equals NumericUpDown8's current value, NumericUpDown8 raises no
    ''' event. That happens, for example, when a stage rises by 1 while the overall total is already
    ''' capped at its Maximum.
    ''' </summary>
    Private Sub NumericUpDown9_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown9.ValueChanged
        ' The 2-cell total feeds the overall total like the other eight stage totals.
        NumericUpDown8.Value = Math.Min(NumericUpDown9.Value + NumericUpDown10.Value + NumericUpDown165.Value + NumericUpDown11.Value + NumericUpDown160.Value + NumericUpDown155.Value + NumericUpDown150.Value + NumericUpDown145.Value + NumericUpDown12.Value, NumericUpDown8.Maximum)
    End Sub

    Private Sub NumericUpDown194_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown194.ValueChanged
        ' Fresh cycle: each stage total is recomputed in full from its grade A to C boxes, and
        ' each stage total then recomputes NumericUpDown197 from the six stage totals.
        NumericUpDown196.Value = Math.Min(NumericUpDown194.Value + NumericUpDown192.Value + NumericUpDown190.Value, NumericUpDown196.Maximum)
    End Sub

    ''' <summary>
    ''' A three-term sum: this group has no D grade box, matching the A to C entries that Button45
    ''' writes for it.
    ''' </summary>
    Private Sub NumericUpDown192_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown192.ValueChanged
        NumericUpDown196.Value = Math.Min(NumericUpDown194.Value + NumericUpDown192.Value + NumericUpDown190.Value, NumericUpDown196.Maximum)
    End Sub

    Private Sub NumericUpDown190_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown190.ValueChanged
        NumericUpDown196.Value = Math.Min(NumericUpDown194.Value + NumericUpDown192.Value + NumericUpDown190.Value, NumericUpDown196.Maximum)
    End Sub

    ''' <summary>
    ''' NumericUpDown196 is this group's 8-cell total. A change to it rebuilds NumericUpDown197 from
    ''' all six stage totals. Example: 8-cell 2, morula 1, blastocyst 3 and the rest 0 gives 6.
    ''' </summary>
    Private Sub NumericUpDown196_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown196.ValueChanged
        NumericUpDown197.Value = Math.Min(NumericUpDown196.Value + NumericUpDown117.Value + NumericUpDown121.Value + NumericUpDown184.Value + NumericUpDown188.Value + NumericUpDown195.Value, NumericUpDown197.Maximum)
    End Sub

    ''' <summary>
    ''' The 10-cell total NumericUpDown117 is rebuilt from grades 116, 115 and 114, each of whose
    ''' handlers carries the same sum.
    ''' </summary>
    Private Sub NumericUpDown116_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown116.ValueChanged
        NumericUpDown117.Value = Math.Min(NumericUpDown116.Value + NumericUpDown115.Value + NumericUpDown114.Value, NumericUpDown117.Maximum)
    End Sub

    Private Sub NumericUpDown115_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown115.ValueChanged
        NumericUpDown117.Value = Math.Min(NumericUpDown116.Value + NumericUpDown115.Value + NumericUpDown114.Value, NumericUpDown117.Maximum)
    End Sub

    Private Sub NumericUpDown114_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown114.ValueChanged
        NumericUpDown117.Value = Math.Min(NumericUpDown116.Value + NumericUpDown115.Value + NumericUpDown114.Value, NumericUpDown117.Maximum)
    End Sub

    ''' <summary>
    ''' Every stage total in this group carries an identical six-term sum. A stage added to the
    ''' group has to go into each copy and into Button45's Label806 summary.
    ''' </summary>
    Private Sub NumericUpDown117_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown117.ValueChanged
        NumericUpDown197.Value = Math.Min(NumericUpDown196.Value + NumericUpDown117.Value + NumericUpDown121.Value + NumericUpDown184.Value + NumericUpDown188.Value + NumericUpDown195.Value, NumericUpDown197.Maximum)
    End Sub

    ''' <summary>
    ''' The 12-cell total NumericUpDown121 is rebuilt from grades 120, 119 and 118.
    ''' </summary>
    Private Sub NumericUpDown120_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown120.ValueChanged
        NumericUpDown121.Value = Math.Min(NumericUpDown120.Value + NumericUpDown119.Value + NumericUpDown118.Value, NumericUpDown121.Maximum)
    End Sub

    Private Sub NumericUpDown119_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown119.ValueChanged
        NumericUpDown121.Value = Math.Min(NumericUpDown120.Value + NumericUpDown119.Value + NumericUpDown118.Value, NumericUpDown121.Maximum)
    End Sub

    Private Sub NumericUpDown118_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown118.ValueChanged
        NumericUpDown121.Value = Math.Min(NumericUpDown120.Value + NumericUpDown119.Value + NumericUpDown118.Value, NumericUpDown121.Maximum)
    End Sub

    Private Sub NumericUpDown121_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown121.ValueChanged
        NumericUpDown197.Value = Math.Min(NumericUpDown196.Value + NumericUpDown117.Value + NumericUpDown121.Value + NumericUpDown184.Value + NumericUpDown188.Value + NumericUpDown195.Value, NumericUpDown197.Maximum)
    End Sub

    ''' <summary>
    ''' The 14-cell total NumericUpDown184 is rebuilt from grades 183, 182 and 122.
    ''' </summary>
    Private Sub NumericUpDown183_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown183.ValueChanged
        NumericUpDown184.Value = Math.Min(NumericUpDown183.Value + NumericUpDown182.Value + NumericUpDown122.Value, NumericUpDown184.Maximum)
    End Sub

    Private Sub NumericUpDown182_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown182.ValueChanged
        NumericUpDown184.Value = Math.Min(NumericUpDown183.Value + NumericUpDown182.Value + NumericUpDown122.Value, NumericUpDown184.Maximum)
    End Sub

    ''' <summary>
    ''' NumericUpDown122, numbered apart from the rest of this group, is the 14-cell C grade and
    ''' sums into NumericUpDown184 like 183 and 182.
    ''' </summary>
    Private Sub NumericUpDown122_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown122.ValueChanged
        NumericUpDown184.Value = Math.Min(NumericUpDown183.Value + NumericUpDown182.Value + NumericUpDown122.Value, NumericUpDown184.Maximum)
    End Sub

    Private Sub NumericUpDown184_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown184.ValueChanged
        NumericUpDown197.Value = Math.Min(NumericUpDown196.Value + NumericUpDown117.Value + NumericUpDown121.Value + NumericUpDown184.Value + NumericUpDown188.Value + NumericUpDown195.Value, NumericUpDown197.Maximum)
    End Sub

    ''' <summary>
    ''' The morula total NumericUpDown188 is rebuilt from grades 187, 186 and 185.
    ''' </summary>
    Private Sub NumericUpDown187_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown187.ValueChanged
        NumericUpDown188.Value = Math.Min(NumericUpDown187.Value + NumericUpDown186.Value + NumericUpDown185.Value, NumericUpDown188.Maximum)
    End Sub

    Private Sub NumericUpDown186_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown186.ValueChanged
        NumericUpDown188.Value = Math.Min(NumericUpDown187.Value + NumericUpDown186.Value + NumericUpDown185.Value, NumericUpDown188.Maximum)
    End Sub

    Private Sub NumericUpDown185_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown185.ValueChanged
        NumericUpDown188.Value = Math.Min(NumericUpDown187.Value + NumericUpDown186.Value + NumericUpDown185.Value, NumericUpDown188.Maximum)
    End Sub

    Private Sub NumericUpDown188_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown188.ValueChanged
        NumericUpDown197.Value = Math.Min(NumericUpDown196.Value + NumericUpDown117.Value + NumericUpDown121.Value + NumericUpDown184.Value + NumericUpDown188.Value + NumericUpDown195.Value, NumericUpDown197.Maximum)
    End Sub

    ''' <summary>
    ''' The blastocyst total NumericUpDown195 is rebuilt from grades 193, 191 and 189.
    ''' </summary>
    Private Sub NumericUpDown193_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown193.ValueChanged
        NumericUpDown195.Value = Math.Min(NumericUpDown193.Value + NumericUpDown191.Value + NumericUpDown189.Value, NumericUpDown195.Maximum)
    End Sub

    Private Sub NumericUpDown191_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown191.ValueChanged
        NumericUpDown195.Value = Math.Min(NumericUpDown193.Value + NumericUpDown191.Value + NumericUpDown189.Value, NumericUpDown195.Maximum)
    End Sub

    Private Sub NumericUpDown189_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown189.ValueChanged
        NumericUpDown195.Value = Math.Min(NumericUpDown193.Value + NumericUpDown191.Value + NumericUpDown189.Value, NumericUpDown195.Maximum)
    End Sub

    ''' <summary>
    ''' The last stage total of this group. Like the others, it rebuilds NumericUpDown197 in full
    ''' instead of adding its change.
    ''' </summary>
    Private Sub NumericUpDown195_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown195.ValueChanged
        NumericUpDown197.Value = Math.Min(NumericUpDown196.Value + NumericUpDown117.Value + NumericUpDown121.Value + NumericUpDown184.Value + NumericUpDown188.Value + NumericUpDown195.Value, NumericUpDown197.Maximum)
    End Sub

    Private Sub NumericUpDown58_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown58.ValueChanged
        ' Frozen cycle: each stage total is recomputed in full from its grade A to C boxes, and
        ' each stage total then recomputes NumericUpDown65 from the six stage totals.
        NumericUpDown62.Value = Math.Min(NumericUpDown58.Value + NumericUpDown54.Value + NumericUpDown50.Value, NumericUpDown62.Maximum)
    End Sub

    Private Sub NumericUpDown54_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown54.ValueChanged
        NumericUpDown62.Value = Math.Min(NumericUpDown58.Value + NumericUpDown54.Value + NumericUpDown50.Value, NumericUpDown62.Maximum)
    End Sub

    Private Sub NumericUpDown50_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown50.ValueChanged
        NumericUpDown62.Value = Math.Min(NumericUpDown58.Value + NumericUpDown54.Value + NumericUpDown50.Value, NumericUpDown62.Maximum)
    End Sub

    ''' <summary>
    ''' NumericUpDown62 is this group's 8-cell total. The group total is NumericUpDown65, which
    ''' Button45 tests before building Label808.
    ''' </summary>
    Private Sub NumericUpDown62_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown62.ValueChanged
        NumericUpDown65.Value = Math.Min(NumericUpDown62.Value + NumericUpDown181.Value + NumericUpDown177.Value + NumericUpDown173.Value + NumericUpDown169.Value + NumericUpDown61.Value, NumericUpDown65.Maximum)
    End Sub

    ''' <summary>
    ''' The 10-cell total NumericUpDown181 is rebuilt from grades 180, 179 and 178.
    ''' </summary>
    Private Sub NumericUpDown180_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown180.ValueChanged
        NumericUpDown181.Value = Math.Min(NumericUpDown180.Value + NumericUpDown179.Value + NumericUpDown178.Value, NumericUpDown181.Maximum)
    End Sub

    Private Sub NumericUpDown179_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown179.ValueChanged
        NumericUpDown181.Value = Math.Min(NumericUpDown180.Value + NumericUpDown179.Value + NumericUpDown178.Value, NumericUpDown181.Maximum)
    End Sub

    Private Sub NumericUpDown178_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown178.ValueChanged
        NumericUpDown181.Value = Math.Min(NumericUpDown180.Value + NumericUpDown179.Value + NumericUpDown178.Value, NumericUpDown181.Maximum)
    End Sub

    ''' <summary>
    ''' The same six-term sum as the other stage totals of this group, capped at NumericUpDown65's
    ''' Maximum.
    ''' </summary>
    Private Sub NumericUpDown181_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown181.ValueChanged
        NumericUpDown65.Value = Math.Min(NumericUpDown62.Value + NumericUpDown181.Value + NumericUpDown177.Value + NumericUpDown173.Value + NumericUpDown169.Value + NumericUpDown61.Value, NumericUpDown65.Maximum)
    End Sub

    ''' <summary>
    ''' The 12-cell total NumericUpDown177 is rebuilt from grades 176, 175 and 174.
    ''' </summary>
    Private Sub NumericUpDown176_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown176.ValueChanged
        NumericUpDown177.Value = Math.Min(NumericUpDown176.Value + NumericUpDown175.Value + NumericUpDown174.Value, NumericUpDown177.Maximum)
    End Sub

    Private Sub NumericUpDown175_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown175.ValueChanged
        NumericUpDown177.Value = Math.Min(NumericUpDown176.Value + NumericUpDown175.Value + NumericUpDown174.Value, NumericUpDown177.Maximum)
    End Sub

    Private Sub NumericUpDown174_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown174.ValueChanged
        NumericUpDown177.Value = Math.Min(NumericUpDown176.Value + NumericUpDown175.Value + NumericUpDown174.Value, NumericUpDown177.Maximum)
    End Sub

    Private Sub NumericUpDown177_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown177.ValueChanged
        NumericUpDown65.Value = Math.Min(NumericUpDown62.Value + NumericUpDown181.Value + NumericUpDown177.Value + NumericUpDown173.Value + NumericUpDown169.Value + NumericUpDown61.Value, NumericUpDown65.Maximum)
    End Sub

    ''' <summary>
    ''' The 14-cell total NumericUpDown173 is rebuilt from grades 172, 171 and 170.
    ''' </summary>
    Private Sub NumericUpDown172_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown172.ValueChanged
        NumericUpDown173.Value = Math.Min(NumericUpDown172.Value + NumericUpDown171.Value + NumericUpDown170.Value, NumericUpDown173.Maximum)
    End Sub

    Private Sub NumericUpDown171_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown171.ValueChanged
        NumericUpDown173.Value = Math.Min(NumericUpDown172.Value + NumericUpDown171.Value + NumericUpDown170.Value, NumericUpDown173.Maximum)
    End Sub

    Private Sub NumericUpDown170_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown170.ValueChanged
        NumericUpDown173.Value = Math.Min(NumericUpDown172.Value + NumericUpDown171.Value + NumericUpDown170.Value, NumericUpDown173.Maximum)
    End Sub

    Private Sub NumericUpDown173_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown173.ValueChanged
        NumericUpDown65.Value = Math.Min(NumericUpDown62.Value + NumericUpDown181.Value + NumericUpDown177.Value + NumericUpDown173.Value + NumericUpDown169.Value + NumericUpDown61.Value, NumericUpDown65.Maximum)
    End Sub

    ''' <summary>
    ''' The morula total NumericUpDown169 is rebuilt from grades 168, 167 and 166.
    ''' </summary>
    Private Sub NumericUpDown168_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown168.ValueChanged
        NumericUpDown169.Value = Math.Min(NumericUpDown168.Value + NumericUpDown167.Value + NumericUpDown166.Value, NumericUpDown169.Maximum)
    End Sub

    Private Sub NumericUpDown167_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown167.ValueChanged
        NumericUpDown169.Value = Math.Min(NumericUpDown168.Value + NumericUpDown167.Value + NumericUpDown166.Value, NumericUpDown169.Maximum)
    End Sub

    Private Sub NumericUpDown166_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown166.ValueChanged
        NumericUpDown169.Value = Math.Min(NumericUpDown168.Value + NumericUpDown167.Value + NumericUpDown166.Value, NumericUpDown169.Maximum)
    End Sub

    Private Sub NumericUpDown169_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown169.ValueChanged
        NumericUpDown65.Value = Math.Min(NumericUpDown62.Value + NumericUpDown181.Value + NumericUpDown177.Value + NumericUpDown173.Value + NumericUpDown169.Value + NumericUpDown61.Value, NumericUpDown65.Maximum)
    End Sub

    ''' <summary>
    ''' The blastocyst total NumericUpDown61 is rebuilt from grades 57, 53 and 49, which are
    ''' numbered among the low boxes like the 8-cell stage.
    ''' </summary>
    Private Sub NumericUpDown57_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown57.ValueChanged
        NumericUpDown61.Value = Math.Min(NumericUpDown57.Value + NumericUpDown53.Value + NumericUpDown49.Value, NumericUpDown61.Maximum)
    End Sub

    Private Sub NumericUpDown53_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown53.ValueChanged
        NumericUpDown61.Value = Math.Min(NumericUpDown57.Value + NumericUpDown53.Value + NumericUpDown49.Value, NumericUpDown61.Maximum)
    End Sub

    Private Sub NumericUpDown49_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown49.ValueChanged
        NumericUpDown61.Value = Math.Min(NumericUpDown57.Value + NumericUpDown53.Value + NumericUpDown49.Value, NumericUpDown61.Maximum)
    End Sub

    ''' <summary>
    ''' Example: 8-cell 1, 12-cell 2, blastocyst 2 and the rest 0 set NumericUpDown65 to 5.
    ''' </summary>
    Private Sub NumericUpDown61_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown61.ValueChanged
        NumericUpDown65.Value = Math.Min(NumericUpDown62.Value + NumericUpDown181.Value + NumericUpDown177.Value + NumericUpDown173.Value + NumericUpDown169.Value + NumericUpDown61.Value, NumericUpDown65.Maximum)
    End Sub

    Private Sub NumericUpDown234_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown234.ValueChanged
        ' GroupBox28: each grade box recomputes its stage total. These stages have no group total,
        ' so a stage total that has a handler (237, 222) recomputes itself from its grade boxes.
        NumericUpDown237.Value = Math.Min(NumericUpDown234.Value + NumericUpDown231.Value + NumericUpDown228.Value + NumericUpDown225.Value, NumericUpDown237.Maximum)
    End Sub

    Private Sub NumericUpDown231_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown231.ValueChanged
        NumericUpDown237.Value = Math.Min(NumericUpDown234.Value + NumericUpDown231.Value + NumericUpDown228.Value + NumericUpDown225.Value, NumericUpDown237.Maximum)
    End Sub

    Private Sub NumericUpDown228_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown228.ValueChanged
        NumericUpDown237.Value = Math.Min(NumericUpDown234.Value + NumericUpDown231.Value + NumericUpDown228.Value + NumericUpDown225.Value, NumericUpDown237.Maximum)
    End Sub

    Private Sub NumericUpDown225_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown225.ValueChanged
        NumericUpDown237.Value = Math.Min(NumericUpDown234.Value + NumericUpDown231.Value + NumericUpDown228.Value + NumericUpDown225.Value, NumericUpDown237.Maximum)
    End Sub

    ''' <summary>
    ''' Because it recomputes itself, a value typed straight into NumericUpDown237 is replaced by
    ''' the grade sum as soon as it changes. The assignment raises this handler once more only if
    ''' the value moved, and that second pass finds the sum equal and stops.
    ''' </summary>
    Private Sub NumericUpDown237_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown237.ValueChanged
        NumericUpDown237.Value = Math.Min(NumericUpDown234.Value + NumericUpDown231.Value + NumericUpDown228.Value + NumericUpDown225.Value, NumericUpDown237.Maximum)
    End Sub

    ''' <summary>
    ''' NumericUpDown202 is rebuilt from the four grades 201, 200, 199 and 198. Each of their
    ''' handlers repeats the same sum.
    ''' </summary>
    Private Sub NumericUpDown201_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown201.ValueChanged
        NumericUpDown202.Value = Math.Min(NumericUpDown201.Value + NumericUpDown200.Value + NumericUpDown199.Value + NumericUpDown198.Value, NumericUpDown202.Maximum)
    End Sub

    Private Sub NumericUpDown200_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown200.ValueChanged
        NumericUpDown202.Value = Math.Min(NumericUpDown201.Value + NumericUpDown200.Value + NumericUpDown199.Value + NumericUpDown198.Value, NumericUpDown202.Maximum)
    End Sub

    Private Sub NumericUpDown199_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown199.ValueChanged
        NumericUpDown202.Value = Math.Min(NumericUpDown201.Value + NumericUpDown200.Value + NumericUpDown199.Value + NumericUpDown198.Value, NumericUpDown202.Maximum)
    End Sub

    Private Sub NumericUpDown198_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown198.ValueChanged
        NumericUpDown202.Value = Math.Min(NumericUpDown201.Value + NumericUpDown200.Value + NumericUpDown199.Value + NumericUpDown198.Value, NumericUpDown202.Maximum)
    End Sub

    ''' <summary>
    ''' NumericUpDown236 is rebuilt from 233, 230, 227 and 224. These grades step by three and
    ''' interleave with two other stages: 234, 231, 228 and 225 feed 237, and 232, 229, 226 and 223
    ''' feed 235.
    ''' </summary>
    Private Sub NumericUpDown233_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown233.ValueChanged
        NumericUpDown236.Value = Math.Min(NumericUpDown233.Value + NumericUpDown230.Value + NumericUpDown227.Value + NumericUpDown224.Value, NumericUpDown236.Maximum)
    End Sub

    Private Sub NumericUpDown230_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown230.ValueChanged
        NumericUpDown236.Value = Math.Min(NumericUpDown233.Value + NumericUpDown230.Value + NumericUpDown227.Value + NumericUpDown224.Value, NumericUpDown236.Maximum)
    End Sub

    Private Sub NumericUpDown227_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown227.ValueChanged
        NumericUpDown236.Value = Math.Min(NumericUpDown233.Value + NumericUpDown230.Value + NumericUpDown227.Value + NumericUpDown224.Value, NumericUpDown236.Maximum)
    End Sub

    Private Sub NumericUpDown224_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown224.ValueChanged
        NumericUpDown236.Value = Math.Min(NumericUpDown233.Value + NumericUpDown230.Value + NumericUpDown227.Value + NumericUpDown224.Value, NumericUpDown236.Maximum)
    End Sub

    ''' <summary>
    ''' NumericUpDown207 is rebuilt from grades 206 down to 203.
    ''' </summary>
    Private Sub NumericUpDown206_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown206.ValueChanged
        NumericUpDown207.Value = Math.Min(NumericUpDown206.Value + NumericUpDown205.Value + NumericUpDown204.Value + NumericUpDown203.Value, NumericUpDown207.Maximum)
    End Sub

    Private Sub NumericUpDown205_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown205.ValueChanged
        NumericUpDown207.Value = Math.Min(NumericUpDown206.Value + NumericUpDown205.Value + NumericUpDown204.Value + NumericUpDown203.Value, NumericUpDown207.Maximum)
    End Sub

    Private Sub NumericUpDown204_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown204.ValueChanged
        NumericUpDown207.Value = Math.Min(NumericUpDown206.Value + NumericUpDown205.Value + NumericUpDown204.Value + NumericUpDown203.Value, NumericUpDown207.Maximum)
    End Sub

    Private Sub NumericUpDown203_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown203.ValueChanged
        NumericUpDown207.Value = Math.Min(NumericUpDown206.Value + NumericUpDown205.Value + NumericUpDown204.Value + NumericUpDown203.Value, NumericUpDown207.Maximum)
    End Sub

    ''' <summary>
    ''' NumericUpDown212 is rebuilt from grades 211 down to 208.
    ''' </summary>
    Private Sub NumericUpDown211_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown211.ValueChanged
        NumericUpDown212.Value = Math.Min(NumericUpDown211.Value + NumericUpDown210.Value + NumericUpDown209.Value + NumericUpDown208.Value, NumericUpDown212.Maximum)
    End Sub

    Private Sub NumericUpDown210_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown210.ValueChanged
        NumericUpDown212.Value = Math.Min(NumericUpDown211.Value + NumericUpDown210.Value + NumericUpDown209.Value + NumericUpDown208.Value, NumericUpDown212.Maximum)
    End Sub

    Private Sub NumericUpDown209_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown209.ValueChanged
        NumericUpDown212.Value = Math.Min(NumericUpDown211.Value + NumericUpDown210.Value + NumericUpDown209.Value + NumericUpDown208.Value, NumericUpDown212.Maximum)
    End Sub

    Private Sub NumericUpDown208_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown208.ValueChanged
        NumericUpDown212.Value = Math.Min(NumericUpDown211.Value + NumericUpDown210.Value + NumericUpDown209.Value + NumericUpDown208.Value, NumericUpDown212.Maximum)
    End Sub

    ''' <summary>
    ''' NumericUpDown217 is rebuilt from grades 216 down to 213.
    ''' </summary>
    Private Sub NumericUpDown216_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown216.ValueChanged
        NumericUpDown217.Value = Math.Min(NumericUpDown216.Value + NumericUpDown215.Value + NumericUpDown214.Value + NumericUpDown213.Value, NumericUpDown217.Maximum)
    End Sub

    Private Sub NumericUpDown215_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown215.ValueChanged
        NumericUpDown217.Value = Math.Min(NumericUpDown216.Value + NumericUpDown215.Value + NumericUpDown214.Value + NumericUpDown213.Value, NumericUpDown217.Maximum)
    End Sub

    Private Sub NumericUpDown214_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown214.ValueChanged
        NumericUpDown217.Value = Math.Min(NumericUpDown216.Value + NumericUpDown215.Value + NumericUpDown214.Value + NumericUpDown213.Value, NumericUpDown217.Maximum)
    End Sub

    Private Sub NumericUpDown213_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown213.ValueChanged
        NumericUpDown217.Value = Math.Min(NumericUpDown216.Value + NumericUpDown215.Value + NumericUpDown214.Value + NumericUpDown213.Value, NumericUpDown217.Maximum)
    End Sub

    ''' <summary>
    ''' NumericUpDown222 is rebuilt from grades 221 down to 218.
    ''' </summary>
    Private Sub NumericUpDown221_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown221.ValueChanged
        NumericUpDown222.Value = Math.Min(NumericUpDown221.Value + NumericUpDown220.Value + NumericUpDown219.Value + NumericUpDown218.Value, NumericUpDown222.Maximum)
    End Sub

    Private Sub NumericUpDown220_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown220.ValueChanged
        NumericUpDown222.Value = Math.Min(NumericUpDown221.Value + NumericUpDown220.Value + NumericUpDown219.Value + NumericUpDown218.Value, NumericUpDown222.Maximum)
    End Sub

    Private Sub NumericUpDown219_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown219.ValueChanged
        NumericUpDown222.Value = Math.Min(NumericUpDown221.Value + NumericUpDown220.Value + NumericUpDown219.Value + NumericUpDown218.Value, NumericUpDown222.Maximum)
    End Sub

    Private Sub NumericUpDown218_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown218.ValueChanged
        NumericUpDown222.Value = Math.Min(NumericUpDown221.Value + NumericUpDown220.Value + NumericUpDown219.Value + NumericUpDown218.Value, NumericUpDown222.Maximum)
    End Sub

    ''' <summary>
    ''' Like NumericUpDown237, this total recomputes itself, so a value typed into it settles back
    ''' to the sum of 221, 220, 219 and 218 after at most one extra pass.
    ''' </summary>
    Private Sub NumericUpDown222_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown222.ValueChanged
        NumericUpDown222.Value = Math.Min(NumericUpDown221.Value + NumericUpDown220.Value + NumericUpDown219.Value + NumericUpDown218.Value, NumericUpDown222.Maximum)
    End Sub

    ''' <summary>
    ''' NumericUpDown235 is rebuilt from 232, 229, 226 and 223, the third of the interleaved
    ''' step-of-three sets.
    ''' </summary>
    Private Sub NumericUpDown232_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown232.ValueChanged
        NumericUpDown235.Value = Math.Min(NumericUpDown232.Value + NumericUpDown229.Value + NumericUpDown226.Value + NumericUpDown223.Value, NumericUpDown235.Maximum)
    End Sub

    Private Sub NumericUpDown229_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown229.ValueChanged
        NumericUpDown235.Value = Math.Min(NumericUpDown232.Value + NumericUpDown229.Value + NumericUpDown226.Value + NumericUpDown223.Value, NumericUpDown235.Maximum)
    End Sub

    Private Sub NumericUpDown226_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown226.ValueChanged
        NumericUpDown235.Value = Math.Min(NumericUpDown232.Value + NumericUpDown229.Value + NumericUpDown226.Value + NumericUpDown223.Value, NumericUpDown235.Maximum)
    End Sub

    ''' <summary>
    ''' Capped at NumericUpDown235's Maximum like every other total here, so a large grade sum fills
    ''' the box instead of raising an error.
    ''' </summary>
    Private Sub NumericUpDown223_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown223.ValueChanged
        NumericUpDown235.Value = Math.Min(NumericUpDown232.Value + NumericUpDown229.Value + NumericUpDown226.Value + NumericUpDown223.Value, NumericUpDown235.Maximum)
    End Sub
End Class
