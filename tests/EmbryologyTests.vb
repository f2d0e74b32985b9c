''' <summary>
''' The chart's embryology counts and summaries, its image attachments, the pelvic anatomy
''' diagram and the patient profile (Form52, Form2).
''' </summary>
Public Class EmbryologyTests

    ''' <summary>Zeroes every counter of an embryology block, as on a new chart.</summary>
    Private Shared Sub Clear(block As Control)
        ' Only the block's direct NumericUpDown children are reset; a counter nested inside an
        ' inner container of the block keeps its value.
        For Each box In block.Controls.OfType(Of NumericUpDown)()
            box.Value = 0
        Next
    End Sub

    ''' <summary>Confirms a file in the dialog, as its OK button does, without showing it.</summary>
    Private Shared Sub Choose(dialog As OpenFileDialog, file As String)
        ' The chosen path has to be in FileName before the event is raised, because the form's
        ' FileOk handler reads the file from the dialog.
        dialog.FileName = file
        ' OnFileOk is protected on FileDialog, so it is reached through reflection with NonPublic
        ' and Instance; raising it with a fresh CancelEventArgs runs the form's FileOk handler as
        ' the OK button would, with no modal window.
        GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog, {New ComponentModel.CancelEventArgs()})
    End Sub

    ''' <summary>Writes a small picture of the given width and returns its path.</summary>
    Private Shared Function Picture(name As String, width As Integer) As String
        ' The picture lands directly under the data root, the same folder the tests later read
        ' back by appending names to DataFolder.Root.
        Dim file = Path.Combine(DataFolder.Root, name)
        ' Every picture is 10 pixels high and only the width varies, so a test can tell which file
        ' was attached by the loaded image's Width, e.g. 40 for scan.png.
        Using image As New Bitmap(width, 10)
            image.Save(file, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    <Fact>
    Public Sub GradesReachTheirStageAndGroupTotals()
        Dim chart = App.Forms.Form52
        ' The chart is shared across tests, so all four blocks are zeroed first; otherwise counts
        ' left by another test would enter the totals.
        Clear(chart.GroupBox26) : Clear(chart.GroupBox10) : Clear(chart.GroupBox27) : Clear(chart.GroupBox28)
        chart.NumericUpDown194.Value = 2
        chart.NumericUpDown189.Value = 1
        chart.NumericUpDown49.Value = 4
        chart.NumericUpDown24.Value = 2
        chart.NumericUpDown29.Value = 1
        chart.NumericUpDown225.Value = 5
        ' The expected totals follow from the inputs: a grade set alone passes through unchanged
        ' (4 gives 4, 5 gives 5), while two grades of one stage add up (2 and 1 give 3).
        Assert.Equal({2D, 3D, 4D, 3D, 5D}, {chart.NumericUpDown196.Value, chart.NumericUpDown197.Value, chart.NumericUpDown65.Value, chart.NumericUpDown8.Value, chart.NumericUpDown237.Value})
    End Sub

    <Fact>
    Public Sub SumPastMaximumStopsAtMaximum()
        Dim chart = App.Forms.Form52
        Clear(chart.GroupBox10)
        ' 60 + 60 = 120 is larger than the total's Maximum, so the test expects the total to be
        ' clamped rather than an error.
        chart.NumericUpDown58.Value = 60
        chart.NumericUpDown54.Value = 60
        Assert.Equal(chart.NumericUpDown62.Maximum, chart.NumericUpDown62.Value)
        ' The block is zeroed again so the oversized counts do not carry into other tests.
        Clear(chart.GroupBox10)
    End Sub

    <Fact>
    Public Sub SummariesListNonZeroStagesAndNoneForZero()
        Dim chart = App.Forms.Form52
        Clear(chart.GroupBox26) : Clear(chart.GroupBox28)
        ' With every counter at zero, both summaries are expected to read "None".
        Press(chart.Button45) : Press(chart.Button47)
        Assert.Equal({"None", "None"}, {chart.Label806.Text, chart.Label810.Text})
        chart.NumericUpDown116.Value = 2
        chart.NumericUpDown234.Value = 2 : chart.NumericUpDown228.Value = 1
        chart.CheckBox21.Checked = True : chart.CheckBox22.Checked = False : chart.CheckBox23.Checked = False
        Press(chart.Button45) : Press(chart.Button47)
        ' The 10-cell summary names all three grades, including the zero ones, and every sentence
        ' ends with a trailing space.
        Assert.Equal("10-cell: A = 2. B = 0. C = 0. ", chart.Label806.Text)
        ' The Day 3 summary lists only grades with a count, so grade B, at zero, is left out.
        Assert.Equal("Day 3 4-cell: Grade A: 2. Grade C: 1. ", chart.Label810.Text)
    End Sub

    <Fact>
    Public Sub UltrasoundImageIsAttachedSizedAndRemoved()
        Dim chart = App.Forms.Form52
        ' The clinic number names the stored copy: CN 8001 with the first dialog gives
        ' IVF_images/US8001.
        chart.CN.Text = "8001"
        Dim stored = DataFolder.Root & "IVF_images/US8001"
        Choose(chart.OpenFileDialog1, Picture("scan.png", 40))
        Assert.True(File.Exists(stored))
        Assert.Equal(40, chart.PictureBox15.Image.Width)
        chart.CheckBox3.Checked = True
        chart.ComboBox4.SelectedItem = "60%"
        ' The box is expected at 300 by 180 although the picture is only 40 pixels wide, so the
        ' size comes from the chosen percentage and not from the image.
        Assert.Equal(New Size(300, 180), chart.PictureBox15.Size)
        Press(chart.Button39)
        ' Button39 deletes the stored copy from disk, not only the picture in the box.
        Assert.False(File.Exists(stored))
    End Sub

    <Fact>
    Public Sub ImageAttachedTwiceKeepsTheLatest()
        Dim chart = App.Forms.Form52
        chart.CN.Text = "8002"
        Choose(chart.OpenFileDialog2, Picture("first.png", 20))
        Choose(chart.OpenFileDialog2, Picture("second.png", 30))
        ' The stored copy is compared byte for byte with second.png, so attaching again overwrites
        ' SIS8002 with the latest file's bytes.
        Assert.Equal(File.ReadAllBytes(DataFolder.Root & "second.png"), File.ReadAllBytes(DataFolder.Root & "IVF_images/SIS8002"))
        Assert.Equal(30, chart.PictureBox16.Image.Width)
    End Sub

    <Fact>
    Public Sub CervixPositionShowsInOneBoxOnly()
        Dim chart = App.Forms.Form52
        For Each box In {chart.cx, chart.none}
            ' cx and none get two separate bitmaps so that Assert.Same can tell which of the two
            ' template images each position box received.
            box.Image = New Bitmap(1, 1)
        Next
        chart.Corient.SelectedItem = "Left lateral"
        Assert.Same(chart.cx.Image, chart.Left.Image)
        Assert.Same(chart.none.Image, chart.Ant.Image)
        ' Choosing "-" puts the empty image back in the box that showed the cervix.
        chart.Corient.SelectedItem = "-"
        Assert.Same(chart.none.Image, chart.Left.Image)
    End Sub

    <Fact>
    Public Sub ProfileIsCopiedEditedAndWrittenBack()
        Dim chart = App.Forms.Form52
        chart.names.Text = "Ann Lee"
        Press(chart.Button3)
        Dim profile = App.Forms.Form2
        Assert.Equal("Ann Lee", profile.names.Text)
        ' Button5 on the profile draws a new clinic number, expected between 1 and 1000000.
        Press(profile.Button5)
        Dim number = profile.cn.Text
        Assert.InRange(CInt(number), 1, 1000000)
        profile.diagnosis.Text = "Tubal factor"
        ' Button3 on the profile writes the number and diagnosis back to the chart and hides the
        ' profile.
        Press(profile.Button3)
        Assert.Equal({number, "Tubal factor"}, {chart.CN.Text, chart.diagnosis.Text})
        Assert.False(profile.Visible)
        Press(chart.Button3)
        ' The profile is reopened and Button1 is expected to close it without the write-back step.
        Press(App.Forms.Form2.Button1)
        Assert.False(App.Forms.Form2.Visible)
    End Sub

End Class
