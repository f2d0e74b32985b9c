' Double-clicks on many chart labels and on the E and P controls all open the shared Form5 window
' and write a fixed string into its Label1, so that window shows which cell was chosen. Button1
' and Button4 copy values shown in labels into the input controls of Form6 and Form8 before
' opening them, and Button2 opens Form7. RichTextBox27 works as a report. Button15 resets it to an
' empty grid. Button17, and the one-shot Timer1 that Button16 starts, each capture a fixed area of
' the primary screen into PictureBox9, paste it into the report through the clipboard, and then
' switch TabControl1 to the tab at index 10.
Partial Public Class Form52
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form5 is used through its VB default instance, so every double-click handler here talks to
    ''' the same window. Show leaves an already open window open, so a later double-click only
    ''' overwrites Label1.Text. If that window was closed, the next reference to Form5 creates a
    ''' fresh one. The handlers that follow use the same two steps and differ only in the control
    ''' they handle and the string they write.
    ''' </summary>
    Private Sub Label451_DoubleClick(sender As Object, e As EventArgs) Handles Label451.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "20-27"
    End Sub

    Private Sub Label445_DoubleClick(sender As Object, e As EventArgs) Handles Label445.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "21-27"
    End Sub

    Private Sub Label444_DoubleClick(sender As Object, e As EventArgs) Handles Label444.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "22-27"
    End Sub

    Private Sub Label591_DoubleClick(sender As Object, e As EventArgs) Handles Label591.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "23-27"
    End Sub

    Private Sub Label585_DoubleClick(sender As Object, e As EventArgs) Handles Label585.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "24-27"
    End Sub

    Private Sub Label584_DoubleClick(sender As Object, e As EventArgs) Handles Label584.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "25-27"
    End Sub

    Private Sub Label667_DoubleClick(sender As Object, e As EventArgs) Handles Label667.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "C-27"
    End Sub

    Private Sub Label695_DoubleClick(sender As Object, e As EventArgs) Handles Label695.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "ET-27"
    End Sub

    Private Sub Label366_DoubleClick(sender As Object, e As EventArgs) Handles Label366.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "15-28"
    End Sub

    Private Sub Label359_DoubleClick(sender As Object, e As EventArgs) Handles Label359.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "16-28"
    End Sub

    Private Sub Label358_DoubleClick(sender As Object, e As EventArgs) Handles Label358.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "17-28"
    End Sub

    Private Sub Label527_DoubleClick(sender As Object, e As EventArgs) Handles Label527.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "18-28"
    End Sub

    Private Sub Label526_DoubleClick(sender As Object, e As EventArgs) Handles Label526.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "19-28"
    End Sub

    Private Sub Label450_DoubleClick(sender As Object, e As EventArgs) Handles Label450.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "20-28"
    End Sub

    Private Sub Label443_DoubleClick(sender As Object, e As EventArgs) Handles Label443.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "21-28"
    End Sub

    Private Sub Label442_DoubleClick(sender As Object, e As EventArgs) Handles Label442.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "22-28"
    End Sub

    Private Sub Label590_DoubleClick(sender As Object, e As EventArgs) Handles Label590.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "23-28"
    End Sub

    Private Sub Label583_DoubleClick(sender As Object, e As EventArgs) Handles Label583.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "24-28"
    End Sub

    Private Sub Label582_DoubleClick(sender As Object, e As EventArgs) Handles Label582.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "25-28"
    End Sub

    Private Sub Label666_DoubleClick(sender As Object, e As EventArgs) Handles Label666.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "C-28"
    End Sub

    Private Sub Label694_DoubleClick(sender As Object, e As EventArgs) Handles Label694.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "ET-28"
    End Sub

    Private Sub E1_TextChanged(sender As Object, e As EventArgs) Handles E1.TextChanged

    End Sub

    ''' <summary>
    ''' E1 through E28 each write "E-" followed by the number in their own control name, so E12's
    ''' handler writes "E-12".
    ''' </summary>
    Private Sub E1_DoubleClick(sender As Object, e As EventArgs) Handles E1.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-1"
    End Sub

    Private Sub E2_DoubleClick(sender As Object, e As EventArgs) Handles E2.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-2"
    End Sub

    Private Sub E3_DoubleClick(sender As Object, e As EventArgs) Handles E3.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-3"
    End Sub

    Private Sub E4_DoubleClick(sender As Object, e As EventArgs) Handles E4.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-4"
    End Sub

    Private Sub E5_DoubleClick(sender As Object, e As EventArgs) Handles E5.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-5"
    End Sub

    Private Sub E6_DoubleClick(sender As Object, e As EventArgs) Handles E6.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-6"
    End Sub

    Private Sub E7_DoubleClick(sender As Object, e As EventArgs) Handles E7.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-7"
    End Sub

    Private Sub E8_DoubleClick(sender As Object, e As EventArgs) Handles E8.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-8"
    End Sub

    Private Sub E9_DoubleClick(sender As Object, e As EventArgs) Handles E9.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-9"
    End Sub

    Private Sub E10_DoubleClick(sender As Object, e As EventArgs) Handles E10.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-10"
    End Sub

    Private Sub E11_DoubleClick(sender As Object, e As EventArgs) Handles E11.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-11"
    End Sub

    Private Sub E12_DoubleClick(sender As Object, e As EventArgs) Handles E12.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-12"
    End Sub

    Private Sub E13_DoubleClick(sender As Object, e As EventArgs) Handles E13.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-13"
    End Sub

    Private Sub E14_DoubleClick(sender As Object, e As EventArgs) Handles E14.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-14"
    End Sub

    Private Sub E15_DoubleClick(sender As Object, e As EventArgs) Handles E15.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-15"
    End Sub

    Private Sub E16_DoubleClick(sender As Object, e As EventArgs) Handles E16.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-16"
    End Sub

    Private Sub E17_DoubleClick(sender As Object, e As EventArgs) Handles E17.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-17"
    End Sub

    Private Sub E18_DoubleClick(sender As Object, e As EventArgs) Handles E18.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-18"
    End Sub

    Private Sub E19_DoubleClick(sender As Object, e As EventArgs) Handles E19.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-19"
    End Sub

    Private Sub E20_DoubleClick(sender As Object, e As EventArgs) Handles E20.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-20"
    End Sub

    Private Sub E21_DoubleClick(sender As Object, e As EventArgs) Handles E21.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-21"
    End Sub

    Private Sub E22_DoubleClick(sender As Object, e As EventArgs) Handles E22.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-22"
    End Sub

    Private Sub E23_DoubleClick(sender As Object, e As EventArgs) Handles E23.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-23"
    End Sub

    Private Sub E24_DoubleClick(sender As Object, e As EventArgs) Handles E24.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-24"
    End Sub

    Private Sub E25_DoubleClick(sender As Object, e As EventArgs) Handles E25.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-25"
    End Sub

    Private Sub E26_DoubleClick(sender As Object, e As EventArgs) Handles E26.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-26"
    End Sub

    Private Sub E27_DoubleClick(sender As Object, e As EventArgs) Handles E27.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-27"
    End Sub

    Private Sub E28_DoubleClick(sender As Object, e As EventArgs) Handles E28.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "E-28"
    End Sub

    ''' <summary>
    ''' P1 through P28 follow the same scheme with the prefix "P-", so P7's handler writes "P-7".
    ''' </summary>
    Private Sub P1_DoubleClick(sender As Object, e As EventArgs) Handles P1.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-1"
    End Sub

    Private Sub P2_DoubleClick(sender As Object, e As EventArgs) Handles P2.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-2"
    End Sub

    Private Sub P3_DoubleClick(sender As Object, e As EventArgs) Handles P3.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-3"
    End Sub

    Private Sub P4_DoubleClick(sender As Object, e As EventArgs) Handles P4.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-4"
    End Sub

    Private Sub P5_DoubleClick(sender As Object, e As EventArgs) Handles P5.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-5"
    End Sub

    Private Sub P6_DoubleClick(sender As Object, e As EventArgs) Handles P6.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-6"
    End Sub

    Private Sub P7_DoubleClick(sender As Object, e As EventArgs) Handles P7.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-7"
    End Sub

    Private Sub P8_DoubleClick(sender As Object, e As EventArgs) Handles P8.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-8"
    End Sub

    Private Sub P9_DoubleClick(sender As Object, e As EventArgs) Handles P9.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-9"
    End Sub

    Private Sub P10_DoubleClick(sender As Object, e As EventArgs) Handles P10.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-10"
    End Sub

    Private Sub P11_DoubleClick(sender As Object, e As EventArgs) Handles P11.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-11"
    End Sub

    Private Sub P12_DoubleClick(sender As Object, e As EventArgs) Handles P12.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-12"
    End Sub

    Private Sub P13_DoubleClick(sender As Object, e As EventArgs) Handles P13.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-13"
    End Sub

    Private Sub P14_DoubleClick(sender As Object, e As EventArgs) Handles P14.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-14"
    End Sub

    Private Sub P15_DoubleClick(sender As Object, e As EventArgs) Handles P15.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-15"
    End Sub

    Private Sub P16_DoubleClick(sender As Object, e As EventArgs) Handles P16.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-16"
    End Sub

    Private Sub P17_DoubleClick(sender As Object, e As EventArgs) Handles P17.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-17"
    End Sub

    Private Sub P18_DoubleClick(sender As Object, e As EventArgs) Handles P18.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-18"
    End Sub

    Private Sub P19_DoubleClick(sender As Object, e As EventArgs) Handles P19.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-19"
    End Sub

    Private Sub P20_DoubleClick(sender As Object, e As EventArgs) Handles P20.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-20"
    End Sub

    Private Sub P21_DoubleClick(sender As Object, e As EventArgs) Handles P21.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-21"
    End Sub

    Private Sub P22_DoubleClick(sender As Object, e As EventArgs) Handles P22.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-22"
    End Sub

    Private Sub P23_DoubleClick(sender As Object, e As EventArgs) Handles P23.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-23"
    End Sub

    Private Sub P24_DoubleClick(sender As Object, e As EventArgs) Handles P24.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-24"
    End Sub

    Private Sub P25_DoubleClick(sender As Object, e As EventArgs) Handles P25.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-25"
    End Sub

    Private Sub P26_DoubleClick(sender As Object, e As EventArgs) Handles P26.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-26"
    End Sub

    Private Sub P27_DoubleClick(sender As Object, e As EventArgs) Handles P27.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-27"
    End Sub

    Private Sub P28_DoubleClick(sender As Object, e As EventArgs) Handles P28.DoubleClick

        Form5.Show()
        Form5.Label1.Text = "P-28"
    End Sub

    Private Sub notes_TextChanged(sender As Object, e As EventArgs) Handles notes.TextChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' As Button4 does for Form8, the chart's values are copied in first, so that Form6's Button1
        ' writes back what the chart held; a label without a number leaves its box as it was.
        If IsNumeric(Label84.Text) Then Form6.NumericUpDown1.Value = Label84.Text
        ' IsNumeric only checks that the text parses as a number. A number outside a box's Minimum
        ' to Maximum range still makes the Value setter throw ArgumentOutOfRangeException, and
        ' then the boxes after it stay unfilled and Form6 is not shown. The String is turned into
        ' the Decimal that Value needs by VB's implicit conversion.
        If IsNumeric(Label89.Text) Then Form6.NumericUpDown2.Value = Label89.Text
        If IsNumeric(Label82.Text) Then Form6.NumericUpDown3.Value = Label82.Text
        If IsNumeric(Label91.Text) Then Form6.NumericUpDown4.Value = Label91.Text
        If IsNumeric(Label97.Text) Then Form6.NumericUpDown5.Value = Label97.Text
        ' Show comes last, so Form6 opens already holding the copied values.
        Form6.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Form7 is opened without any values passed to it.
        Form7.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Only the exact text "N/A" is skipped. Any other text is converted implicitly to Decimal,
        ' so text that is not a number throws InvalidCastException and a number outside the box's
        ' range throws ArgumentOutOfRangeException, and either one stops the handler before Form8
        ' is shown. The pairing is not in numeric order: for example, Label111 feeds
        ' NumericUpDown3 and Label109 feeds NumericUpDown1.
        If Label111.Text <> "N/A" Then
            Form8.NumericUpDown3.Value = Label111.Text
        End If
        If Label109.Text <> "N/A" Then
            Form8.NumericUpDown1.Value = Label109.Text
        End If
        If Label105.Text <> "N/A" Then
            Form8.NumericUpDown4.Value = Label105.Text
        End If
        If Label99.Text <> "N/A" Then
            Form8.NumericUpDown5.Value = Label99.Text
        End If
        If Label104.Text <> "N/A" Then
            ' RichTextBox1 receives Label104's text as plain Text, replacing what it held; when
            ' the label reads "N/A" the old content stays.
            Form8.RichTextBox1.Text = Label104.Text
        End If
        Form8.Show()
    End Sub

    Private Sub TabPage6_Click(sender As Object, e As EventArgs) Handles TabPage6.Click

    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button15_Click_1(sender As Object, e As EventArgs) Handles Button15.Click
        ' The loop runs from 0 to 28 inclusive, so the RTF table gets 29 empty rows. Each row
        ' declares five cells whose right edges sit at 1000, 2000, 3000, 4000 and 5000 twips, so
        ' every cell is 1000 twips wide and a row spans 5000.
        Dim sb As New System.Text.StringBuilder
        sb.Append("{\rtf1")
        For i As Integer = 0 To 28
            sb.Append("\trowd")
            sb.Append("\cellx1000")
            sb.Append("\cellx2000")
            sb.Append("\cellx3000")
            sb.Append("\cellx4000")
            sb.Append("\cellx5000")
            ' \intbl marks the paragraph as inside the table. The five \cell markers match the
            ' five \cellx boundaries declared above, and \row closes the row.
            sb.Append("\intbl \cell \cell \cell \cell \cell \row")
        Next
        ' \pard resets paragraph formatting, so text added after the table does not stay inside a
        ' table cell. The closing brace ends the group opened by {\rtf1.
        sb.Append("\pard")
        sb.Append("}")
        ' Assigning Rtf discards the whole earlier report, including any images pasted into it.
        Me.RichTextBox27.Rtf = sb.ToString()


    End Sub


    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click

        ' Enabling Timer1 defers the capture to its Tick, which comes after the Interval set on
        ' the timer. Tick disables the timer again, so one click yields one capture.
        Timer1.Enabled = True

    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click


        RichTextBox27.AppendText(vbNewLine)
        ' The button is hidden and the form repainted at once so the button is not drawn into the
        ' image if it lies in the captured area. Refresh forces the paint that would otherwise
        ' wait for the message loop. The button is shown again after the paste.
        Button17.Visible = False
        Me.Refresh()
        Dim bounds = Screen.PrimaryScreen.Bounds


        Dim screenshot As Bitmap = New Bitmap(1170, 630, Imaging.PixelFormat.Format32bppArgb)
        Dim screenGraph = Graphics.FromImage(screenshot)
        ' CopyFromScreen reads the whole primary-screen rectangle but draws it at destination
        ' (-250, -220). Bitmap pixel (0,0) therefore holds screen pixel (bounds.X+250,
        ' bounds.Y+220), and the 1170 by 630 bitmap keeps screen x 250 to 1419 and y 220 to 849,
        ' counted from that corner; everything else is clipped.
        screenGraph.CopyFromScreen(bounds.X, bounds.Y, -250, -220, bounds.Size, CopyPixelOperation.SourceCopy)
        screenGraph.Dispose()

        ' The old image is disposed only after PictureBox9 points at the new one, so the control
        ' never paints a disposed bitmap. The first capture finds Nothing and skips Dispose.
        Dim previousImage = PictureBox9.Image
        PictureBox9.Image = screenshot
        If previousImage IsNot Nothing Then previousImage.Dispose()
        ' SetImage replaces whatever was on the clipboard before, here and again below.
        Clipboard.SetImage(PictureBox9.Image)
        ' The file name has no folder, so med.jpg lands in the process's current working directory
        ' and overwrites an earlier capture there. The file is JPEG-encoded, while the bitmap in
        ' memory stays 32-bit ARGB.
        PictureBox9.Image.Save("med.jpg", Imaging.ImageFormat.Jpeg)

        ' Resizing the PictureBox changes only the control, not the Bitmap in Image, so the
        ' following SetImage puts the same full 1170 by 630 image on the clipboard.
        PictureBox9.Width = 100
        PictureBox9.Height = 50

        Clipboard.SetImage(PictureBox9.Image)

        ' AppendText leaves the caret at the end of the text, so Paste inserts the image at the
        ' end of the report rather than wherever the caret was before.
        RichTextBox27.AppendText(vbNewLine)
        RichTextBox27.Paste()
        RichTextBox27.ZoomFactor = 1.0

        Button17.Visible = True
        ' SelectTab takes a zero-based index, so 10 is the eleventh tab. It throws
        ' ArgumentOutOfRangeException if TabControl1 has fewer tabs than that.
        TabControl1.SelectTab(10)


    End Sub

    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The font is set on the control before the heading is appended. A new Font object is
        ' built on each Tick, and if the named family is not installed, GDI+ substitutes another
        ' one.
        RichTextBox27.Font = New Font("Century Gothic", 16, FontStyle.Bold)
        ' AppendText adds the heading at the end and keeps the earlier content. This runs before
        ' the image is pasted, so the new image comes after the heading.
        RichTextBox27.AppendText(vbNewLine & "Cycle medications" & vbNewLine)

        Dim bounds = Screen.PrimaryScreen.Bounds


        Dim screenshot As Bitmap = New Bitmap(1170, 645, Imaging.PixelFormat.Format32bppArgb)
        Dim screenGraph = Graphics.FromImage(screenshot)
        ' This is the same capture as Button17's but 15 pixels taller: the 1170 by 645 bitmap
        ' keeps screen y 220 to 864, counted from the primary screen's corner.
        screenGraph.CopyFromScreen(bounds.X, bounds.Y, -250, -220, bounds.Size, CopyPixelOperation.SourceCopy)
        screenGraph.Dispose()

        Dim previousImage = PictureBox9.Image
        PictureBox9.Image = screenshot
        If previousImage IsNot Nothing Then previousImage.Dispose()
        ' Unlike Button17, this path does not hide any button, refresh the form or save a file;
        ' the image goes only to the clipboard and into the report.
        Clipboard.SetImage(PictureBox9.Image)
        RichTextBox27.AppendText(vbNewLine)


        RichTextBox27.Paste()
        RichTextBox27.ZoomFactor = 1.0

        TabControl1.SelectTab(10)
        ' Disabling the timer at the end makes it one-shot. If any step above throws, this line is
        ' skipped and the timer keeps firing at its Interval.
        Timer1.Enabled = False
    End Sub


End Class
