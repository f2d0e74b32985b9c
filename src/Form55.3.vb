' Formats, fills and prints a rich-text report in RichTextBox2. The style buttons apply a font to
' the current selection, built from the family name in TextBox3 and the point size in TextBox2.
' The tag-filling handler swaps placeholder tags in the text for the contents of the field
' controls. The print button saves the text as an RTF file and hands it to an external print
' command.
Partial Public Class Form55
    Inherits System.Windows.Forms.Form

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' The second assignment replaces this one, so the selection ends up in the family and size
        ' typed into TextBox3 and TextBox2. TextBox2 must hold text that converts to a number, or
        ' the implicit String-to-Single conversion throws.
        RichTextBox2.SelectionFont = New Font(RichTextBox2.Font, FontStyle.Bold)
        RichTextBox2.SelectionFont = New Font(TextBox3.Text, TextBox2.Text, FontStyle.Bold, GraphicsUnit.Point)

    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        RichTextBox2.SelectionFont = New Font(RichTextBox2.Font, FontStyle.Italic)
        RichTextBox2.SelectionFont = New Font(TextBox3.Text, TextBox2.Text, FontStyle.Italic, GraphicsUnit.Point)
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        RichTextBox2.SelectionFont = New Font(RichTextBox2.Font, FontStyle.Underline)
        RichTextBox2.SelectionFont = New Font(TextBox3.Text, TextBox2.Text, FontStyle.Underline, GraphicsUnit.Point)
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        RichTextBox2.SelectionFont = New Font(RichTextBox2.Font, FontStyle.Italic)
        ' Regular applies the text-box font with no style, which drops bold, italic and underline
        ' from the selection.
        RichTextBox2.SelectionFont = New Font(TextBox3.Text, TextBox2.Text, FontStyle.Regular, GraphicsUnit.Point)
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' SaveFile needs the folder to exist, so it is created on first use.
        Dim checkpath = DataFolder.Root & "IVF_general\"
        If Not System.IO.Directory.Exists(checkpath) Then
            System.IO.Directory.CreateDirectory(checkpath)
        End If
        RichTextBox2.SaveFile(DataFolder.Root & "IVF_general\print.rtf", RichTextBoxStreamType.RichText)
        ' choice waits three seconds, defaulting to Y, before write.exe /p prints the file named
        ' in the command. Process.Start returns at once, so the message below appears while that
        ' wait is still running.
        Call System.Diagnostics.Process.Start("cmd.exe", "/C choice /C Y /N /D Y /T 3 & write.exe /p C:\IVF_general\print.rtf")
        MessageBox.Show("Printing...", "Print", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Replaces each template tag with the matching field value, one tag kind after another.
    ''' startIndex is reset for each kind, so every tag of a kind is searched from the start of
    ''' the text.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs)

        ' startIndex is where the next Find begins. endIndex is the last position of the tag, or
        ' -1 when none is left, which ends the loop.
        Dim startIndex As Integer = 0
        Dim endIndex As Integer = 0

        endIndex = RichTextBox2.Text.LastIndexOf("**RF**")

        ' Clears any background highlight across the whole text before the tags are replaced.
        RichTextBox2.SelectAll()
        RichTextBox2.SelectionBackColor = Color.White

        ' Tags are replaced left to right. For "a **RF** b **RF**", endIndex starts at 11 and the
        ' first pass selects position 2 and sets startIndex to 3. Replacing that tag with X gives
        ' "a X b **RF**", so endIndex becomes 6. The second pass selects 6, after which no tag is
        ' left and endIndex is -1.
        While (startIndex <= endIndex)
            ' Find selects the first case-sensitive match at or after startIndex, so the
            ' SelectedText assignment below overwrites that tag.
            RichTextBox2.Find("**RF**", startIndex, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            ' Moves one past the tag just selected, so the next search cannot return the same
            ' position once the text has changed.
            startIndex = RichTextBox2.Text.IndexOf("**RF**", startIndex) + 1

            RichTextBox2.SelectedText = RF.Text
            ' Recomputed because the replacement changes the text length.
            endIndex = RichTextBox2.Text.LastIndexOf("**RF**")


        End While

        startIndex = 0
        endIndex = RichTextBox2.Text.LastIndexOf("**date**")
        RichTextBox2.SelectAll()
        RichTextBox2.SelectionBackColor = Color.White
        While (startIndex <= endIndex)
            RichTextBox2.Find("**date**", startIndex, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            startIndex = RichTextBox2.Text.IndexOf("**date**", startIndex) + 1

            ' The Date value is turned into text by VB's implicit conversion, so its format
            ' follows the current culture.
            RichTextBox2.SelectedText = DateTimePicker1.Value
            endIndex = RichTextBox2.Text.LastIndexOf("**date**")


        End While

        startIndex = 0
        ' Passes run in this fixed order, so a field value that contains a tag handled by a later
        ' pass is itself replaced in that pass.
        endIndex = RichTextBox2.Text.LastIndexOf("(**NAME**)")
        RichTextBox2.SelectAll()
        RichTextBox2.SelectionBackColor = Color.White
        While (startIndex <= endIndex)
            RichTextBox2.Find("(**NAME**)", startIndex, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            startIndex = RichTextBox2.Text.IndexOf("(**NAME**)", startIndex) + 1

            RichTextBox2.SelectedText = names.Text
            endIndex = RichTextBox2.Text.LastIndexOf("(**NAME**)")


        End While

        startIndex = 0
        endIndex = RichTextBox2.Text.LastIndexOf("(**AGE**)")
        RichTextBox2.SelectAll()
        RichTextBox2.SelectionBackColor = Color.White
        While (startIndex <= endIndex)
            RichTextBox2.Find("(**AGE**)", startIndex, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            startIndex = RichTextBox2.Text.IndexOf("(**AGE**)", startIndex) + 1

            RichTextBox2.SelectedText = age.Text
            endIndex = RichTextBox2.Text.LastIndexOf("(**AGE**)")


        End While

        startIndex = 0
        endIndex = RichTextBox2.Text.LastIndexOf("(**G**)")
        RichTextBox2.SelectAll()
        RichTextBox2.SelectionBackColor = Color.White
        While (startIndex <= endIndex)
            RichTextBox2.Find("(**G**)", startIndex, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            startIndex = RichTextBox2.Text.IndexOf("(**G**)", startIndex) + 1

            RichTextBox2.SelectedText = Gs.Text
            endIndex = RichTextBox2.Text.LastIndexOf("(**G**)")


        End While


        startIndex = 0
        endIndex = RichTextBox2.Text.LastIndexOf("(**P**)")
        RichTextBox2.SelectAll()
        RichTextBox2.SelectionBackColor = Color.White
        While (startIndex <= endIndex)
            RichTextBox2.Find("(**P**)", startIndex, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            startIndex = RichTextBox2.Text.IndexOf("(**P**)", startIndex) + 1

            RichTextBox2.SelectedText = Ps.Text
            endIndex = RichTextBox2.Text.LastIndexOf("(**P**)")


        End While


        startIndex = 0
        endIndex = RichTextBox2.Text.LastIndexOf("(**COMPLAINT**)")
        RichTextBox2.SelectAll()
        RichTextBox2.SelectionBackColor = Color.White
        While (startIndex <= endIndex)
            RichTextBox2.Find("(**COMPLAINT**)", startIndex, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            startIndex = RichTextBox2.Text.IndexOf("(**COMPLAINT**)", startIndex) + 1

            RichTextBox2.SelectedText = complaint.Text
            endIndex = RichTextBox2.Text.LastIndexOf("(**COMPLAINT**)")


        End While

        startIndex = 0
        endIndex = RichTextBox2.Text.LastIndexOf("(%%DURATION%%)")
        RichTextBox2.SelectAll()
        RichTextBox2.SelectionBackColor = Color.White
        While (startIndex <= endIndex)
            RichTextBox2.Find("(%%DURATION%%)", startIndex, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            startIndex = RichTextBox2.Text.IndexOf("(%%DURATION%%)", startIndex) + 1

            RichTextBox2.SelectedText = Duration.Text
            endIndex = RichTextBox2.Text.LastIndexOf("(%%DURATION%%)")


        End While

        startIndex = 0
        endIndex = RichTextBox2.Text.LastIndexOf("(**HPI**)")
        RichTextBox2.SelectAll()
        RichTextBox2.SelectionBackColor = Color.White
        While (startIndex <= endIndex)
            RichTextBox2.Find("(**HPI**)", startIndex, RichTextBox2.TextLength, RichTextBoxFinds.MatchCase)
            startIndex = RichTextBox2.Text.IndexOf("(**HPI**)", startIndex) + 1

            ' An empty HPI field removes the tag and leaves nothing in its place.
            If HPI.Text = "" Then
                RichTextBox2.SelectedText = ""
            End If
            If HPI.Text <> "" Then
                RichTextBox2.SelectedText = HPI.Text
            End If
            endIndex = RichTextBox2.Text.LastIndexOf("(**HPI**)")

        End While


    End Sub

    ''' <summary>
    ''' Left empty, so e.Cancel stays unset and the dialog accepts a chosen file as is.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub
End Class
