' Builds a 28-day treatment calendar on this form and fills it from either fixed frozen-protocol
' options or a custom protocol's saved day ranges and doses. Each calendar cell is a PictureBox
' marker in a row such as GA or GAN, paired with a dose RichTextBox whose name adds a D, for
' example GA5 with GAD5. The marker's Tag holds the string "gray", "red" or "green", and its Image
' is copied from the matching red, gray or green picture, so code that reads a cell's state uses
' the Tag. The filling buttons set markers to red or gray, and a click on a marker then moves it
' one step through gray, red and green. Label128 shows the caption of the last protocol applied,
' and Button11 sends the custom protocol captions to Form4.
Partial Public Class Form52
    Inherits Form

    ''' <summary>
    ''' Fills the calendar from whichever options are checked. Each option is a separate If, not
    ''' ElseIf, so several can apply in one click. Later blocks overwrite Label128, Label131, pre
    ''' and posts written by earlier ones. For example, with RadioButton3 and CheckBox5 both checked,
    ''' Label131 ends with the endometrial thickness text. Keep this order if the blocks are
    ''' rearranged.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click


        ' These three cells are reset on every click, so unchecking CheckBox5 and clicking again
        ' removes the Wheat highlight. Nothing else is cleared here: red markers, "?" doses and
        ' pink E cells from earlier clicks stay on the calendar.
        ET8.BackColor = Color.White
        ET9.BackColor = Color.White
        ET10.BackColor = Color.White


        ' Marks GA21 to GA28 red with a 1mg dose and GA1 to GA8 red with "?". Tag is set together
        ' with Image, so a later click on one of these cells moves it from red to green rather
        ' than starting from gray.
        If RadioButton6.Checked = True Then
            Label128.Text = "Frozen protocol"
            GAD21.Text = "1mg"
            GA21.Image = red.Image
            GA21.Tag = "red"
            GAD22.Text = "1mg"
            GA22.Image = red.Image
            GA22.Tag = "red"
            GAD23.Text = "1mg"
            GA23.Image = red.Image
            GA23.Tag = "red"
            GAD24.Text = "1mg"
            GA24.Image = red.Image
            GA24.Tag = "red"
            GAD25.Text = "1mg"
            GA25.Image = red.Image
            GA25.Tag = "red"
            GAD26.Text = "1mg"
            GA26.Image = red.Image
            GA26.Tag = "red"
            GAD27.Text = "1mg"
            GA27.Image = red.Image
            GA27.Tag = "red"
            GAD28.Text = "1mg"
            GA28.Image = red.Image
            GA28.Tag = "red"

            ' Days 1 to 8 get "?" instead of a dose, so with this option the GA row shows 16 red
            ' cells: eight with 1mg and eight with "?".
            GAD1.Text = "?"
            GA1.Image = red.Image
            GA1.Tag = "red"
            GAD2.Text = "?"
            GA2.Image = red.Image
            GA2.Tag = "red"
            GAD3.Text = "?"
            GA3.Image = red.Image
            GA3.Tag = "red"
            GAD4.Text = "?"
            GA4.Image = red.Image
            GA4.Tag = "red"
            GAD5.Text = "?"
            GA5.Image = red.Image
            GA5.Tag = "red"
            GAD6.Text = "?"
            GA6.Image = red.Image
            GA6.Tag = "red"
            GAD7.Text = "?"
            GA7.Image = red.Image
            GA7.Tag = "red"
            GAD8.Text = "?"
            GA8.Image = red.Image
            GA8.Tag = "red"
            ' E1 is the only E cell this block touches. It gets a "?" and a pink background.
            E1.Text = "?"
            E1.BackColor = Color.LightPink
            Label131.Text = "Start by GnRH agonist on day 21"
        End If
        ' Writes the same GA and E1 cells as the RadioButton6 block, but sets pre instead of
        ' Label131. With only this option checked, Label131 keeps whatever text an earlier click
        ' left in it.
        If RadioButton5.Checked = True Then
            Label128.Text = "Frozen protocol"
            pre.Text = "COCs is give for at least 25 days. GnRH should start at day 21 of COCs."
            GAD21.Text = "1mg"
            GA21.Image = red.Image
            GA21.Tag = "red"
            GAD22.Text = "1mg"
            GA22.Image = red.Image
            GA22.Tag = "red"
            GAD23.Text = "1mg"
            GA23.Image = red.Image
            GA23.Tag = "red"
            GAD24.Text = "1mg"
            GA24.Image = red.Image
            GA24.Tag = "red"
            GAD25.Text = "1mg"
            GA25.Image = red.Image
            GA25.Tag = "red"
            GAD26.Text = "1mg"
            GA26.Image = red.Image
            GA26.Tag = "red"
            GAD27.Text = "1mg"
            GA27.Image = red.Image
            GA27.Tag = "red"
            GAD28.Text = "1mg"
            GA28.Image = red.Image
            GA28.Tag = "red"

            GAD1.Text = "?"
            GA1.Image = red.Image
            GA1.Tag = "red"
            GAD2.Text = "?"
            GA2.Image = red.Image
            GA2.Tag = "red"
            GAD3.Text = "?"
            GA3.Image = red.Image
            GA3.Tag = "red"
            GAD4.Text = "?"
            GA4.Image = red.Image
            GA4.Tag = "red"
            GAD5.Text = "?"
            GA5.Image = red.Image
            GA5.Tag = "red"
            GAD6.Text = "?"
            GA6.Image = red.Image
            GA6.Tag = "red"
            GAD7.Text = "?"
            GA7.Image = red.Image
            GA7.Tag = "red"
            GAD8.Text = "?"
            GA8.Image = red.Image
            GA8.Tag = "red"
            E1.Text = "?"
            E1.BackColor = Color.LightPink
        End If
        ' Only colors E21 and gives it no text, while E1 gets both "?" and pink. Compare the
        ' RadioButton4 block, which does both on E25.
        If RadioButton3.Checked = True Then
            Label128.Text = "Frozen protocol"
            E21.BackColor = Color.LightPink
            E1.Text = "?"
            E1.BackColor = Color.LightPink
            Label131.Text = "Start by checking serum progesterone day 21"
        End If
        ' This block touches no GA marker and no ET cell. It only marks E25 and writes pre and
        ' Label131, so it overwrites any pre text set by RadioButton5.
        If RadioButton4.Checked = True Then
            Label128.Text = "Frozen protocol"
            E25.BackColor = Color.LightPink
            E25.Text = "?"
            pre.Text = "COCs for 21 days - Check E2 3 days after discontinuation"
            Label131.Text = "Start by checking serum estradiol 3 days after discontinuation of COCs e.g. day 25"
        End If
        ' This is the only block that colors ET8 to ET10. The white reset at the top depends on
        ' this: those cells turn Wheat only while this box is checked at the moment of the click.
        If CheckBox5.Checked = True Then
            Label128.Text = "Frozen protocol"
            Label131.Text = "Check endometrial thickness between day 8 and day 10"
            ET8.BackColor = Color.Wheat
            ET9.BackColor = Color.Wheat
            ET10.BackColor = Color.Wheat
            posts.Text = "Estradiol 2mg till strip ultrasound is performed between day 8-10"
        End If
        ' Runs after CheckBox5, so with both checked posts holds the progesterone text and the
        ' estradiol text is lost.
        If CheckBox4.Checked = True Then
            Label128.Text = "Frozen protocol"
            posts.Text = "IM progesterone 50mg daily 5 days before blastocyst transfer. Continue till 10 weeks of gestation"
        End If
        ' This message is shown even when no option is checked. In that case the click only resets
        ' ET8 to ET10 to white.
        MsgBox("Protocol is added to patient calendar")

    End Sub

    ''' <summary>
    ''' Sends the six custom protocol captions to Form4 through its default instance. Show runs
    ''' first, so the form is already visible when the text boxes are filled, and a second click
    ''' reuses the same instance.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        Form4.Show()
        ' The pairing is not in box-number order. RadioButton7 goes to RichTextBox4, RadioButton21
        ' to RichTextBox1, RadioButton23 to RichTextBox3, RadioButton22 to RichTextBox2,
        ' RadioButton25 to RichTextBox6 and RadioButton24 to RichTextBox5.
        Form4.RichTextBox4.Text = RadioButton7.Text
        Form4.RichTextBox1.Text = RadioButton21.Text
        Form4.RichTextBox3.Text = RadioButton23.Text
        Form4.RichTextBox2.Text = RadioButton22.Text

        Form4.RichTextBox6.Text = RadioButton25.Text
        Form4.RichTextBox5.Text = RadioButton24.Text

    End Sub

    ''' <summary>
    ''' Puts the checked custom protocol on the calendar, as Button7, Button9 and Button12 do for the
    ''' built-in ones. Each protocol has four rows of first day, last day and dose, in the order
    ''' Button21 saves them, and they fill the GA, GAN, HMG and FSH rows. Days in range turn red with
    ''' the dose; the rest of each row goes back to gray and empty. The caption becomes Label128.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' The position of each option in this array is the column p used in firsts, lasts and
        ' doses. To add or move an option, change all four arrays together, or a protocol will
        ' read another protocol's days and doses.
        Dim options() As RadioButton = {RadioButton7, RadioButton21, RadioButton23, RadioButton22, RadioButton25, RadioButton24}
        ' FindIndex returns the position of the first checked option, or -1 when none is checked.
        ' If several were checked at once, only the earliest one in this array is used.
        Dim p As Integer = Array.FindIndex(options, Function(r) r.Checked)
        ' With nothing checked, the calendar, Label128 and the message are all left untouched.
        If p < 0 Then Exit Sub
        ' Row index r pairs these name prefixes with the row index of firsts, lasts and doses. For
        ' example, r = 2 builds names HMG1 to HMG28 and reads firsts(2), lasts(2) and doses(2).
        Dim rows() As String = {"GA", "GAN", "HMG", "FSH"}
        ' firsts(r)(p) is the first day for row r of protocol p. For example, the GA row of
        ' RadioButton21, at p = 1, starts at NumericUpDown67.
        Dim firsts()() As NumericUpDown = {New NumericUpDown() {NumericUpDown1, NumericUpDown67, NumericUpDown83, NumericUpDown75, NumericUpDown99, NumericUpDown91},
            New NumericUpDown() {NumericUpDown46, NumericUpDown64, NumericUpDown81, NumericUpDown73, NumericUpDown97, NumericUpDown89},
            New NumericUpDown() {NumericUpDown52, NumericUpDown60, NumericUpDown79, NumericUpDown71, NumericUpDown95, NumericUpDown87},
            New NumericUpDown() {NumericUpDown48, NumericUpDown56, NumericUpDown77, NumericUpDown69, NumericUpDown93, NumericUpDown85}}
        ' Same layout as firsts, giving the last day of each range. For example, GA of
        ' RadioButton21 ends at NumericUpDown66.
        Dim lasts()() As NumericUpDown = {New NumericUpDown() {NumericUpDown2, NumericUpDown66, NumericUpDown82, NumericUpDown74, NumericUpDown98, NumericUpDown90},
            New NumericUpDown() {NumericUpDown45, NumericUpDown63, NumericUpDown80, NumericUpDown72, NumericUpDown96, NumericUpDown88},
            New NumericUpDown() {NumericUpDown51, NumericUpDown59, NumericUpDown78, NumericUpDown70, NumericUpDown94, NumericUpDown86},
            New NumericUpDown() {NumericUpDown47, NumericUpDown55, NumericUpDown76, NumericUpDown68, NumericUpDown92, NumericUpDown84}}
        ' The dose text that is copied unchanged into every in-range cell of the row. For example,
        ' every red GA cell of RadioButton7 gets RichTextBox1's text.
        Dim doses()() As RichTextBox = {New RichTextBox() {RichTextBox1, RichTextBox8, RichTextBox16, RichTextBox12, RichTextBox24, RichTextBox20},
            New RichTextBox() {RichTextBox2, RichTextBox7, RichTextBox15, RichTextBox11, RichTextBox23, RichTextBox19},
            New RichTextBox() {RichTextBox4, RichTextBox6, RichTextBox14, RichTextBox10, RichTextBox22, RichTextBox18},
            New RichTextBox() {RichTextBox3, RichTextBox5, RichTextBox13, RichTextBox9, RichTextBox21, RichTextBox17}}
        ' Every one of the 4 × 28 cells is rewritten whether or not it is in range. This means
        ' applying a protocol also erases marks, doses and green states left by an earlier
        ' protocol or by clicks in these rows.
        For r As Integer = 0 To 3
            For day As Integer = 1 To 28
                ' Passing True searches nested containers too, and (0) takes the first match, so a
                ' control with each built name must exist somewhere on the form. Assigning the
                ' returned Control straight to PictureBox relies on implicit narrowing, which
                ' compiles only with Option Strict Off.
                Dim marker As PictureBox = Controls.Find(rows(r) & day, True)(0)
                ' The dose box name puts D between the prefix and the day. For example, it gives
                ' GAD7, GAND7, HMGD7 or FSHD7.
                Dim dose As RichTextBox = Controls.Find(rows(r) & "D" & day, True)(0)
                ' Both ends of the range are inclusive. For example, a first day of 3 and a last
                ' day of 5 turn days 3, 4 and 5 red, and days 1, 2 and 6 to 28 gray. If the first
                ' day is greater than the last day, no day qualifies and the whole row goes gray
                ' and empty.
                If day >= firsts(r)(p).Value And day <= lasts(r)(p).Value Then
                    marker.Image = red.Image
                    marker.Tag = "red"
                    dose.Text = doses(r)(p).Text
                Else
                    ' Gray with an empty dose is the state outside the range. A click on such a
                    ' cell starts the cycle at red.
                    marker.Image = gray.Image
                    marker.Tag = "gray"
                    dose.Text = ""
                End If
            Next
        Next
        ' The calendar caption becomes the checked option's own text, so renaming a radio button
        ' changes what Label128 shows.
        Label128.Text = options(p).Text
        MsgBox("Protocol is successfully added to patient calendar")
    End Sub

    ''' <summary>
    ''' Each click moves this marker one step: gray to red, red to green, green to gray. The Tag
    ''' string decides the current step, and the Image is changed together with it so the two stay
    ''' in step. A Tag that is none of the three values, such as one never set, makes the click do
    ''' nothing.
    ''' </summary>
    Private Sub GA1_Click(sender As Object, e As EventArgs) Handles GA1.Click
        If GA1.Tag = "gray" Then
            GA1.Image = red.Image
            GA1.Tag = "red"

            ' Each branch must exit here because the checks are separate Ifs. Without the exits, a
            ' gray marker would pass through all three branches in one click and end gray again.
            Exit Sub
        End If
        If GA1.Tag = "red" Then
            GA1.Image = green.Image
            GA1.Tag = "green"
            Exit Sub
        End If
        If GA1.Tag = "green" Then
            GA1.Image = gray.Image
            GA1.Tag = "gray"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Same three-step cycle as GA1. In both filling buttons, GA2 is set to red with a "?" dose, so
    ''' its first click after filling turns it green.
    ''' </summary>
    Private Sub GA2_Click(sender As Object, e As EventArgs) Handles GA2.Click
        If GA2.Tag = "gray" Then
            GA2.Image = red.Image
            GA2.Tag = "red"
            Exit Sub
        End If
        If GA2.Tag = "red" Then
            GA2.Image = green.Image
            GA2.Tag = "green"
            Exit Sub
        End If
        If GA2.Tag = "green" Then
            GA2.Image = gray.Image
            GA2.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA3_Click(sender As Object, e As EventArgs) Handles GA3.Click
        If GA3.Tag = "gray" Then
            GA3.Image = red.Image
            GA3.Tag = "red"
            Exit Sub
        End If
        If GA3.Tag = "red" Then
            GA3.Image = green.Image
            GA3.Tag = "green"
            Exit Sub
        End If
        If GA3.Tag = "green" Then
            GA3.Image = gray.Image
            GA3.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA4_Click(sender As Object, e As EventArgs) Handles GA4.Click
        If GA4.Tag = "gray" Then
            GA4.Image = red.Image
            GA4.Tag = "red"
            Exit Sub
        End If
        If GA4.Tag = "red" Then
            GA4.Image = green.Image
            GA4.Tag = "green"
            Exit Sub
        End If
        If GA4.Tag = "green" Then
            GA4.Image = gray.Image
            GA4.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA5_Click(sender As Object, e As EventArgs) Handles GA5.Click
        If GA5.Tag = "gray" Then
            GA5.Image = red.Image
            GA5.Tag = "red"
            Exit Sub
        End If
        If GA5.Tag = "red" Then
            GA5.Image = green.Image
            GA5.Tag = "green"
            Exit Sub
        End If
        If GA5.Tag = "green" Then
            GA5.Image = gray.Image
            GA5.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA6_Click(sender As Object, e As EventArgs) Handles GA6.Click
        If GA6.Tag = "gray" Then
            GA6.Image = red.Image
            GA6.Tag = "red"
            Exit Sub
        End If
        If GA6.Tag = "red" Then
            GA6.Image = green.Image
            GA6.Tag = "green"
            Exit Sub
        End If
        If GA6.Tag = "green" Then
            GA6.Image = gray.Image
            GA6.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA7_Click(sender As Object, e As EventArgs) Handles GA7.Click
        If GA7.Tag = "gray" Then
            GA7.Image = red.Image
            GA7.Tag = "red"
            Exit Sub
        End If
        If GA7.Tag = "red" Then
            GA7.Image = green.Image
            GA7.Tag = "green"
            Exit Sub
        End If
        If GA7.Tag = "green" Then
            GA7.Image = gray.Image
            GA7.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA8_Click(sender As Object, e As EventArgs) Handles GA8.Click
        If GA8.Tag = "gray" Then
            GA8.Image = red.Image
            GA8.Tag = "red"
            Exit Sub
        End If
        If GA8.Tag = "red" Then
            GA8.Image = green.Image
            GA8.Tag = "green"
            Exit Sub
        End If
        If GA8.Tag = "green" Then
            GA8.Image = gray.Image
            GA8.Tag = "gray"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' GA9 to GA20 are only set by Button10, which leaves them red or gray. A click after Button12
    ''' works from whatever state an earlier fill or click left.
    ''' </summary>
    Private Sub GA9_Click(sender As Object, e As EventArgs) Handles GA9.Click
        If GA9.Tag = "gray" Then
            GA9.Image = red.Image
            GA9.Tag = "red"
            Exit Sub
        End If
        If GA9.Tag = "red" Then
            GA9.Image = green.Image
            GA9.Tag = "green"
            Exit Sub
        End If
        If GA9.Tag = "green" Then
            GA9.Image = gray.Image
            GA9.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub GA10_Click(sender As Object, e As EventArgs) Handles GA10.Click
        If GA10.Tag = "gray" Then
            GA10.Image = red.Image
            GA10.Tag = "red"
            Exit Sub
        End If
        If GA10.Tag = "red" Then
            GA10.Image = green.Image
            GA10.Tag = "green"
            Exit Sub
        End If
        If GA10.Tag = "green" Then
            GA10.Image = gray.Image
            GA10.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA11_Click(sender As Object, e As EventArgs) Handles GA11.Click
        If GA11.Tag = "gray" Then
            GA11.Image = red.Image
            GA11.Tag = "red"
            Exit Sub
        End If
        If GA11.Tag = "red" Then
            GA11.Image = green.Image
            GA11.Tag = "green"
            Exit Sub
        End If
        If GA11.Tag = "green" Then
            GA11.Image = gray.Image
            GA11.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA12_Click(sender As Object, e As EventArgs) Handles GA12.Click
        If GA12.Tag = "gray" Then
            GA12.Image = red.Image
            GA12.Tag = "red"
            Exit Sub
        End If
        If GA12.Tag = "red" Then
            GA12.Image = green.Image
            GA12.Tag = "green"
            Exit Sub
        End If
        If GA12.Tag = "green" Then
            GA12.Image = gray.Image
            GA12.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA13_Click(sender As Object, e As EventArgs) Handles GA13.Click
        If GA13.Tag = "gray" Then
            GA13.Image = red.Image
            GA13.Tag = "red"
            Exit Sub
        End If
        If GA13.Tag = "red" Then
            GA13.Image = green.Image
            GA13.Tag = "green"
            Exit Sub
        End If
        If GA13.Tag = "green" Then
            GA13.Image = gray.Image
            GA13.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA14_Click(sender As Object, e As EventArgs) Handles GA14.Click
        If GA14.Tag = "gray" Then
            GA14.Image = red.Image
            GA14.Tag = "red"
            Exit Sub
        End If
        If GA14.Tag = "red" Then
            GA14.Image = green.Image
            GA14.Tag = "green"
            Exit Sub
        End If
        If GA14.Tag = "green" Then
            GA14.Image = gray.Image
            GA14.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA15_Click(sender As Object, e As EventArgs) Handles GA15.Click
        If GA15.Tag = "gray" Then
            GA15.Image = red.Image
            GA15.Tag = "red"
            Exit Sub
        End If
        If GA15.Tag = "red" Then
            GA15.Image = green.Image
            GA15.Tag = "green"
            Exit Sub
        End If
        If GA15.Tag = "green" Then
            GA15.Image = gray.Image
            GA15.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA16_Click(sender As Object, e As EventArgs) Handles GA16.Click
        If GA16.Tag = "gray" Then
            GA16.Image = red.Image
            GA16.Tag = "red"
            Exit Sub
        End If
        If GA16.Tag = "red" Then
            GA16.Image = green.Image
            GA16.Tag = "green"
            Exit Sub
        End If
        If GA16.Tag = "green" Then
            GA16.Image = gray.Image
            GA16.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA17_Click(sender As Object, e As EventArgs) Handles GA17.Click
        If GA17.Tag = "gray" Then
            GA17.Image = red.Image
            GA17.Tag = "red"
            Exit Sub
        End If
        If GA17.Tag = "red" Then
            GA17.Image = green.Image
            GA17.Tag = "green"
            Exit Sub
        End If
        If GA17.Tag = "green" Then
            GA17.Image = gray.Image
            GA17.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA18_Click(sender As Object, e As EventArgs) Handles GA18.Click
        If GA18.Tag = "gray" Then
            GA18.Image = red.Image
            GA18.Tag = "red"
            Exit Sub
        End If
        If GA18.Tag = "red" Then
            GA18.Image = green.Image
            GA18.Tag = "green"
            Exit Sub
        End If
        If GA18.Tag = "green" Then
            GA18.Image = gray.Image
            GA18.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA19_Click(sender As Object, e As EventArgs) Handles GA19.Click
        If GA19.Tag = "gray" Then
            GA19.Image = red.Image
            GA19.Tag = "red"
            Exit Sub
        End If
        If GA19.Tag = "red" Then
            GA19.Image = green.Image
            GA19.Tag = "green"
            Exit Sub
        End If
        If GA19.Tag = "green" Then
            GA19.Image = gray.Image
            GA19.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA20_Click(sender As Object, e As EventArgs) Handles GA20.Click
        If GA20.Tag = "gray" Then
            GA20.Image = red.Image
            GA20.Tag = "red"
            Exit Sub
        End If
        If GA20.Tag = "red" Then
            GA20.Image = green.Image
            GA20.Tag = "green"
            Exit Sub
        End If
        If GA20.Tag = "green" Then
            GA20.Image = gray.Image
            GA20.Tag = "gray"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Button12's frozen options set GA21 red with 1mg, so one click marks that day green and a
    ''' second click returns it to gray. The 1mg dose text stays, because no click handler touches
    ''' the dose box.
    ''' </summary>
    Private Sub GA21_Click(sender As Object, e As EventArgs) Handles GA21.Click
        If GA21.Tag = "gray" Then
            GA21.Image = red.Image
            GA21.Tag = "red"
            Exit Sub
        End If
        If GA21.Tag = "red" Then
            GA21.Image = green.Image
            GA21.Tag = "green"
            Exit Sub
        End If
        If GA21.Tag = "green" Then
            GA21.Image = gray.Image
            GA21.Tag = "gray"
            Exit Sub
        End If
    End Sub

    Private Sub GA22_Click(sender As Object, e As EventArgs) Handles GA22.Click
        If GA22.Tag = "gray" Then
            GA22.Image = red.Image
            GA22.Tag = "red"
            Exit Sub
        End If
        If GA22.Tag = "red" Then
            GA22.Image = green.Image
            GA22.Tag = "green"
            Exit Sub
        End If
        If GA22.Tag = "green" Then
            GA22.Image = gray.Image
            GA22.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA23_Click(sender As Object, e As EventArgs) Handles GA23.Click
        If GA23.Tag = "gray" Then
            GA23.Image = red.Image
            GA23.Tag = "red"
            Exit Sub
        End If
        If GA23.Tag = "red" Then
            GA23.Image = green.Image
            GA23.Tag = "green"
            Exit Sub
        End If
        If GA23.Tag = "green" Then
            GA23.Image = gray.Image
            GA23.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA24_Click(sender As Object, e As EventArgs) Handles GA24.Click
        If GA24.Tag = "gray" Then
            GA24.Image = red.Image
            GA24.Tag = "red"
            Exit Sub
        End If
        If GA24.Tag = "red" Then
            GA24.Image = green.Image
            GA24.Tag = "green"
            Exit Sub
        End If
        If GA24.Tag = "green" Then
            GA24.Image = gray.Image
            GA24.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA25_Click(sender As Object, e As EventArgs) Handles GA25.Click
        If GA25.Tag = "gray" Then
            GA25.Image = red.Image
            GA25.Tag = "red"
            Exit Sub
        End If
        If GA25.Tag = "red" Then
            GA25.Image = green.Image
            GA25.Tag = "green"
            Exit Sub
        End If
        If GA25.Tag = "green" Then
            GA25.Image = gray.Image
            GA25.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA26_Click(sender As Object, e As EventArgs) Handles GA26.Click
        If GA26.Tag = "gray" Then
            GA26.Image = red.Image
            GA26.Tag = "red"
            Exit Sub
        End If
        If GA26.Tag = "red" Then
            GA26.Image = green.Image
            GA26.Tag = "green"
            Exit Sub
        End If
        If GA26.Tag = "green" Then
            GA26.Image = gray.Image
            GA26.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GA27_Click(sender As Object, e As EventArgs) Handles GA27.Click
        If GA27.Tag = "gray" Then
            GA27.Image = red.Image
            GA27.Tag = "red"
            Exit Sub
        End If
        If GA27.Tag = "red" Then
            GA27.Image = green.Image
            GA27.Tag = "green"
            Exit Sub
        End If
        If GA27.Tag = "green" Then
            GA27.Image = gray.Image
            GA27.Tag = "gray"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Last cell of the GA row. Button10's loop covers days 1 to 28, so this is the highest day any
    ''' fill writes.
    ''' </summary>
    Private Sub GA28_Click(sender As Object, e As EventArgs) Handles GA28.Click
        If GA28.Tag = "gray" Then
            GA28.Image = red.Image
            GA28.Tag = "red"
            Exit Sub
        End If
        If GA28.Tag = "red" Then
            GA28.Image = green.Image
            GA28.Tag = "green"
            Exit Sub
        End If
        If GA28.Tag = "green" Then
            GA28.Image = gray.Image
            GA28.Tag = "gray"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Same cycle applied to the GAN row, which only Button10 fills. Its red or gray Tag from a
    ''' fill is the starting point for these clicks.
    ''' </summary>
    Private Sub GAN1_Click(sender As Object, e As EventArgs) Handles GAN1.Click
        If GAN1.Tag = "gray" Then
            GAN1.Image = red.Image
            GAN1.Tag = "red"
            Exit Sub
        End If
        If GAN1.Tag = "red" Then
            GAN1.Image = green.Image
            GAN1.Tag = "green"
            Exit Sub
        End If
        If GAN1.Tag = "green" Then
            GAN1.Image = gray.Image
            GAN1.Tag = "gray"

            Exit Sub
        End If
    End Sub
    Private Sub GAN2_Click(sender As Object, e As EventArgs) Handles GAN2.Click
        If GAN2.Tag = "gray" Then
            GAN2.Image = red.Image
            GAN2.Tag = "red"
            Exit Sub
        End If
        If GAN2.Tag = "red" Then
            GAN2.Image = green.Image
            GAN2.Tag = "green"
            Exit Sub
        End If
        If GAN2.Tag = "green" Then
            GAN2.Image = gray.Image
            GAN2.Tag = "gray"
            Exit Sub
        End If
    End Sub
    Private Sub GAN3_Click(sender As Object, e As EventArgs) Handles GAN3.Click
        If GAN3.Tag = "gray" Then
            GAN3.Image = red.Image
            GAN3.Tag = "red"
            Exit Sub
        End If
        If GAN3.Tag = "red" Then
            GAN3.Image = green.Image
            GAN3.Tag = "green"
            Exit Sub
        End If
        If GAN3.Tag = "green" Then
            GAN3.Image = gray.Image
            GAN3.Tag = "gray"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' GAN4 follows the same gray, red, green order, so counting clicks from a known state gives
    ''' the result. For example, two clicks on a gray cell leave it green.
    ''' </summary>
    Private Sub GAN4_Click(sender As Object, e As EventArgs) Handles GAN4.Click
        If GAN4.Tag = "gray" Then
            GAN4.Image = red.Image
            GAN4.Tag = "red"
            Exit Sub
        End If
        If GAN4.Tag = "red" Then
            GAN4.Image = green.Image
            GAN4.Tag = "green"
            Exit Sub
        End If
        If GAN4.Tag = "green" Then
            GAN4.Image = gray.Image
            GAN4.Tag = "gray"
            Exit Sub
        End If
    End Sub

End Class
