''' <summary>
''' The patient-files screen (Form15) and its delete dialog (Form16), on files made in the data folder.
''' </summary>
Public Class PatientFilesTests

    Public Sub New()
        ' xUnit builds a new instance for each test, so every test starts with a fresh chart.
        App.Forms.Form52 = Nothing
    End Sub

    Private Shared Function MakePatient(name As String, number As String, Optional cycle As Integer = 0) As Form15
        Directory.CreateDirectory(DataFolder.Root & "IVF_names")
        ' The names file holds the clinic number as RTF, and a cycle is marked by a protocol file
        ' at IVF_protocols/cycle<n>/<number>.
        File.WriteAllText(DataFolder.Root & "IVF_names/" & name, "{\rtf1 " & number & "}")
        If cycle > 0 Then
            Directory.CreateDirectory(DataFolder.Root & "IVF_protocols/cycle" & cycle)
            File.WriteAllText(DataFolder.Root & "IVF_protocols/cycle" & cycle & "/" & number, "{\rtf1 1}")
        End If
        Dim start = App.Forms.Form15
        start.Show()
        start.ListBox1.Items.Clear()
        ' The list is rebuilt from the folder, so files left by other tests appear in it too.
        start.ListBox1.Items.AddRange(New DirectoryInfo(DataFolder.Root & "IVF_names").GetFiles().Select(Function(f) f.Name).ToArray())
        Return start
    End Function

    <Fact>
    Public Sub OpeningAPatientListsItsCycles()
        Dim start = MakePatient("Carol Open", "6001", 3)
        start.ListBox1.SelectedItem = "Carol Open"
        ' Selecting the patient shows the number from its file and lists "Cycle3" both here and in
        ' the chart.
        Assert.Equal("6001", start.Label1.Text)
        Assert.Equal({"Cycle3"}, start.ListBox2.Items.Cast(Of String))
        Assert.Equal({"Cycle3"}, App.Forms.Form52.ListBox1.Items.Cast(Of String))
        ' Button21 stays disabled until a cycle is selected.
        Assert.False(start.Button21.Enabled)
        start.ListBox2.SelectedIndex = 0
        Assert.True(start.Button21.Enabled)
    End Sub

    <Fact>
    Public Sub SearchSelectsTheMatchingFileOnly()
        Dim start = MakePatient("Dora Search", "6002")
        start.ListBox1.SelectedIndex = -1
        start.TextBox2.Text = "zzz"
        start.Button2.PerformClick()
        Assert.Equal(-1, start.ListBox1.SelectedIndex)
        ' The search ignores case ("DORA" finds "Dora Search"), while a search with no match
        ' leaves nothing selected.
        start.TextBox2.Text = "DORA"
        start.Button2.PerformClick()
        Assert.Equal("Dora Search", start.ListBox1.SelectedItem)
    End Sub

    <Fact>
    Public Sub RandomClinicNumberIsInRange()
        Dim start = App.Forms.Form15
        start.Button8.PerformClick()
        Assert.InRange(CInt(start.TextBox3.Text), 1, 1000000)
    End Sub

    <Fact>
    Public Sub NewPatientChartResetsThePreviousPatient()
        Dim start = App.Forms.Form15
        Dim chart = App.Forms.Form52
        chart.Label639.Text = "12"
        chart.Label638.Text = "13"
        chart.ulen.Value = 7
        chart.Mdate.Value = New Date(2020, 1, 1)
        start.TextBox1.Text = ""
        start.TextBox3.Text = "6003"
        ' With the name empty, Button7 does nothing, so the old chart value "12" remains.
        start.Button7.PerformClick()
        Assert.Equal("12", chart.Label639.Text)
        start.TextBox1.Text = "Eve New"
        ' With a name given, Button7 resets the chart: labels are emptied, ulen goes to 0 and
        ' Mdate goes to today.
        start.Button7.PerformClick()
        Assert.Equal("Eve New", chart.names.Text)
        Assert.Equal("6003", chart.CN.Text)
        Assert.Equal("", chart.Label639.Text)
        Assert.Equal("", chart.Label638.Text)
        Assert.Equal(0D, chart.ulen.Value)
        Assert.Equal(Today, chart.Mdate.Value.Date)
        Assert.True(chart.Visible)
    End Sub

    <Fact>
    Public Sub OpenChartNeedsNameAndNumber()
        Dim start = App.Forms.Form15
        start.TextBox1.Text = "Fay Open"
        start.TextBox3.Text = ""
        ' Without a clinic number, Label3 shows "No"; once both fields are given it shows "Yes"
        ' and the number reaches the chart.
        start.Button9.PerformClick()
        Assert.Equal("No", start.Label3.Text)
        start.TextBox3.Text = "6004"
        start.Button9.PerformClick()
        Assert.Equal("Yes", start.Label3.Text)
        Assert.Equal("6004", App.Forms.Form52.CN.Text)
        start.Show()
        ' Button10 hides this screen and shows the chart.
        start.Button10.PerformClick()
        Assert.False(start.Visible)
        Assert.True(App.Forms.Form52.Visible)
    End Sub

    <Fact>
    Public Sub DeletePatientRebuildsTheListEvenWhenTheFileIsGone()
        Dim start = MakePatient("Gina Delete", "6005")
        start.ListBox1.SelectedItem = "Gina Delete"
        start.Button3.PerformClick()
        ' Button1 of the delete dialog confirms the deletion.
        App.Forms.Form16.Button1.PerformClick()
        Assert.False(File.Exists(DataFolder.Root & "IVF_names/Gina Delete"))
        Assert.DoesNotContain("Gina Delete", start.ListBox1.Items.Cast(Of String))
        MakePatient("Ivy Gone", "6007")
        start.ListBox1.SelectedItem = "Ivy Gone"
        ' The file is deleted first, so the list must still be rebuilt even when the file is
        ' already gone.
        File.Delete(DataFolder.Root & "IVF_names/Ivy Gone")
        start.Button3.PerformClick()
        App.Forms.Form16.Button1.PerformClick()
        Assert.DoesNotContain("Ivy Gone", start.ListBox1.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub DeleteCycleRemovesItsFile()
        Dim start = MakePatient("Hana Cycle", "6006", 5)
        start.ListBox1.SelectedItem = "Hana Cycle"
        start.ListBox2.SelectedItem = "Cycle5"
        ' Button4 deletes the selected cycle's protocol file and removes the cycle from the list.
        start.Button4.PerformClick()
        App.Forms.Form16.Button1.PerformClick()
        Assert.False(File.Exists(DataFolder.Root & "IVF_protocols/cycle5/6006"))
        Assert.DoesNotContain("Cycle5", start.ListBox2.Items.Cast(Of String))
    End Sub

End Class
