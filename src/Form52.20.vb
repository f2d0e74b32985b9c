' Builds two text summaries of embryo counts when Button47 is clicked. It reads NumericUpDown
' spinners and check boxes, writing a per-day grade tally plus embryo types into Label812 and a
' per-cell-stage grade breakdown into Label810. Everything is rebuilt from the controls on each
' click, so no state is kept between clicks. Closing the form ends the whole application.
Imports System.ComponentModel
Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each run of three check boxes marks Day 3, Day 4 and Day 5 for one cell stage in Label810's
    ''' summary. The numbering within a run is not always ascending, so use the handler below to
    ''' match a box to its day and stage.
    ''' </summary>
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Grade D count for the 6-cell stage in Label810's summary.
    ''' </summary>
    Friend WithEvents NumericUpDown198 As System.Windows.Forms.NumericUpDown

    Private Sub Button8_Click_3(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Application.Exit ends the message loops on all threads, so closing this form also closes
    ''' every other open form of the program.
    ''' </summary>
    Private Sub Form52_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Application.Exit()

    End Sub

    Private Sub Form52_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing

    End Sub

    ''' <summary>
    ''' Writes two independent summaries in order, Label812 first and then Label810. The early Exit
    ''' Sub in the second part only runs after Label812 is already set, so Label812 is always
    ''' refreshed.
    ''' </summary>
    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        Label812.Text = ""
        ' VB's And does not short-circuit, so all ten spinners are read. "None" appears only when
        ' every day count is zero. In that case the embryo-type check boxes below are never
        ' consulted, even if some are ticked.
        If NumericUpDown44.Value = 0 And NumericUpDown42.Value = 0 And NumericUpDown40.Value = 0 And NumericUpDown38.Value = 0 And NumericUpDown23.Value = 0 And NumericUpDown21.Value = 0 And NumericUpDown19.Value = 0 And NumericUpDown128.Value = 0 And NumericUpDown126.Value = 0 And NumericUpDown124.Value = 0 Then
            Label812.Text = "None"
        Else
            Label812.Text = ""
            If NumericUpDown44.Value <> 0 Or NumericUpDown42.Value <> 0 Or NumericUpDown40.Value <> 0 Or NumericUpDown38.Value <> 0 Then
                ' This block assigns rather than appends, which is fine because the text was just
                ' cleared. Inside a block, zero grades are still printed: A=3, B=0, C=1, D=0 gives
                ' "Day 3 embryos - grade A: 3. grade B: 0. grade C: 1. grade D: 0. ". Day 4 and
                ' Day 5 have only grades A to C.
                Label812.Text = "Day 3 embryos - grade A: " & NumericUpDown44.Value & ". grade B: " & NumericUpDown42.Value & ". grade C: " & NumericUpDown40.Value & ". grade D: " & NumericUpDown38.Value & ". "
            End If
            If NumericUpDown23.Value <> 0 Or NumericUpDown21.Value <> 0 Or NumericUpDown19.Value <> 0 Then
                Label812.Text = Label812.Text & "Day 4 embryos - grade A: " & NumericUpDown23.Value & ". grade B: " & NumericUpDown21.Value & ". grade C: " & NumericUpDown19.Value & ". "
            End If
            If NumericUpDown128.Value <> 0 Or NumericUpDown126.Value <> 0 Or NumericUpDown124.Value <> 0 Then
                Label812.Text = Label812.Text & "Day 5 embryos - grade A: " & NumericUpDown128.Value & ". grade B: " & NumericUpDown126.Value & ". grade C: " & NumericUpDown124.Value & ". "
            End If
            ' Each ticked box's Text is followed by "." with no space. For example, boxes 13 and
            ' 15 ticked give "Embryo type: <13 text>.<15 text>.". If none is ticked, no "Embryo
            ' type:" prefix is written.
            If CheckBox13.Checked = True Or CheckBox14.Checked = True Or CheckBox15.Checked = True Or CheckBox16.Checked = True Or CheckBox17.Checked = True Or CheckBox18.Checked = True Or CheckBox19.Checked = True Or CheckBox20.Checked = True Then
                Label812.Text = Label812.Text & "Embryo type: "
                If CheckBox13.Checked = True Then Label812.Text = Label812.Text & CheckBox13.Text & "."
                If CheckBox14.Checked = True Then Label812.Text = Label812.Text & CheckBox14.Text & "."
                If CheckBox15.Checked = True Then Label812.Text = Label812.Text & CheckBox15.Text & "."
                If CheckBox16.Checked = True Then Label812.Text = Label812.Text & CheckBox16.Text & "."
                If CheckBox17.Checked = True Then Label812.Text = Label812.Text & CheckBox17.Text & "."
                If CheckBox18.Checked = True Then Label812.Text = Label812.Text & CheckBox18.Text & "."
                If CheckBox19.Checked = True Then Label812.Text = Label812.Text & CheckBox19.Text & "."
                If CheckBox20.Checked = True Then Label812.Text = Label812.Text & CheckBox20.Text & "."
            End If
        End If


        ' These eight spinners are the per-stage totals: 4-cell, 6-cell, 8-cell, 10-cell, 12-cell,
        ' 14-cell, morula and blastocyst, in the order the sections follow. Only the totals gate
        ' output. A stage whose total is zero is skipped even if its grade spinners are nonzero.
        If NumericUpDown237.Value = 0 And NumericUpDown202.Value = 0 And NumericUpDown236.Value = 0 And NumericUpDown207.Value = 0 And NumericUpDown212.Value = 0 And NumericUpDown217.Value = 0 And NumericUpDown222.Value = 0 And NumericUpDown235.Value = 0 Then
            Label810.Text = "None"
            Exit Sub
        End If


        ' Every later step appends, so without this clear the text from the previous click would
        ' remain at the front.
        Label810.Text = ""

        ' Each stage section has the same shape: day prefixes for each ticked box, then the stage
        ' name, then the nonzero grades. Ticking Day 3 and Day 5 gives "Day 3 Day 5 4-cell: ".
        ' With a nonzero total but all grades zero, the section ends at "4-cell: ".
        If NumericUpDown237.Value <> 0 Then

            ' For the 4-cell stage, CheckBox21, 22 and 23 map to Day 3, 4 and 5 in ascending
            ' order.
            If CheckBox21.Checked Then
                Label810.Text = Label810.Text & "Day 3 "
            End If
            If CheckBox22.Checked Then
                Label810.Text = Label810.Text & "Day 4 "
            End If
            If CheckBox23.Checked Then
                Label810.Text = Label810.Text & "Day 5 "
            End If
            Label810.Text = Label810.Text & "4-cell: "

            ' Only nonzero grades are written, each ending with ". ". A 4-cell total with A=2, C=1
            ' and Day 3 ticked gives "Day 3 4-cell: Grade A: 2. Grade C: 1. ".
            If NumericUpDown234.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade A: " & NumericUpDown234.Value & ". "
            End If
            If NumericUpDown231.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade B: " & NumericUpDown231.Value & ". "
            End If
            If NumericUpDown228.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade C: " & NumericUpDown228.Value & ". "
            End If
            If NumericUpDown225.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade D: " & NumericUpDown225.Value & ". "
            End If

        End If


        ' The 6-cell section uses grades from NumericUpDown201 down to 198 for A to D. It also
        ' uses reversed boxes: CheckBox26 is Day 3 and CheckBox24 is Day 5.
        If NumericUpDown202.Value <> 0 Then

            If CheckBox26.Checked Then
                Label810.Text = Label810.Text & "Day 3 "
            End If
            If CheckBox25.Checked Then
                Label810.Text = Label810.Text & "Day 4 "
            End If
            If CheckBox24.Checked Then
                Label810.Text = Label810.Text & "Day 5 "
            End If
            Label810.Text = Label810.Text & "6-cell: "

            If NumericUpDown201.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade A: " & NumericUpDown201.Value & ". "
            End If
            If NumericUpDown200.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade B: " & NumericUpDown200.Value & ". "
            End If
            If NumericUpDown199.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade C: " & NumericUpDown199.Value & ". "
            End If
            If NumericUpDown198.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade D: " & NumericUpDown198.Value & ". "
            End If

        End If

        ' The 8-cell grades step down by three (233, 230, 227, 224). This interleaves with the
        ' 4-cell (234…225) and blastocyst (232…223) spinners. Boxes 32, 31 and 30 map to Day 3, 4
        ' and 5.
        If NumericUpDown236.Value <> 0 Then

            If CheckBox32.Checked Then
                Label810.Text = Label810.Text & "Day 3 "
            End If
            If CheckBox31.Checked Then
                Label810.Text = Label810.Text & "Day 4 "
            End If
            If CheckBox30.Checked Then
                Label810.Text = Label810.Text & "Day 5 "
            End If
            Label810.Text = Label810.Text & "8-cell: "

            If NumericUpDown233.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade A: " & NumericUpDown233.Value & ". "
            End If
            If NumericUpDown230.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade B: " & NumericUpDown230.Value & ". "
            End If
            If NumericUpDown227.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade C: " & NumericUpDown227.Value & ". "
            End If
            If NumericUpDown224.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade D: " & NumericUpDown224.Value & ". "
            End If

        End If


        ' The 10-cell section uses grade spinners 206 to 203 for A to D. Boxes 29, 28 and 27 map
        ' to Day 3, 4 and 5.
        If NumericUpDown207.Value <> 0 Then

            If CheckBox29.Checked Then
                Label810.Text = Label810.Text & "Day 3 "
            End If
            If CheckBox28.Checked Then
                Label810.Text = Label810.Text & "Day 4 "
            End If
            If CheckBox27.Checked Then
                Label810.Text = Label810.Text & "Day 5 "
            End If
            Label810.Text = Label810.Text & "10-cell: "

            If NumericUpDown206.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade A: " & NumericUpDown206.Value & ". "
            End If
            If NumericUpDown205.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade B: " & NumericUpDown205.Value & ". "
            End If
            If NumericUpDown204.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade C: " & NumericUpDown204.Value & ". "
            End If
            If NumericUpDown203.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade D: " & NumericUpDown203.Value & ". "
            End If

        End If

        ' The 12-cell section uses grade spinners 211 to 208 for A to D. Boxes 38, 37 and 36 map
        ' to Day 3, 4 and 5.
        If NumericUpDown212.Value <> 0 Then

            If CheckBox38.Checked Then
                Label810.Text = Label810.Text & "Day 3 "
            End If
            If CheckBox37.Checked Then
                Label810.Text = Label810.Text & "Day 4 "
            End If
            If CheckBox36.Checked Then
                Label810.Text = Label810.Text & "Day 5 "
            End If
            Label810.Text = Label810.Text & "12-cell: "

            If NumericUpDown211.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade A: " & NumericUpDown211.Value & ". "
            End If
            If NumericUpDown210.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade B: " & NumericUpDown210.Value & ". "
            End If
            If NumericUpDown209.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade C: " & NumericUpDown209.Value & ". "
            End If
            If NumericUpDown208.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade D: " & NumericUpDown208.Value & ". "
            End If

        End If

        ' The 14-cell section uses grade spinners 216 to 213 for A to D. Boxes 35, 34 and 33 map
        ' to Day 3, 4 and 5.
        If NumericUpDown217.Value <> 0 Then

            If CheckBox35.Checked Then
                Label810.Text = Label810.Text & "Day 3 "
            End If
            If CheckBox34.Checked Then
                Label810.Text = Label810.Text & "Day 4 "
            End If
            If CheckBox33.Checked Then
                Label810.Text = Label810.Text & "Day 5 "
            End If
            Label810.Text = Label810.Text & "14-cell: "

            If NumericUpDown216.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade A: " & NumericUpDown216.Value & ". "
            End If
            If NumericUpDown215.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade B: " & NumericUpDown215.Value & ". "
            End If
            If NumericUpDown214.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade C: " & NumericUpDown214.Value & ". "
            End If
            If NumericUpDown213.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade D: " & NumericUpDown213.Value & ". "
            End If

        End If

        ' The morula section uses grade spinners 221 to 218 for A to D. Boxes 44, 43 and 42 map to
        ' Day 3, 4 and 5.
        If NumericUpDown222.Value <> 0 Then

            If CheckBox44.Checked Then
                Label810.Text = Label810.Text & "Day 3 "
            End If
            If CheckBox43.Checked Then
                Label810.Text = Label810.Text & "Day 4 "
            End If
            If CheckBox42.Checked Then
                Label810.Text = Label810.Text & "Day 5 "
            End If
            Label810.Text = Label810.Text & "Morula: "

            If NumericUpDown221.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade A: " & NumericUpDown221.Value & ". "
            End If
            If NumericUpDown220.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade B: " & NumericUpDown220.Value & ". "
            End If
            If NumericUpDown219.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade C: " & NumericUpDown219.Value & ". "
            End If
            If NumericUpDown218.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade D: " & NumericUpDown218.Value & ". "
            End If

        End If

        ' The blastocyst section comes last. Sections are joined with no separator other than the
        ' trailing ". " of a grade or the ": " of a stage with no nonzero grades. So the full text
        ' usually ends with a space.
        If NumericUpDown235.Value <> 0 Then

            If CheckBox41.Checked Then
                Label810.Text = Label810.Text & "Day 3 "
            End If
            If CheckBox40.Checked Then
                Label810.Text = Label810.Text & "Day 4 "
            End If
            If CheckBox39.Checked Then
                Label810.Text = Label810.Text & "Day 5 "
            End If
            Label810.Text = Label810.Text & "Blastocyst: "

            If NumericUpDown232.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade A: " & NumericUpDown232.Value & ". "
            End If
            If NumericUpDown229.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade B: " & NumericUpDown229.Value & ". "
            End If
            If NumericUpDown226.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade C: " & NumericUpDown226.Value & ". "
            End If
            If NumericUpDown223.Value <> 0 Then
                Label810.Text = Label810.Text & "Grade D: " & NumericUpDown223.Value & ". "
            End If

        End If

    End Sub

End Class
