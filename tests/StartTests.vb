''' <summary>
''' The start screen (Form15) and the data folder that the program reads and writes.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartScreenListsThePatientFiles()
        ' CreateDirectory does nothing when the folder already exists, so the two name files can
        ' always be written with short RTF text.
        Directory.CreateDirectory(DataFolder.Root & "IVF_names")
        File.WriteAllText(DataFolder.Root & "IVF_names/Alice Start", "{\rtf1 5001}")
        File.WriteAllText(DataFolder.Root & "IVF_names/Bob Start", "{\rtf1 5002}")
        Using start As New Form15()
            start.Show()
            Assert.Contains("Alice Start", start.ListBox1.Items.Cast(Of String))
            Assert.Contains("Bob Start", start.ListBox1.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub CalendarSavedOnCloseKeepsItsLines()
        ' The calendar file is named after Form52's clinic number, so the number is set before
        ' Form12 closes, and the file is read back as RTF.
        App.Forms.Form52.CN.Text = "5003"
        Dim calendar = App.Forms.Form12
        calendar.Show()
        calendar.PaCal.Text = "1" & vbLf & "0"
        calendar.Close()
        Dim reader As New RichTextBox()
        reader.LoadFile(DataFolder.Root & "IVF_Pcalendar/5003")
        Assert.Equal({"1", "0"}, reader.Lines.Take(2))
    End Sub

End Class
