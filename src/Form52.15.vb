' Part of a Windows Forms form that turns counts entered in numeric controls into text summaries
' shown in labels. A click handler copies five counts straight into labels. It then writes three
' summaries: overall, fresh and frozen. Each summary is gated by its own total control and built
' by appending one sentence per stage whose count is nonzero, in a fixed order from the earliest
' stage to Blastocyst. The only state involved is the controls themselves: every run reads their
' current values and rewrites the labels, so running it twice with unchanged inputs gives the same
' text. The fields declared here are controls the overall summary reads, declared WithEvents so
' handlers can attach to them.
Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These twenty controls all feed the overall summary. NumericUpDown8 is its total gate, and
    ''' NumericUpDown9 to NumericUpDown12 gate the 2-cell, 4-cell, 8-cell and Blastocyst sentences.
    ''' The rest hold the A to D grade counts for those stages.
    ''' </summary>
    Friend WithEvents NumericUpDown30 As NumericUpDown
    Friend WithEvents NumericUpDown31 As NumericUpDown
    Friend WithEvents NumericUpDown32 As NumericUpDown
    Friend WithEvents NumericUpDown33 As NumericUpDown
    Friend WithEvents NumericUpDown34 As NumericUpDown
    Friend WithEvents NumericUpDown35 As NumericUpDown
    Friend WithEvents NumericUpDown36 As NumericUpDown
    Friend WithEvents NumericUpDown25 As NumericUpDown
    Friend WithEvents NumericUpDown26 As NumericUpDown
    Friend WithEvents NumericUpDown27 As NumericUpDown
    Friend WithEvents NumericUpDown28 As NumericUpDown
    Friend WithEvents NumericUpDown13 As NumericUpDown
    Friend WithEvents NumericUpDown14 As NumericUpDown
    Friend WithEvents NumericUpDown15 As NumericUpDown
    Friend WithEvents NumericUpDown24 As NumericUpDown
    Friend WithEvents NumericUpDown12 As NumericUpDown
    Friend WithEvents NumericUpDown11 As NumericUpDown
    Friend WithEvents NumericUpDown10 As NumericUpDown
    Friend WithEvents NumericUpDown9 As NumericUpDown
    Friend WithEvents NumericUpDown8 As NumericUpDown

    ''' <summary>
    ''' Copies five counts into labels, then rebuilds up to three summaries: overall, fresh and
    ''' frozen. Each summary is cleared, then rebuilt only when its own total control is nonzero.
    ''' </summary>
    Private Sub Button8_Click_2(sender As Object, e As EventArgs)

        ' Assigning the Decimal Value to Text converts it to its plain string form, without the
        ' control's own display formatting. These five copies run on every click, before and
        ' regardless of any total test.
        Label226.Text = NumericUpDown130.Value

        Label236.Text = NumericUpDown129.Value

        Label802.Text = NumericUpDown132.Value

        Label750.Text = NumericUpDown131.Value

        Label804.Text = NumericUpDown140.Value

        ' The label is cleared before the test, so a zero overall total leaves it empty rather
        ' than holding an earlier summary.
        Label803.Text = ""
        If Convert.ToDouble(NumericUpDown8.Value) <> "0" Then

            ' A stage sentence is appended only when that stage's count is nonzero, but its grade
            ' counts are printed even when zero. Example: stage count 2 with A = 1, B = 1, C = 0
            ' and D = 0 appends "2-cell: A = 1. B = 1. C = 0. D = 0. ". The trailing space lets
            ' the next sentence follow on.
            If Convert.ToDouble(NumericUpDown9.Value) <> "0" Then Label803.Text = Label803.Text + "2-cell: A = " + CStr(NumericUpDown24.Value) + ". B = " + CStr(NumericUpDown28.Value) + ". C = " + CStr(NumericUpDown36.Value) + ". D = " + CStr(NumericUpDown32.Value) + ". "
            If Convert.ToDouble(NumericUpDown10.Value) <> "0" Then Label803.Text = Label803.Text + "4-cell: A = " + CStr(NumericUpDown15.Value) + ". B = " + CStr(NumericUpDown27.Value) + ". C = " + CStr(NumericUpDown35.Value) + ". D = " + CStr(NumericUpDown31.Value) + ". "

            ' Stage counts are never compared with the total, so the printed stages need not add
            ' up to it. The order of these If lines sets the order of the sentences in the label.
            If Convert.ToDouble(NumericUpDown165.Value) <> "0" Then Label803.Text = Label803.Text + "6-cell: A = " + CStr(NumericUpDown164.Value) + ". B = " + CStr(NumericUpDown163.Value) + ". C = " + CStr(NumericUpDown162.Value) + ". D = " + CStr(NumericUpDown161.Value) + ". "

            If Convert.ToDouble(NumericUpDown11.Value) <> "0" Then Label803.Text = Label803.Text + "8-cell: A = " + CStr(NumericUpDown14.Value) + ". B = " + CStr(NumericUpDown26.Value) + ". C = " + CStr(NumericUpDown34.Value) + ". D = " + CStr(NumericUpDown30.Value) + ". "

            If Convert.ToDouble(NumericUpDown160.Value) <> "0" Then Label803.Text = Label803.Text + "10-cell: A = " + CStr(NumericUpDown159.Value) + ". B = " + CStr(NumericUpDown158.Value) + ". C = " + CStr(NumericUpDown157.Value) + ". D = " + CStr(NumericUpDown156.Value) + ". "

            If Convert.ToDouble(NumericUpDown155.Value) <> "0" Then Label803.Text = Label803.Text + "12-cell: A = " + CStr(NumericUpDown154.Value) + ". B = " + CStr(NumericUpDown153.Value) + ". C = " + CStr(NumericUpDown152.Value) + ". D = " + CStr(NumericUpDown151.Value) + ". "

            If Convert.ToDouble(NumericUpDown150.Value) <> "0" Then Label803.Text = Label803.Text + "14-cell: A = " + CStr(NumericUpDown149.Value) + ". B = " + CStr(NumericUpDown148.Value) + ". C = " + CStr(NumericUpDown147.Value) + ". D = " + CStr(NumericUpDown146.Value) + ". "

            If Convert.ToDouble(NumericUpDown145.Value) <> "0" Then Label803.Text = Label803.Text + "Morula: A = " + CStr(NumericUpDown144.Value) + ". B = " + CStr(NumericUpDown143.Value) + ". C = " + CStr(NumericUpDown142.Value) + ". D = " + CStr(NumericUpDown141.Value) + ". "

            ' Blastocyst is tested last, so when present it always closes the overall text.
            If Convert.ToDouble(NumericUpDown12.Value) <> "0" Then Label803.Text = Label803.Text + "Blastocyst: A = " + CStr(NumericUpDown13.Value) + ". B = " + CStr(NumericUpDown25.Value) + ". C = " + CStr(NumericUpDown33.Value) + ". D = " + CStr(NumericUpDown29.Value) + ". "


        End If

        '------------/  FRESH cycle   /------------

        ' As with the overall summary, a zero fresh total leaves Label806 empty.
        Label806.Text = ""
        ' The fresh summary covers only 8-cell to Blastocyst and three grades, A to C. With an
        ' 8-cell count of 1 and grades 1, 0 and 0, it gives "8-cell: A = 1. B = 0. C = 0. ".
        If Convert.ToDouble(NumericUpDown197.Value) <> "0" Then

            If Convert.ToDouble(NumericUpDown196.Value) <> "0" Then Label806.Text = Label806.Text + "8-cell: A = " + CStr(NumericUpDown194.Value) + ". B = " + CStr(NumericUpDown192.Value) + ". C = " + CStr(NumericUpDown190.Value) + ". "
            If Convert.ToDouble(NumericUpDown117.Value) <> "0" Then Label806.Text = Label806.Text + "10-cell: A = " + CStr(NumericUpDown116.Value) + ". B = " + CStr(NumericUpDown115.Value) + ". C = " + CStr(NumericUpDown114.Value) + ". "

            If Convert.ToDouble(NumericUpDown121.Value) <> "0" Then Label806.Text = Label806.Text + "12-cell: A = " + CStr(NumericUpDown120.Value) + ". B = " + CStr(NumericUpDown119.Value) + ". C = " + CStr(NumericUpDown118.Value) + ". "

            ' The 14-cell C count is read from NumericUpDown122 rather than from the run of
            ' numbers its neighbours use, so renumbering controls here needs a check of each name.
            If Convert.ToDouble(NumericUpDown184.Value) <> "0" Then Label806.Text = Label806.Text + "14-cell: A = " + CStr(NumericUpDown183.Value) + ". B = " + CStr(NumericUpDown182.Value) + ". C = " + CStr(NumericUpDown122.Value) + ". "

            If Convert.ToDouble(NumericUpDown188.Value) <> "0" Then Label806.Text = Label806.Text + "Morula: A = " + CStr(NumericUpDown187.Value) + ". B = " + CStr(NumericUpDown186.Value) + ". C = " + CStr(NumericUpDown185.Value) + ". "

            If Convert.ToDouble(NumericUpDown195.Value) <> "0" Then Label806.Text = Label806.Text + "Blastocyst: A = " + CStr(NumericUpDown193.Value) + ". B = " + CStr(NumericUpDown191.Value) + ". C = " + CStr(NumericUpDown189.Value) + ". "


        End If

        '------------/  FROZEN cycle   /------------

        ' A zero frozen total leaves Label808 empty, so no old frozen text remains after a
        ' fresh-only entry.
        Label808.Text = ""
        ' The frozen summary mirrors the fresh one in stages and grades but reads its own set of
        ' controls and writes only Label808.
        If Convert.ToDouble(NumericUpDown65.Value) <> "0" Then

            If Convert.ToDouble(NumericUpDown62.Value) <> "0" Then Label808.Text = Label808.Text + "8-cell: A = " + CStr(NumericUpDown58.Value) + ". B = " + CStr(NumericUpDown54.Value) + ". C = " + CStr(NumericUpDown50.Value) + ". "

            If Convert.ToDouble(NumericUpDown181.Value) <> "0" Then Label808.Text = Label808.Text + "10-cell: A = " + CStr(NumericUpDown180.Value) + ". B = " + CStr(NumericUpDown179.Value) + ". C = " + CStr(NumericUpDown178.Value) + ". "

            If Convert.ToDouble(NumericUpDown177.Value) <> "0" Then Label808.Text = Label808.Text + "12-cell: A = " + CStr(NumericUpDown176.Value) + ". B = " + CStr(NumericUpDown175.Value) + ". C = " + CStr(NumericUpDown174.Value) + ". "

            If Convert.ToDouble(NumericUpDown173.Value) <> "0" Then Label808.Text = Label808.Text + "14-cell: A = " + CStr(NumericUpDown172.Value) + ". B = " + CStr(NumericUpDown171.Value) + ". C = " + CStr(NumericUpDown170.Value) + ". "

            If Convert.ToDouble(NumericUpDown169.Value) <> "0" Then Label808.Text = Label808.Text + "Morula: A = " + CStr(NumericUpDown168.Value) + ". B = " + CStr(NumericUpDown167.Value) + ". C = " + CStr(NumericUpDown166.Value) + ". "

            If Convert.ToDouble(NumericUpDown61.Value) <> "0" Then Label808.Text = Label808.Text + "Blastocyst: A = " + CStr(NumericUpDown57.Value) + ". B = " + CStr(NumericUpDown53.Value) + ". C = " + CStr(NumericUpDown49.Value) + ". "

        End If

    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' This handler is attached to the MouseDown event of cycle through the Handles clause, which
    ''' requires cycle to be declared WithEvents in the class.
    ''' </summary>
    Private Sub cycle_MouseDown(sender As Object, e As MouseEventArgs) Handles cycle.MouseDown

    End Sub
End Class
