''' <summary>
''' The chart's layout written for the lost Form52.resx.
''' </summary>
Public Class LayoutTests

    <Fact>
    Public Sub ChartOpensWithEveryControlInsideItsParentAndNoSiblingsOverlapping()
        Dim chart = App.Forms.Form52
        chart.Show()
        Dim faults As New List(Of String)
        Dim parents As New Queue(Of Control)({chart})
        Do While parents.Count > 0
            Dim parent = parents.Dequeue()
            ' Unnamed children are the inner parts of spinners, pickers and lists, not the chart's.
            Dim children = parent.Controls.Cast(Of Control)().Where(Function(c) c.Name <> "").ToList()
            For i = 0 To children.Count - 1
                parents.Enqueue(children(i))
                If Not parent.ClientRectangle.Contains(children(i).Bounds) Then faults.Add(children(i).Name & " leaves " & parent.Name)
                ' The pages of a tab control share its display area and show one at a time.
                If TypeOf parent Is TabControl Then Continue For
                For j = i + 1 To children.Count - 1
                    If children(i).Bounds.IntersectsWith(children(j).Bounds) Then faults.Add(children(i).Name & " overlaps " & children(j).Name)
                Next
            Next
        Loop
        chart.Hide()
        Assert.Empty(faults)
        Assert.True(chart.Width <= 1400 AndAlso chart.Height <= 900)
    End Sub

    <Fact>
    Public Sub MarkerTemplatesHoldDifferentImages()
        Dim chart = App.Forms.Form52
        Dim pixel = Function(box As PictureBox) CType(box.Image, Bitmap).GetPixel(0, 0)
        Assert.NotEqual(pixel(chart.gray), pixel(chart.red))
        Assert.NotEqual(pixel(chart.red), pixel(chart.green))
        Assert.NotEqual(pixel(chart.gray), pixel(chart.green))
    End Sub

End Class
